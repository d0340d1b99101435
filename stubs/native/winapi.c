/* Stands in for the Windows user32 and kernel32 functions that the VB files declare, which Mono
 * on Linux does not have. The program's .config maps "user32" and "kernel32" to libwinapi.so.
 * A window here has no system menu: GetSystemMenu finds none, so the menu calls are not made,
 * and FindWindow finds no window of another instance. Sleep really waits. */
#include <errno.h>
#include <time.h>

/* user32: ProgramForm trims the system menu of its window. */
int GetSystemMenu(int hwnd, int bRevert) { return 0; }
int GetMenuItemCount(int hMenu) { return -1; }
int RemoveMenu(int hMenu, int nPosition, int wFlags) { return 0; }
int DrawMenuBar(int hwnd) { return 0; }

/* user32: modPrevInstance looks for the window of an instance already running. */
int FindWindowA(const char *lpClassName, const char *lpWindowName) { return 0; }
int GetWindow(int hwnd, int wCmd) { return 0; }
int OpenIcon(int hwnd) { return 0; }
int SetForegroundWindow(int hwnd) { return 0; }

/* kernel32: waits the whole time, also when a signal (the runtime's own) interrupts the wait. */
void Sleep(unsigned int dwMilliseconds)
{
    struct timespec left = { dwMilliseconds / 1000, (long)(dwMilliseconds % 1000) * 1000000L };
    while (nanosleep(&left, &left) == -1 && errno == EINTR)
        ;
}
