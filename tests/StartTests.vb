''' <summary>
''' Drives the main window under test: Start builds and shows the form so its load handler fills the
''' keys and menus, and Raise calls a control's protected On... handler through reflection to
''' imitate user input. The test checks each caption in Captions by control name, counts the usable
''' buttons, then compares the size and font menus. Both helpers pump the message queue after
''' acting, so queued window work finishes before any assert runs.
''' </summary>
Public Class StartTests
    Public Shared ReadOnly Captions As New Dictionary(Of String, String) From {
        {"q", "ض"}, {"w", "ص"}, {"ekey", "ث"}, {"r", "ق"}, {"t", "ف"}, {"y", "غ"}, {"u", "ع"}, {"i", "ه"}, {"o", "خ"},
        {"p", "ح"}, {"lb", "ج"}, {"rb", "چ"}, {"pipe", "پ"}, {"a", "ش"}, {"s", "س"}, {"d", "ی"}, {"f", "ب"}, {"g", "ل"},
        {"h", "ا"}, {"j", "ت"}, {"k", "ن"}, {"l", "م"}, {"sc", "ک"}, {"quot", "گ"}, {"z", "ظ"}, {"x", "ط"}, {"c", "ز"},
        {"v", "ر"}, {"b", "ذ"}, {"n", "د"}, {"m", "ئ"}, {"comma", "و"}, {"period", "."}, {"bs", "/"}}

    ''' <summary>Makes Form1 as Main does and shows it, which runs Form1_Load.</summary>
    Public Shared Function Start() As Form1
        Dim form As New Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Raises a control's event as Windows Forms does, through its protected On... method.</summary>
    Public Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        ' Instance plus NonPublic finds protected methods, including inherited ones; a wrong name
        ' makes GetMethod return Nothing, and the Invoke then throws.
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {args})
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub MainWindowHoldsKeysSizesAndFarsiFonts()
        Using form = Start()
            For Each key In Captions
                ' Controls(name) looks up by control Name and returns Nothing for an unknown key,
                ' which fails the test.
                Assert.Equal(key.Value, form.Controls(key.Key).Text)
            Next
            ' The form's Controls collection is not searched recursively, so buttons inside
            ' containers are not counted.
            Assert.Equal(37, form.Controls.OfType(Of Button)().Count(Function(b) b.Visible AndAlso b.Enabled))
            Assert.True(form.rtxtDest.Visible AndAlso form.Label1.Visible)
            Assert.Equal("8 9 11 13 15 17 19 22 25 28 31 35 39 44 49 55 61 68 75",
                         String.Join(" ", form.MenuItem8.MenuItems.Cast(Of MenuItem)().Select(Function(item) item.Text)))
            ' Distinct and OrderBy make the check ignore repeated entries and menu order.
            Assert.Equal({"Homa", "Nazli", "Titr"}, form.MenuItem15.MenuItems.Cast(Of MenuItem)().Select(Function(item) item.Text).Distinct().OrderBy(Function(name) name))
            Assert.NotEmpty(form.MenuItem17.MenuItems)
            ' An installed family whose name starts with a small letter goes under its capital's letters.
            Assert.Contains("mry_KacstQurn", form.MenuItem20.MenuItems.Cast(Of MenuItem)().Select(Function(item) item.Text))
        End Using
    End Sub
End Class
