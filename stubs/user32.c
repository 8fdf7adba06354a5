/*
 * Stand-in for the one Windows user32 function the client calls: PostMessageA, which
 * MainForm.addText posts after every write (WM_VSCROLL, SB_BOTTOM) to scroll a pane to its end.
 * There is no user32 under Mono, where RichTextBox scrolls to the end on AppendText by itself,
 * so this posts nothing and reports success. The build makes libuser32.so of it, next to fmud.exe.
 */
int PostMessageA(void *hwnd, int wMsg, int wParam, int lParam)
{
    (void)hwnd; (void)wMsg; (void)wParam; (void)lParam;
    return 1;
}
