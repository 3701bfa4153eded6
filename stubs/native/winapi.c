/* Stand-in for the Windows DLL entry points that frm_eToDo and frm_Nota declare
   (kernel32 CreateMutexA; user32 ReleaseCapture and SendMessage). Built twice, as
   libkernel32.so and as a file named user32.DLL, beside the program. The calls only
   return: under Mono a note is moved by the title bar drawn for MDI children. */
long long CreateMutexA(long long attributes, long long initialOwner, const char *name)
{
    (void)attributes; (void)initialOwner; (void)name;
    return 0;
}

void ReleaseCapture(void)
{
}

void SendMessage(void *hWnd, int msg, int wParam, int lParam)
{
    (void)hWnd; (void)msg; (void)wParam; (void)lParam;
}
