/* Stand-in for kernel32's Beep (the PC speaker), built as libkernel32.so for Mono to load on
   Linux. It makes no sound: each call is logged as one line "Beep <frequency> <ms>" through
   stub_log. */
#include "stublog.h"

int Beep(int frequency, int duration)
{
    stub_log("Beep %d %d", frequency, duration);
    return 1;
}
