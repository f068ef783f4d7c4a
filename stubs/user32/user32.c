/* Stand-in for user32.dll's GetAsyncKeyState, for running BRIDGframe under Mono where user32.dll
   does not exist. A keyboard is a device and is not rebuilt: no key is ever reported down.
   src/BRIDGframe.vbproj builds it as libuser32.so, and src/App.config maps user32.dll to it. */
int GetAsyncKeyState(int vkey)
{
    (void)vkey;
    return 0;
}
