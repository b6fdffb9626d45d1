/* Stand-in for kernel32.dll: CloseHandle, which Misc.SetPrivileges calls on the token that
 * advapi32.c's OpenProcessToken hands out. That token is one shared object with nothing to free. */

int CloseHandle(void *handle)
{
    return handle != 0;
}
