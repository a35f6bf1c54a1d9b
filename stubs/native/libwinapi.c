/* Stand-in for the Windows API entry points that Mono does not provide and that Lorvera and its
 * library call (user32 SetProp, GetDesktopWindow, ReleaseCapture, RedrawWindow, ShowWindow;
 * kernel32 Sleep). The assemblies' .config files map these names here with Mono's dllmap.
 * There is no Win32 window manager behind them: window properties, capture, redraw and show
 * requests are accepted and left to Mono's own Windows Forms, and the desktop is handle 0. */
#include <stdint.h>
#include <unistd.h>

int SetProp(void *window, void *name, void *data) { return 1; }
void *GetDesktopWindow(void) { return 0; }
int ReleaseCapture(void) { return 1; }
int RedrawWindow(void *window, void *update, void *region, int flags) { return 1; }
int ShowWindow(void *window, int command) { return 1; }
void Sleep(uint32_t milliseconds) { usleep(milliseconds * 1000u); }
