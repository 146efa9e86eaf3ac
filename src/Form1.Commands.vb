' An on-screen keyboard form. Clicking a key button types its caption into rtxtDest through
' SendKeys. A Shift button flips sState and calls changekeys, and while sState is set each caption
' is sent in a Shift group. Hovering a key shows its caption with either its Tag or a short
' English note in Label1. A context menu edits rtxtDest and the clipboard, and another item
' replays the text into WordPad, keeping the process id in ProcID for reuse. Closing with text
' present offers to save it through save().
Imports System.IO
Imports System.Windows.Forms.Clipboard

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub key_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    comma.Click, period.Click, backspace.Click, m.Click, n.Click, _
    b.Click, v.Click, c.Click, x.Click, z.Click, l.Click, k.Click, j.Click, _
    h.Click, g.Click, f.Click, d.Click, s.Click, a.Click, quot.Click, _
    sc.Click, p.Click, o.Click, i.Click, u.Click, rb.Click, lb.Click, bs.Click, shift.Click, _
    q.Click, w.Click, ekey.Click, r.Click, t.Click, y.Click, pipe.Click, space.Click

        SyncLock Me
            ' Focus has to move first, because SendKeys types into whichever control is active,
            ' which would otherwise be the button just clicked.
            rtxtDest.Focus()
            If sender Is backspace Or sender Is shift Then
                ' The branches compare the controls' Name strings, so renaming the Shift or
                ' Backspace button in the designer stops this Select from matching them.
                Select Case sender.name
                    Case "shift"
                        ' sState is flipped before changekeys runs, so changekeys sees the new
                        ' state; the white back colour marks Shift as on and the dark slate grey
                        ' marks it as off.
                        If sState = True Then
                            sState = False
                            changekeys()
                            sender.backcolor = Color.DarkSlateGray
                        Else
                            sState = True
                            changekeys()
                            sender.backcolor = Color.White
                        End If
                    Case "backspace"
                        SendKeys.Send("{BACKSPACE}")
                End Select
            Else
                If sState = True Then
                    ' The caption is wrapped in a SendKeys Shift group; for example, a caption "a"
                    ' becomes "+(a)", and a brace caption "{" is sent in braces, "+({{})".
                    SendKeys.Send("+(" & literalkeys(sender.text) & ")")
                Else
                    SendKeys.Send(sender.text)
                End If
            End If
        End SyncLock

    End Sub

    ''' <summary>
    ''' The prompt appears only when the box holds text. After either answer e.Cancel stays False,
    ''' so the form closes even when the save dialog is dismissed.
    ''' </summary>
    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        If rtxtDest.TextLength > 0 Then
            If MsgBox("Save File?", MsgBoxStyle.YesNo, "Save") = MsgBoxResult.Yes Then
                save()
            Else
                e.Cancel = False
            End If
        End If
    End Sub


    Private Sub key_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        comma.MouseEnter, period.MouseEnter, bs.MouseEnter, m.MouseEnter, n.MouseEnter, _
        b.MouseEnter, v.MouseEnter, c.MouseEnter, x.MouseEnter, z.MouseEnter, l.MouseEnter, k.MouseEnter, j.MouseEnter, _
        h.MouseEnter, g.MouseEnter, f.MouseEnter, d.MouseEnter, s.MouseEnter, a.MouseEnter, quot.MouseEnter, _
        sc.MouseEnter, p.MouseEnter, o.MouseEnter, i.MouseEnter, u.MouseEnter, rb.MouseEnter, lb.MouseEnter, _
        q.MouseEnter, w.MouseEnter, ekey.MouseEnter, r.MouseEnter, t.MouseEnter, y.MouseEnter, pipe.MouseEnter

        ' For names in the empty Case lists engChar stays Nothing, which VB concatenates as an
        ' empty string; hovering s with Shift on shows the caption followed by " : (O [SV])".
        Dim engChar As String
        If Not sState Then
            Label1.Text = sender.text & " : " & sender.tag
        Else
            Select Case sender.name
                Case "q", "w", "ekey", "r", "t", "y", "u", "i", "o", "p", "lb", "rb", "pipe"
                Case "a"
                    engChar = "(A [SV])"
                Case "s"
                    engChar = "(O [SV])"
                Case "d"
                    engChar = "(E [SV])"
                Case "f"
                    engChar = "(TASHDID)"
                Case "g"
                Case "h"
                    engChar = "(ALEF [CAP])"
                Case "j", "k", "l", "sc", "quot", "z", "x"
                Case "c"
                    engChar = "(ZHE)"
                Case "v", "b", "n", "m", "comma", "period", "bs"
            End Select
            Label1.Text = sender.text & " : " & engChar
        End If
        ' Each hover builds a new Font from the hovered button's face name at 26 points, so Label1
        ' matches the key's script.
        Label1.Font = New System.Drawing.Font(CType(sender, Button).Font.Name, 26, _
        System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        rtxtDest.Copy()
    End Sub

    Private Sub ContextMenu1_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenu1.Popup
        ' Copy and Cut are enabled only while some text is selected.
        If rtxtDest.SelectionLength > 0 Then
            MenuItem2.Enabled = True
            MenuItem5.Enabled = True
        Else
            MenuItem2.Enabled = False
            MenuItem5.Enabled = False
        End If
        ' When the clipboard has no data object, or holds no string, the ?. and CStr yield an
        ' empty string, so Paste and the clipboard-clearing item are disabled.
        If CStr(GetDataObject?.GetData(DataFormats.StringFormat)) = "" Then
            MenuItem3.Enabled = False
            MenuItem4.Enabled = False
        Else
            MenuItem3.Enabled = True
            MenuItem4.Enabled = True
        End If
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        rtxtDest.Paste()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        rtxtDest.Copy()
        ' Cut is done as a copy followed by replacing the selection with nothing.
        rtxtDest.SelectedText = ""
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ' Putting an empty string on the clipboard makes the next popup check read "" and disable
        ' Paste and this item.
        SetDataObject("")
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        rtxtDest.SelectionStart = 0
        rtxtDest.SelectionLength = rtxtDest.TextLength
    End Sub

    ''' <summary>
    ''' Puts a character that SendKeys reads as key syntax in braces, so that it is typed as it is.
    ''' </summary>
    Private Function literalkeys(ByVal keys As String) As String
        ' IndexOf does a substring search, so "~" becomes "{~}" while "a" is not found and is
        ' returned unchanged.
        If "+^%~(){}[]".IndexOf(keys) >= 0 Then Return "{" & keys & "}"
        Return keys
    End Function

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim wordpadChar As Char()
        ' AppActivate brings WordPad to the front so that the SendKeys calls below reach it, one
        ' character at a time. A character that SendKeys reads as key syntax is sent in braces,
        ' so that it is typed as it is.
        If ProcID = 0 Then
            Try
                ' Shell returns the new process id, which is kept in ProcID so later clicks reuse
                ' the same WordPad window.
                ProcID = Shell("C:\Program Files\Windows NT\Accessories\wordpad.exe", AppWinStyle.NormalFocus)
                AppActivate(ProcID)
                ' Converting the string to Char() splits it into single characters; each one is
                ' converted back to a String when it is passed to literalkeys.
                wordpadChar = CType(rtxtDest.Text, Char())
                For Count As Integer = 0 To wordpadChar.Length - 1
                    SendKeys.Send(literalkeys(wordpadChar(Count)))
                Next Count
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Try
                AppActivate(ProcID)
                wordpadChar = CType(rtxtDest.Text, Char())
                For Count As Integer = 0 To wordpadChar.Length - 1
                    SendKeys.Send(literalkeys(wordpadChar(Count)))
                Next
            Catch ex As Exception
                ' If the WordPad process is gone, AppActivate throws. The id is reset and WordPad
                ' is launched once more; errors in the launch branch are only shown, so this
                ' recursion stops.
                ProcID = 0
                MenuItem7_Click(sender, e) 'recursive - to reopen wordpad.exe
            End Try
        End If

    End Sub

    Private Sub MenuItem24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        ' Close runs OnClosing, so the save prompt appears here as well.
        Me.Close()
    End Sub

    Private Sub save()
        Dim dlgResult As DialogResult = SaveFileDialog1.ShowDialog()
        If dlgResult = Windows.Forms.DialogResult.OK Then
            Try
                rtxtDest.ForeColor = Color.Black
                ' SaveFile with only a path writes the box's contents in rich text format; any
                ' failure is reported by a fixed message only.
                rtxtDest.SaveFile(SaveFileDialog1.FileName)
            Catch ex As Exception
                MsgBox("Save File Failed!")
            End Try
        Else
            MsgBox("User Aborted")
        End If
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        ' The About form is shown modally, and its own button closes it.
        Dim ab As New frmAbout
        ab.ShowDialog()
    End Sub
End Class
