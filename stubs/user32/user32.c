/* Stand-in for the Windows user32.dll, which does not exist on Linux. The program calls only
 * LockWindowUpdate, to freeze painting while the menus switch views; under Mono's own window
 * system there is nothing to freeze, so it does nothing and reports success (nonzero). */
int LockWindowUpdate(long hwndLock)
{
    (void)hwndLock;
    return 1;
}
