/* Stand-in for coredll, the Windows CE system library, which can't be loaded here.
 * The program reaches it through P/Invoke (src/App.config maps "Coredll" and "coredll.dll"
 * to libcoredll.so). There is no power state or soft input panel to drive: each call
 * changes nothing and reports success. */

/* SetSystemPowerState: ERROR_SUCCESS (0). */
int SetSystemPowerState(const void *psState, int StateFlags, int Options)
{
    return 0;
}

/* SipShowIM: TRUE. */
int SipShowIM(int dwFlag)
{
    return 1;
}
