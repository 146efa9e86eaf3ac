''' <summary>
''' Drives the on-screen Persian keyboard of a started Form1 and checks the text in rtxtDest and the
''' state of the key buttons. Button presses go through Click. Hover and physical keys go through
''' StartTests.Raise, named by their On... method. Each test starts its own form and disposes it by
''' Using, so shift state never carries over between tests.
''' </summary>
Public Class KeyboardTests
    ''' <summary>
    ''' PerformClick runs key_Click, and DoEvents after each press lets pending messages be handled
    ''' before the next key.
    ''' </summary>
    Private Shared Sub Click(ByVal form As Form1, ParamArray keys As String())
        For Each key In keys
            CType(form.Controls(key), Button).PerformClick()
            Application.DoEvents()
        Next
    End Sub

    <Fact>
    Public Sub KeysTypeTheirCaptionsSpaceAndBackspace()
        Using form = StartTests.Start()
            Click(form, "q", "w", "period", "bs", "space")
            Assert.Equal("ضص./ ", form.rtxtDest.Text)
            ' backspace sends {BACKSPACE}, so only the trailing space typed by the space key is
            ' removed.
            Click(form, "backspace")
            Assert.Equal("ضص./", form.rtxtDest.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ShiftRelabelsTypesShiftedCaptionsAndRestores()
        Using form = StartTests.Start()
            Click(form, "shift")
            Assert.Equal(Color.White, form.shift.BackColor)
            Assert.Equal({"ً", "َ", "|", "؟"}, {form.q.Text, form.a.Text, form.pipe.Text, form.bs.Text})
            Click(form, "r", "q", "lb")
            ' r types its whole shifted caption, and lb's caption "}" reaches SendKeys as "+({}})"
            ' through literalkeys, so it is typed as a brace.
            Assert.Equal("ريالً}", form.rtxtDest.Text)
            Click(form, "shift")
            Assert.Equal(Color.DarkSlateGray, form.shift.BackColor)
            For Each key In StartTests.Captions
                Assert.Equal(key.Value, form.Controls(key.Key).Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HoverNamesTheKeyAndItsShiftedName()
        Using form = StartTests.Start()
            StartTests.Raise(form.q, "OnMouseEnter", EventArgs.Empty)
            Assert.Equal("ض : (ZAD)", form.Label1.Text)
            Assert.Equal(26, form.Label1.Font.Size)
            Click(form, "shift")
            StartTests.Raise(form.a, "OnMouseEnter", EventArgs.Empty)
            Assert.Equal("َ : (A [SV])", form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PhysicalKeysLightTheirButtonAndShiftRelabels()
        Using form = StartTests.Start()
            StartTests.Raise(form.rtxtDest, "OnKeyDown", New KeyEventArgs(Keys.E))
            Assert.Equal(Color.White, form.ekey.BackColor)
            StartTests.Raise(form.rtxtDest, "OnKeyUp", New KeyEventArgs(Keys.E))
            Assert.Equal(Color.DarkSlateGray, form.ekey.BackColor)
            ' KeyCode leaves out the Shift modifier bit, so this reads as ShiftKey and sets
            ' sState.
            StartTests.Raise(form.rtxtDest, "OnKeyDown", New KeyEventArgs(Keys.ShiftKey Or Keys.Shift))
            Assert.Equal("ٍ", form.ekey.Text)
            StartTests.Raise(form.rtxtDest, "OnKeyUp", New KeyEventArgs(Keys.ShiftKey))
            Assert.Equal("ث", form.ekey.Text)
        End Using
    End Sub
End Class
