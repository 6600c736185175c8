' Stand-in for Windows Forms' SendKeys as testi calls it (Send), for Mono: Mono's X11 key table has
' no X key for Page Up and Page Down, so "{PGUP}" and "{PGDN}" went out as the keys of "!" and """
' and typed "1" and "'" into the text; given their keys, Page Up then End puts the caret past the
' end of a text box's text, and the next character typed throws. So they go as Ctrl+Home and
' Ctrl+End, which reach the same line in a text that fits its box (testo_acro's letter boxes).
' Compiled into testi: the program's own type wins over System.Windows.Forms.SendKeys.
Public Class SendKeys
    Public Shared Sub Send(ByVal keys As String)
        Windows.Forms.SendKeys.Send(keys.Replace("{PGUP}", "^{HOME}").Replace("{PGDN}", "^{END}"))
    End Sub
End Class
