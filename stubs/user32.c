/* Stand-in for the one call that the program makes into Windows' user32.dll: ShowWindow, which
   minimises an encoder's console window. There are no such windows here, so it does nothing and
   answers 0 (the window was not visible before). Built by gcc into libuser32.so. */
int ShowWindow(void *hWnd, int nCmdShow)
{
    (void)hWnd;
    (void)nCmdShow;
    return 0;
}
