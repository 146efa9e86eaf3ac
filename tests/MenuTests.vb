''' <summary>
''' Exercises Form1's menus: context-menu enabling and editor commands, the font, style and size
''' entries built at load, closing with and without text, sending to WordPad, and the About box. A
''' modal box would block a test, so Answer arms a timer before the call that opens it and clicks
''' its buttons by caption. Tests that expect the form closed skip Using, since closing disposes it.
''' </summary>
Public Class MenuTests
    Private Shared Sub Popup(ByVal form As Form1)
        StartTests.Raise(form.ContextMenu1, "OnPopup", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' The flags come in the order cut (MenuItem5), copy (MenuItem2), paste (MenuItem3), clear
    ''' (MenuItem4).
    ''' </summary>
    Private Shared Function Enabled(ByVal form As Form1) As Boolean()
        Return {form.MenuItem5.Enabled, form.MenuItem2.Enabled, form.MenuItem3.Enabled, form.MenuItem4.Enabled}
    End Function

    ''' <summary>
    ''' Walks the control tree depth-first, so buttons nested in panels or other containers are
    ''' found too.
    ''' </summary>
    Private Shared Iterator Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandchild In Descendants(child)
                Yield grandchild
            Next
        Next
    End Function

    ''' <summary>Answers the modal dialogs that the next call opens: a timer clicks each named button in turn and
    ''' records the type of the form that held it.</summary>
    Private Shared Function Answer(ByVal ParamArray captions As String()) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                ' Once every caption is answered, the timer disposes itself, so it cannot click a
                ' button in a later test.
                If seen.Count = captions.Length Then timer.Dispose() : Return
                ' The ToList snapshot is needed because a click can close a form and change
                ' OpenForms while it is being walked.
                For Each dialog In Application.OpenForms.Cast(Of Form)().ToList()
                    For Each button In Descendants(dialog).OfType(Of Button)()
                        ' The & is removed so that a caption with an access-key marker, such as
                        ' "&Save", still matches "Save".
                        If button.Visible AndAlso button.Text.Replace("&", "") = captions(seen.Count) Then
                            seen.Add(dialog.GetType().Name)
                            button.PerformClick()
                            ' Only one button is clicked per tick, so the next caption waits for a
                            ' later tick and its own dialog.
                            Return
                        End If
                    Next
                Next
            End Sub
        timer.Start()
        ' The list is returned at once and fills while the modal loops of the following call run
        ' the timer ticks.
        Return seen
    End Function

    <Fact>
    Public Sub PopupEnablesCutCopyWithSelectionAndPasteClearWithClipboardText()
        Using form = StartTests.Start()
            Clipboard.Clear()
            form.rtxtDest.Text = "abc"
            Popup(form)
            Assert.Equal({False, False, False, False}, Enabled(form))
            form.MenuItem6.PerformClick()
            Popup(form)
            Assert.Equal({True, True, False, False}, Enabled(form))
            form.MenuItem2.PerformClick()
            form.rtxtDest.SelectionLength = 0
            Popup(form)
            Assert.Equal({False, False, True, True}, Enabled(form))
            form.MenuItem4.PerformClick()
            Popup(form)
            Assert.Equal({False, False, False, False}, Enabled(form))
        End Using
    End Sub

    <Fact>
    Public Sub CutCopyPasteClearAndSelectAllWorkOnTheEditor()
        Using form = StartTests.Start()
            form.rtxtDest.Text = "salam donya"
            form.MenuItem6.PerformClick()
            Assert.Equal(11, form.rtxtDest.SelectionLength)
            form.MenuItem2.PerformClick()
            Assert.Equal("salam donya", Clipboard.GetText())
            form.MenuItem4.PerformClick()
            Assert.Equal("", Clipboard.GetText())
            form.MenuItem6.PerformClick()
            ' Select All then Cut puts the text back on the clipboard that Clear emptied, so Paste
            ' restores it.
            form.MenuItem5.PerformClick()
            Assert.Equal("", form.rtxtDest.Text)
            form.MenuItem3.PerformClick()
            Assert.Equal("salam donya", form.rtxtDest.Text.TrimEnd())
        End Using
    End Sub

    <Fact>
    Public Sub FontEntriesSetTheFamilyOfKeysAndEditor()
        Using form = StartTests.Start()
            ' These are the first bundled family and the first installed family filed under A to
            ' D.
            For Each item In {form.MenuItem15.MenuItems(0), form.MenuItem17.MenuItems(0)}
                item.PerformClick()
                Assert.Equal(item.Text, form.q.Font.Name)
                Assert.Equal(item.Text, form.rtxtDest.Font.Name)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub StyleAndSizeChangeTheSelectionFont()
        Using form = StartTests.Start()
            form.rtxtDest.Text = "abc"
            form.MenuItem6.PerformClick()
            form.MenuItem12.PerformClick()
            Assert.Equal(FontStyle.Italic, form.rtxtDest.SelectionFont.Style)
            ' 28 is one of the generated sizes, and the style set by MenuItem12 is kept, so the
            ' new selection font stays italic.
            form.MenuItem8.MenuItems.Cast(Of MenuItem)().First(Function(item) item.Text = "28").PerformClick()
            Assert.Equal(28, form.rtxtDest.SelectionFont.Size)
            Assert.Equal(FontStyle.Italic, form.rtxtDest.SelectionFont.Style)
        End Using
    End Sub

    <Fact>
    Public Sub ExitOnAnEmptyEditorCloses()
        Dim form = StartTests.Start()
        form.MenuItem24.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    ''' <summary>Exit on an editor that holds text, its dialogs answered in turn; the save dialog names path.</summary>
    Private Shared Sub ExitWithText(ByVal path As String, ByVal ParamArray answers As String())
        Dim form = StartTests.Start()
        form.rtxtDest.Text = "salam"
        form.SaveFileDialog1.FileName = path
        Dim seen = Answer(answers)
        form.MenuItem24.PerformClick()
        Assert.Equal(answers.Length, seen.Count)
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub ExitWithTextAnsweredYesSavesTheRtfFile()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "exit-yes.rtf")
        IO.File.Delete(path)
        ' Yes answers the save prompt and Save confirms the dialog for path; SaveFile writes RTF,
        ' hence the \rtf header.
        ExitWithText(path, "Yes", "Save")
        Assert.StartsWith("{\rtf", IO.File.ReadAllText(path))
        Assert.Contains("salam", IO.File.ReadAllText(path))
    End Sub

    <Fact>
    Public Sub ExitWithTextAnsweredNoOrCancelledClosesWithoutSaving()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "exit-cancel.rtf")
        IO.File.Delete(path)
        ExitWithText(path, "No")
        ' Cancel on the save dialog leads to the "User Aborted" message, which is answered by OK,
        ' and the form still closes.
        ExitWithText(path, "Yes", "Cancel", "OK")
        Assert.False(IO.File.Exists(path))
    End Sub

    <Fact>
    Public Sub SendToWordPadSaysWhyItFailsAndTypesTheTextAsWrittenIntoAnOpenWindow()
        Using form = StartTests.Start()
            form.rtxtDest.Text = "(1+1)"
            Dim seen = Answer("OK")
            ' ProcID starts at 0, so this click tries to launch WordPad; the test expects the
            ' launch to fail and its message to be answered by OK.
            form.MenuItem7.PerformClick()
            Assert.Equal(1, seen.Count)
            Assert.Equal("(1+1)", form.rtxtDest.Text)
            ' The program's own window stands for an open WordPad, so the text is typed once more at the caret.
            GetType(Form1).GetField("ProcID", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(form, Process.GetCurrentProcess().Id)
            form.rtxtDest.Focus()
            form.rtxtDest.Select(5, 0)
            ' AppActivate now targets this process, and literalkeys puts "(", "+" and ")" in
            ' braces, so they are typed as written at the caret.
            form.MenuItem7.PerformClick()
            Assert.Equal("(1+1)(1+1)", form.rtxtDest.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutOpensAsADialogAndOkClosesIt()
        Using form = StartTests.Start()
            Dim seen = Answer("OK")
            form.MenuItem26.PerformClick()
            Assert.Equal({"frmAbout"}, seen)
            Assert.Empty(Application.OpenForms.OfType(Of frmAbout)())
        End Using
    End Sub
End Class
