/* Stand-in for Windows' winmm.dll MIDI output, built as libwinmm.so for Mono to load on Linux.
   It is not a synthesizer: it offers one output device, id 0, reports its capabilities in the
   MIDIOUTCAPS layout of 8-bit characters (as Mono marshals CharSet.Auto here), and logs what that
   device receives (each open, each short message as 6 hex digits, and the close), one line each,
   through stub_log. Only the five functions that src/ForMusic.vb declares are here. */
#include <string.h>
#include "stublog.h"

#define MMSYSERR_BADDEVICEID 2
#define MMSYSERR_INVALHANDLE 5

static int device;      /* the one device's handle points here */
static int device_open;

int midiOutGetNumDevs(void)
{
    return 1;
}

struct midi_out_caps {
    unsigned short manufacturer, product;
    unsigned int driver_version;
    char name[32];
    unsigned short technology, voices, notes, channel_mask;
    unsigned int support;
};

/* Copies as much of the capabilities as caps_size allows, as winmm does. */
int midiOutGetDevCaps(int device_id, void *caps, unsigned int caps_size)
{
    struct midi_out_caps info = { 0, 0, 0x0100, "Stand-in MIDI out", 1, 0, 0, 0xFFFF, 0 };
    if (device_id != 0)
        return MMSYSERR_BADDEVICEID;
    memcpy(caps, &info, caps_size < sizeof info ? caps_size : sizeof info);
    return 0;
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
