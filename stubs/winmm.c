/* STAND-IN for Windows' winmm.dll, built as libwinmm.so beside TasPhone.exe so that MainForm's
   PlaySound Declare runs under Mono. There is no sound device here: nothing is played. A NULL
   name stops the sound and succeeds; a name succeeds when the file can be opened, as a sound
   that plays would. The last name asked for is kept for LastPlaySound. */
#include <stdio.h>
#include <string.h>

static char last_sound[1024];

int PlaySoundA(const char *name, int module, int flags)
{
    FILE *f;
    (void)module; (void)flags;
    if (name == NULL) { last_sound[0] = 0; return 1; }
    strncpy(last_sound, name, sizeof last_sound - 1);
    f = fopen(name, "rb");
    if (f == NULL) return 0;
    fclose(f);
    return 1;
}

/* Not part of winmm: the name of the sound playing now, "" when stopped. */
const char *LastPlaySound(void)
{
    return last_sound;
}
