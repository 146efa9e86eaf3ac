' Stand-in for System.Windows.Forms.SendKeys, compiled in only where the OS is not Windows: Mono's SendKeys
' throws on every character above U+00FF. Like SendKeys, Send types into the control of this program that has the
' focus: "{BACKSPACE}" deletes the selection or the character before the caret, a Shift group "+(...)" types what it
' holds as Send would, a character in braces such as "{+}" types that character, other key syntax (+ ^ % ~ ( ) { })
' throws an ArgumentException rather than being typed, and any other text is typed at the caret, replacing the
' selection.
Public Class SendKeys
    Public Shared Sub Send(ByVal keys As String)
        For Each form As Form In Application.OpenForms
            Dim box = TryCast(form.ActiveControl, TextBoxBase)
            If box IsNot Nothing AndAlso box.Focused Then
                If keys = "{BACKSPACE}" Then
                    If box.SelectionLength = 0 AndAlso box.SelectionStart > 0 Then box.Select(box.SelectionStart - 1, 1)
                    box.SelectedText = ""
                ElseIf keys.StartsWith("+(") AndAlso keys.EndsWith(")") Then
                    Send(keys.Substring(2, keys.Length - 3))
                ElseIf keys.Length = 3 AndAlso keys.StartsWith("{") AndAlso keys.EndsWith("}") Then
                    box.SelectedText = keys(1)
                ElseIf keys.IndexOfAny("+^%~(){}".ToCharArray()) >= 0 Then
                    Throw New ArgumentException("Key syntax that is not typed: " & keys)
                Else
                    box.SelectedText = keys
                End If
            End If
        Next
    End Sub
End Class
