/* Stand-in for user32.dll, which is not to be had here: there is no desktop window handle, so
 * GetDesktopWindow gives 0, which the shell's stand-in does not use. */
int GetDesktopWindow(void)
{
    return 0;
}
