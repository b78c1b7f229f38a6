/* Stand-in for Windows' user32.dll, built as libuser32.so so that Mono finds it for Form2's
   Declare ... Lib "user32". It holds AnimateWindow alone: it does not animate the window, it
   only reports success, and Form2 then hides itself and shows Form1. */
int AnimateWindow(int hwnd, int dwTime, int dwFlags)
{
    (void)hwnd; (void)dwTime; (void)dwFlags;
    return 1;
}
