/*
 * Stand-in for Windows' user32.dll (the three calls of Class06FormActive.Activate).
 * Mono maps user32.dll to its own library, which lacks these entry points; it probes
 * libuser32.dll.so on LD_LIBRARY_PATH first, so this file, built as that library, serves them.
 * There is no Windows foreground window or thread input here: activation is left to Form.Activate.
 */
#include <sys/syscall.h>
#include <unistd.h>

/* No window of another program is known: NULL, as Windows returns when none has the focus. */
void *GetForegroundWindow(void)
{
    return 0;
}

/* Every window of this program belongs to the calling thread of this process. */
int GetWindowThreadProcessId(void *hwnd, int *lpdwProcessId)
{
    (void)hwnd;
    if (lpdwProcessId)
        *lpdwProcessId = (int)getpid();
    return (int)syscall(SYS_gettid);
}

/* Thread input can't be joined here: FALSE, as Windows answers for two equal thread ids. */
int AttachThreadInput(int idAttach, int idAttachTo, int fAttach)
{
    (void)idAttach;
    (void)idAttachTo;
    (void)fAttach;
    return 0;
}
