/* Stand-in for the Windows user32.dll, which Mono has no Windows for here. It holds only
   GetWindow, which the restarter calls, and reports that no window is left. */
int GetWindow(int hwnd, int wCmd)
{
    return 0;
}
