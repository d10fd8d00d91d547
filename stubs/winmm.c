/* Stand-in for Windows' winmm.dll MIDI output, built as libwinmm.so for Mono to load on Linux.
   It is not a synthesizer: it offers one output device, id 0, and logs what that device receives
   (each open, each short message as 6 hex digits, and the close), one line each, through
   stub_log. Only the five functions that src/ForMusic.vb declares are here. */
#include "stublog.h"

#define MMSYSERR_BADDEVICEID 2
#define MMSYSERR_INVALHANDLE 5

static int device;      /* the one device's handle points here */
static int device_open;

int midiOutGetNumDevs(void)
{
    return 1;
}

int midiOutGetDevCaps(int device_id, void *caps, int caps_size)
{
    (void)caps;
    (void)caps_size;
    return device_id == 0 ? 0 : MMSYSERR_BADDEVICEID;
}

int midiOutOpen(void **handle, int device_id, int callback, int instance, int flags)
{
    (void)callback;
    (void)instance;
    (void)flags;
    if (device_id != 0)
        return MMSYSERR_BADDEVICEID;
    device_open = 1;
    *handle = &device;
    stub_log("midiOutOpen %d", device_id);
    return 0;
}

int midiOutShortMsg(void *handle, int message)
{
    if (!device_open || handle != &device)
        return MMSYSERR_INVALHANDLE;
    stub_log("midiOutShortMsg %06x", message & 0xFFFFFF);
    return 0;
}

int midiOutClose(void *handle)
{
    if (!device_open || handle != &device)
        return MMSYSERR_INVALHANDLE;
    device_open = 0;
    stub_log("midiOutClose");
    return 0;
}
