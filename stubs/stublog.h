/* Shared by the device stand-ins in stubs/: writes one line of what a device received to
   standard error, or appends it to the file that the environment variable STUB_LOG names. */
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>

static void stub_log(const char *format, ...)
{
    const char *path = getenv("STUB_LOG");
    FILE *out = path ? fopen(path, "a") : stderr;
    va_list args;
    if (!out)
        out = stderr;
    va_start(args, format);
    vfprintf(out, format, args);
    va_end(args);
    fputc('\n', out);
    if (out != stderr)
        fclose(out);
    else
        fflush(out);
}
