/* Stand-in for Windows' user32.dll, built to libuser32.so beside the program so that Mono
   finds it for Declare ... Lib "user32". Only FindWindowEx is here: this machine has no
   taskbar windows, so no window is ever found and the answer is 0. */
int FindWindowEx(int parent, int after, const char *className, const char *windowName)
{
    return 0;
}
