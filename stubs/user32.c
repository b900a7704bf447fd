/* Stand-in for Windows' user32.dll, which Mono cannot have: only the two functions that
   Form1.vb and Finder.vb declare. Moving a window is the host's work and is not rebuilt;
   each call is written to standard error and answers what Windows answers. */
#include <stdio.h>

int ReleaseCapture(void)
{
    fprintf(stderr, "user32: ReleaseCapture()\n");
    return 1;
}

int SendMessageA(int hwnd, int wMsg, int wParam, int lParam)
{
    fprintf(stderr, "user32: SendMessageA(hwnd=%d, wMsg=%d, wParam=%d, lParam=%d)\n", hwnd, wMsg, wParam, lParam);
    return 0;
}
