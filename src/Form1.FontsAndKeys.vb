' Shows a Persian on-screen keyboard beside the rich text box rtxtDest and lets the user pick the
' font, size and style used for typing. Form1_Load builds the font menus from bundled font files
' and installed families, plus a size menu. Every font, size or style choice writes one of the
' shared fields fontname, fontsize or fontstyle and then calls changefont, which builds new fonts
' from all three. The key handlers on rtxtDest highlight the matching key control while it is
' held. Shift also sets sState and calls changekeys to swap every caption between the base and
' shifted sets.
Imports System.Drawing.Text


Imports System.Runtime.InteropServices
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the font and size menus once at load. Every entry shares fontchange or
    ''' sizechange.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles MyBase.Load

        ' The collection only holds fonts loaded from the files below. The relative paths are
        ' resolved against the process's current directory, not the folder of the executable.
        Dim pfcCustomFonts As _
            New System.Drawing.Text.PrivateFontCollection

        ' Add fonts to the collection. 
        ' Point to the font file you want to add.
        ' Wrap the call in a try-catch block.

        Try
            ' Files are added in list order. If one is not found, control jumps to the Catch, so
            ' the files after it in the list are not added. Those already loaded stay in the
            ' collection.
            pfcCustomFonts.AddFontFile(".\farsifonts-0.4\elham.ttf")
            pfcCustomFonts.AddFontFile(".\farsifonts-0.4\koodak.ttf")
            pfcCustomFonts.AddFontFile(".\farsifonts-0.4\nazlib.ttf")
            pfcCustomFonts.AddFontFile(".\farsifonts-0.4\royab.ttf")
            pfcCustomFonts.AddFontFile(".\farsifonts-0.4\terafikb.ttf")
            pfcCustomFonts.AddFontFile(".\farsifonts-0.4\homa.ttf")
            pfcCustomFonts.AddFontFile(".\farsifonts-0.4\nazli.ttf")
            pfcCustomFonts.AddFontFile(".\farsifonts-0.4\roya.ttf")
            pfcCustomFonts.AddFontFile(".\farsifonts-0.4\terafik.ttf")
            pfcCustomFonts.AddFontFile(".\farsifonts-0.4\titr.ttf")

        Catch ex As System.IO.FileNotFoundException
            ' Handle FileNotFoundException exceptions. 

        End Try

        ' fonts 

        ' Initiate items of the "Fonts submenu"
        ' by scan all fonts on the system

        Dim ff As FontFamily

        ' The bundled families all go straight into MenuItem15 without the letter split used for
        ' installed fonts. An installed family with the same name can therefore appear in both
        ' places.
        For Each ff In pfcCustomFonts.Families

            Dim regularAndBold As Integer
            ' regularAndBold is 1 only when the family has both Regular and Bold. It is then
            ' combined with the other three checks below.
            If ff.IsStyleAvailable(FontStyle.Regular) = True AndAlso ff.IsStyleAvailable(FontStyle.Bold) = True Then
                regularAndBold = 1
            Else
                regularAndBold = 0
            End If

            ' A family is listed only when Regular, Bold, Italic, Underline and Strikeout are all
            ' available. Those are the five styles MenuItem10 to MenuItem14 can put in fontstyle,
            ' so any listed font can later be built in whichever style is chosen.
            If regularAndBold = 1 And ff.IsStyleAvailable(FontStyle.Underline) = True And ff.IsStyleAvailable(FontStyle.Strikeout) = True And ff.IsStyleAvailable(FontStyle.Italic) = True Then   ' bold, printbold, italic, underline 

                Dim familyItem As New MenuItem

                familyItem.Text = ff.Name
                AddHandler familyItem.Click, AddressOf fontchange
                MenuItem15.MenuItems.Add(familyItem)
            End If

        Next


        Dim firstLetter As String
        Dim letterMenu As MenuItem

        ' Installed system families get the same five-style filter as the bundled ones. They are
        ' then filed under a letter submenu instead of MenuItem15.
        For Each ff In FontFamily.Families
            Dim regularAndBold As Integer
            If ff.IsStyleAvailable(FontStyle.Regular) = True AndAlso ff.IsStyleAvailable(FontStyle.Bold) = True Then
                regularAndBold = 1
            Else
                regularAndBold = 0
            End If

            If regularAndBold = 1 And ff.IsStyleAvailable(FontStyle.Underline) = True And ff.IsStyleAvailable(FontStyle.Strikeout) = True And ff.IsStyleAvailable(FontStyle.Italic) = True Then   ' bold, printbold, italic, underline 

                ' Only the first character is compared, after upper-casing. For example "tahoma"
                ' gives "T" and lands in MenuItem21, while "Arial" gives "A" and lands in
                ' MenuItem17.
                firstLetter = ff.Name.Substring(0, 1).ToUpper


                ' Families are split into submenus of four starting letters each, whatever their
                ' case, and the last submenu takes U to Z and any other first character.
                If firstLetter = "A" OrElse firstLetter = "B" OrElse firstLetter = "C" OrElse firstLetter = "D" Then
                    letterMenu = MenuItem17

                ElseIf firstLetter = "E" OrElse firstLetter = "F" OrElse firstLetter = "G" OrElse firstLetter = "H" Then
                    letterMenu = MenuItem18

                ElseIf firstLetter = "I" OrElse firstLetter = "J" OrElse firstLetter = "K" OrElse firstLetter = "L" Then
                    letterMenu = MenuItem19

                ElseIf firstLetter = "M" OrElse firstLetter = "N" OrElse firstLetter = "O" OrElse firstLetter = "P" Then
                    letterMenu = MenuItem20
                ElseIf firstLetter = "Q" OrElse firstLetter = "R" OrElse firstLetter = "S" OrElse firstLetter = "T" Then
                    letterMenu = MenuItem21

                Else
                    letterMenu = MenuItem22
                End If

                ' The item text is the exact family name. fontchange reads it back as fontname, so
                ' this text must stay the plain family name.
                Dim familyItem As New MenuItem

                familyItem.Text = ff.Name
                AddHandler familyItem.Click, AddressOf fontchange
                letterMenu.MenuItems.Add(familyItem)
            End If

        Next

        'font size


        Dim points As Integer
        points = 8
        ' Each size steps up by about a tenth of itself, giving 8, 9, 11, 13, 15, 17, 19, 22, 25,
        ' 28, 31, 35, 39, 44, 49, 55, 61, 68 and 75. For example at points = 20, Int(20 / 9.9) = 2
        ' gives the entry 22, and the next pass starts from 23. After 75, points becomes 76 and the
        ' loop ends.
        Do
            points = points + Int(points / 9.9)
            Dim sizeItem As New MenuItem
            ' The Integer is stored as its decimal text, for example "22". sizechange turns that
            ' text back into a number with CInt.
            sizeItem.Text = points
            ' All size entries share one handler, and the clicked item is told apart only by its
            ' Text.
            AddHandler sizeItem.Click, AddressOf sizechange
            MenuItem8.MenuItems.Add(sizeItem)
            points = points + 1
        Loop While points <= 75

    End Sub

    Private Sub changefont()
        ' Key captions and the base font of rtxtDest always use 12 points, whatever fontsize
        ' holds. Only the name and style follow the menus, so the on-screen keys keep one size
        ' when the size menu changes.
        Dim persianFont As New Font(fontname, 12, fontstyle, GraphicsUnit.Point, &HB2)

        ' Each key control and rtxtDest gets the same Font object. A change of name or style
        ' therefore shows on every key at once.
        bs.Font = persianFont
        period.Font = persianFont
        comma.Font = persianFont
        m.Font = persianFont
        n.Font = persianFont
        b.Font = persianFont
        v.Font = persianFont
        c.Font = persianFont
        x.Font = persianFont
        z.Font = persianFont
        quot.Font = persianFont
        sc.Font = persianFont
        l.Font = persianFont
        k.Font = persianFont
        j.Font = persianFont
        h.Font = persianFont
        g.Font = persianFont
        f.Font = persianFont
        d.Font = persianFont
        s.Font = persianFont
        a.Font = persianFont
        rb.Font = persianFont
        lb.Font = persianFont
        p.Font = persianFont
        o.Font = persianFont
        i.Font = persianFont
        u.Font = persianFont
        y.Font = persianFont
        t.Font = persianFont
        ' The base Font is assigned before SelectionFont. This order lets the chosen fontsize take
        ' effect on the current selection or caret, while rtxtDest.Font itself stays at 12 points.
        rtxtDest.Font = persianFont
        r.Font = persianFont
        ekey.Font = persianFont
        w.Font = persianFont
        q.Font = persianFont
        pipe.Font = persianFont
        ' The selection font uses fontsize, so choosing 22 in the size menu gives 22-point text at
        ' the caret. The keys stay at 12 points.
        rtxtDest.SelectionFont = New Font(fontname, fontsize, fontstyle, GraphicsUnit.Point, &HB2)
    End Sub

    Private Sub fontchange(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The sender is always one of the family items built in Form1_Load, so its Text is a
        ' family name.
        fontname = CType(sender, MenuItem).Text

        Call changefont()


    End Sub

    Private Sub sizechange(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' sender is read late-bound through its text member. For an item whose Text is "35", CInt
        ' gives 35.
        fontsize = CInt(sender.text)
        Call changefont()
    End Sub

    ''' <summary>
    ''' Every key control gets a new caption based on sState alone. Calling this twice with the same
    ''' sState gives the same captions, so repeated calls do nothing new.
    ''' </summary>
    Private Sub changekeys()

        ' True means Shift is held and the shifted set is shown. False shows the base letters,
        ' which is the state the Else branch restores.
        If sState = True Then
            q.Text = "ً"
            w.Text = "ٌ"
            ekey.Text = "ٍ"


            r.Text = "ريال"
            t.Text = "،"
            y.Text = "؛"
            u.Text = ","
            i.Text = "]"
            o.Text = "["
            p.Text = "\"

            lb.Text = "}"
            rb.Text = "{"

            a.Text = "َ"
            s.Text = "ُ"
            d.Text = "ِ"
            f.Text = "ّ"
            g.Text = "ۀ"
            h.Text = "آ"
            j.Text = "ـ"
            k.Text = "«"
            l.Text = "»"
            sc.Text = ":"
            quot.Text = """"

            z.Text = "ة"
            x.Text = "ي"
            c.Text = "ژ"
            v.Text = "ؤ"
            b.Text = "إ"
            n.Text = "أ"
            m.Text = "ء"
            comma.Text = "<"
            period.Text = ">"
            bs.Text = "؟"
            pipe.Text = "|"
        Else
            q.Text = "ض"
            w.Text = "ص"
            ekey.Text = "ث"


            r.Text = "ق"
            t.Text = "ف"
            y.Text = "غ"
            u.Text = "ع"
            i.Text = "ه"
            o.Text = "خ"
            p.Text = "ح"

            lb.Text = "ج"
            rb.Text = "چ"

            a.Text = "ش"
            s.Text = "س"
            d.Text = "ی"
            f.Text = "ب"
            g.Text = "ل"
            h.Text = "ا"
            j.Text = "ت"
            k.Text = "ن"
            l.Text = "م"
            sc.Text = "ک"
            quot.Text = "گ"

            z.Text = "ظ"
            x.Text = "ط"
            c.Text = "ز"
            v.Text = "ر"
            b.Text = "ذ"
            n.Text = "د"
            m.Text = "ئ"
            comma.Text = "و"
            period.Text = "."
            bs.Text = "/"
            pipe.Text = "پ"
        End If

    End Sub

    Private Sub rtxtDest_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles rtxtDest.KeyDown
        ' Holding Shift raises KeyDown again and again. sState stays True and changekeys rewrites
        ' the same shifted captions each time.
        If (e.KeyCode = Keys.ShiftKey) Then
            shift.BackColor = Color.White
            sState = True
            Call changekeys()
        End If

        ' Each handled key code turns its key control white while the key is down. KeyUp sets the
        ' same control back to DarkSlategray, so both Select blocks must list the same keys or a
        ' control stays white.
        Select Case e.KeyCode
            ' OemBackslash and OemPipe both light the pipe control, so either physical key shows
            ' on the same on-screen key.
            Case Keys.OemBackslash
                pipe.BackColor = Color.White

            Case Keys.Q
                q.BackColor = Color.White
            Case Keys.W
                w.BackColor = Color.White
            Case Keys.E
                ekey.BackColor = Color.White


            Case Keys.R
                r.BackColor = Color.White
            Case Keys.T
                t.BackColor = Color.White
            Case Keys.Y
                y.BackColor = Color.White
            Case Keys.U
                u.BackColor = Color.White
            Case Keys.I
                i.BackColor = Color.White
            Case Keys.O
                o.BackColor = Color.White
            Case Keys.P
                p.BackColor = Color.White

            Case Keys.A
                a.BackColor = Color.White
            Case Keys.S
                s.BackColor = Color.White
            Case Keys.D
                d.BackColor = Color.White
            Case Keys.F
                f.BackColor = Color.White
            Case Keys.G
                g.BackColor = Color.White
            Case Keys.H
                h.BackColor = Color.White
            Case Keys.J
                j.BackColor = Color.White
            Case Keys.K
                k.BackColor = Color.White
            Case Keys.L
                l.BackColor = Color.White

            Case Keys.Z
                z.BackColor = Color.White
            Case Keys.X
                x.BackColor = Color.White
            Case Keys.C
                c.BackColor = Color.White
            Case Keys.V
                v.BackColor = Color.White
            Case Keys.B
                b.BackColor = Color.White
            Case Keys.N
                n.BackColor = Color.White
            Case Keys.M
                m.BackColor = Color.White


            Case Keys.OemOpenBrackets
                lb.BackColor = Color.White
            Case Keys.OemCloseBrackets
                rb.BackColor = Color.White
            Case Keys.OemSemicolon
                sc.BackColor = Color.White
            Case Keys.OemQuotes
                quot.BackColor = Color.White

            Case Keys.Oemcomma
                comma.BackColor = Color.White
            Case Keys.OemPeriod
                period.BackColor = Color.White
            ' The OemQuestion key is shown on the control named bs.
            Case Keys.OemQuestion
                bs.BackColor = Color.White
            ' Space only lights its own control. Unlike Shift, it does not change any captions.
            Case Keys.Space
                space.BackColor = Color.White

            Case Keys.OemPipe
                pipe.BackColor = Color.White

        End Select

    End Sub
    Private Sub rtxtDest_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles rtxtDest.KeyUp
        ' Releasing Shift clears sState and restores the base captions. The shift control goes
        ' back to the same DarkSlategray used for released keys.
        If (e.KeyCode = Keys.ShiftKey) Then
            shift.BackColor = Color.DarkSlategray
            sState = False
            Call changekeys()
        End If

        ' This mirrors the KeyDown list key for key, setting each control back to DarkSlategray
        ' when its key comes up.
        Select Case e.KeyCode
            Case Keys.OemBackslash
                pipe.BackColor = Color.DarkSlategray

            Case Keys.Q
                q.BackColor = Color.DarkSlategray
            Case Keys.W
                w.BackColor = Color.DarkSlategray
            Case Keys.E
                ekey.BackColor = Color.DarkSlategray

            Case Keys.R
                r.BackColor = Color.DarkSlategray
            Case Keys.T
                t.BackColor = Color.DarkSlategray
            Case Keys.Y
                y.BackColor = Color.DarkSlategray
            Case Keys.U
                u.BackColor = Color.DarkSlategray
            Case Keys.I
                i.BackColor = Color.DarkSlategray
            Case Keys.O
                o.BackColor = Color.DarkSlategray
            Case Keys.P
                p.BackColor = Color.DarkSlategray

            Case Keys.A
                a.BackColor = Color.DarkSlategray
            Case Keys.S
                s.BackColor = Color.DarkSlategray
            Case Keys.D
                d.BackColor = Color.DarkSlategray
            Case Keys.F
                f.BackColor = Color.DarkSlategray
            Case Keys.G
                g.BackColor = Color.DarkSlategray
            Case Keys.H
                h.BackColor = Color.DarkSlategray
            Case Keys.J
                j.BackColor = Color.DarkSlategray
            Case Keys.K
                k.BackColor = Color.DarkSlategray
            Case Keys.L
                l.BackColor = Color.DarkSlategray

            Case Keys.Z
                z.BackColor = Color.DarkSlategray
            Case Keys.X
                x.BackColor = Color.DarkSlategray
            Case Keys.C
                c.BackColor = Color.DarkSlategray
            Case Keys.V
                v.BackColor = Color.DarkSlategray
            Case Keys.B
                b.BackColor = Color.DarkSlategray
            Case Keys.N
                n.BackColor = Color.DarkSlategray
            Case Keys.M
                m.BackColor = Color.DarkSlategray


            Case Keys.OemOpenBrackets
                lb.BackColor = Color.DarkSlategray
            Case Keys.OemCloseBrackets
                rb.BackColor = Color.DarkSlategray
            Case Keys.OemSemicolon
                sc.BackColor = Color.DarkSlategray
            Case Keys.OemQuotes
                quot.BackColor = Color.DarkSlategray

            Case Keys.Oemcomma
                comma.BackColor = Color.DarkSlategray
            Case Keys.OemPeriod
                period.BackColor = Color.DarkSlategray
            Case Keys.OemQuestion
                bs.BackColor = Color.DarkSlategray
            Case Keys.Space
                space.BackColor = Color.DarkSlategray

            Case Keys.OemPipe
                pipe.BackColor = Color.DarkSlategray

        End Select
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        ' Each style item replaces fontstyle with one style instead of adding to it. For example,
        ' choosing Italic and then Bold leaves plain Bold.
        fontstyle = FontStyle.Bold
        Call changefont()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        ' Regular clears any earlier Bold, Italic, Strikeout or Underline choice. changefont then
        ' rebuilds both the key fonts and the selection font.
        fontstyle = FontStyle.Regular
        Call changefont()
    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click

        ' Italic is one of the five styles the load filter requires, so every listed family can be
        ' built with it.
        fontstyle = FontStyle.Italic
        Call changefont()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click

        ' The new style applies to the key captions as well as to text typed into rtxtDest.
        fontstyle = FontStyle.Strikeout
        Call changefont()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click

        ' Like the other style items, this discards the earlier style. The current fontname and
        ' fontsize are kept as they were.
        fontstyle = FontStyle.Underline
        Call changefont()
    End Sub

End Class
