/* Stand-in for the Windows mpr.dll (Multiple Provider Router) on Linux/Mono.
 * Only WNetGetConnectionA is provided. It answers as Windows does for a drive
 * that is not a network drive: ERROR_NOT_CONNECTED, buffer left untouched.
 * Build: gcc -shared -fPIC -o libmpr.so stubs/mpr.c
 */
#define ERROR_NOT_CONNECTED 2250

int WNetGetConnectionA(const char *local, char *remote, int *len)
{
    (void)local;
    (void)remote;
    (void)len;
    return ERROR_NOT_CONNECTED;
}
