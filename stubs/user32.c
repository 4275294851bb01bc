/* Stand-in for Windows' user32, which is not here: the two calls of winAPI, built into
 * libuser32.so beside writertool.exe, where Mono finds it. There is no window manager to ask,
 * so GetForegroundWindow always answers one fixed handle that stands for the window of the
 * program that the user types in; no window of this program has it. */
#include <stdint.h>

#define USER_WINDOW ((intptr_t)0x7E570001)

int SetForegroundWindow(intptr_t hWnd)
{
    return hWnd != 0;
}

intptr_t GetForegroundWindow(void)
{
    return USER_WINDOW;
}
