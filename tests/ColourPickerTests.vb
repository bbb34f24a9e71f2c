Imports PWNCMDS

Public Class ColourPickerTests
    <Fact>
    Sub ThePickedColourGoesIntoTheMessageLineAndStaysAfterReopening()
        Using main = Shown(Of Form1)()
            ' Button3 opens the picker modally, so the click only returns once WithBox's timer has
            ' closed it. Button2 is the picker button that hands the chosen colour back to the
            ' main window.
            WithBox(Sub() Click(main, "Button3"),
                    Sub(picker)
                        Assert.Equal("Color Picker", picker.Text)
                        Find(Of TextBox)(picker, "txtR").Text = "255"
                        Find(Of TextBox)(picker, "txtG").Text = "128"
                        Find(Of TextBox)(picker, "txtB").Text = "0"
                        Find(Of TextBox)(picker, "txtA").Text = "246"
                        Click(picker, "Button2")
                    End Sub)
            Find(Of TextBox)(main, "cCMD").Text = "hi"
            Find(Of CheckBox)(main, "sCheck").Checked = True
            Find(Of TextBox)(main, "sMessage").Text = "Hello there"
            ' The colour code is red, green, blue, then alpha, each as two hex digits. Here 255,
            ' 128, 0 and 246 give FF, 80, 00 and F6, so the code is 0xFF8000F6.
            Dim line = vbCrLf & "SendClientMessage(playerid,0xFF8000F6,""Hello there"");" & vbCrLf & "return 1;"
            Click(main, "Button1")
            Assert.Contains(line, Find(Of TextBox)(main, "TextBox1").Text)
            ' Reopening the picker and confirming without edits must give the same code, so the
            ' picker comes back holding the last picked values.
            WithBox(Sub() Click(main, "Button3"), Sub(picker) Click(picker, "Button2"))
            ' Clearing the text first makes the next assertion prove that the second click wrote
            ' the line again.
            Find(Of TextBox)(main, "TextBox1").Text = ""
            Click(main, "Button1")
            Assert.Contains(line, Find(Of TextBox)(main, "TextBox1").Text)
        End Using
    End Sub

    <Fact>
    Sub TheBoxesStripNonDigitsAndRevertTooLongOrTooLargeValues()
        Using picker = Shown(Of Form3)()
            Dim red = Find(Of TextBox)(picker, "txtR")
            ' Letters are stripped as the text is set, and the red scroll bar follows the box's
            ' new value.
            red.Text = "a1b2"
            Assert.Equal("12", red.Text)
            Assert.Equal(12, Find(Of HScrollBar)(picker, "HScrollBar1").Value)
            red.Text = "0012"
            Assert.Equal("12", red.Text)
            ' 256 is out of range, so the box reverts to its last good value, 12, and the bar
            ' stays put. The code then starts 0x0C0000 because 12 is 0C and green and blue are
            ' still 0.
            red.Text = "256"
            Assert.Equal("12", red.Text)
            Assert.Equal(12, Find(Of HScrollBar)(picker, "HScrollBar1").Value)
            Assert.Equal("0x0C0000", picker.txtColorCode.Text.Substring(0, 8))
        End Using
    End Sub

    <Fact>
    Sub ANegativeValueRevertsInEveryBox()
        Using picker = Shown(Of Form3)()
            For Each name In {"txtR", "txtG", "txtB", "txtA"}
                Dim box = Find(Of TextBox)(picker, name)
                box.Text = "5"
                ' Every box must end back at 5 after "-5". With all four at 5, the code reads
                ' 0x05050505, with alpha as the last byte.
                box.Text = "-5"
                Assert.Equal("5", box.Text)
            Next
            Assert.Equal("0x05050505", picker.txtColorCode.Text)
        End Using
    End Sub

    <Fact>
    Sub MovingABarSetsItsBoxAndTheCode()
        Using picker = Shown(Of Form3)()
            ' OnScroll is protected, so reflection calls it to raise Scroll as a drag would;
            ' setting Value alone does not raise Scroll.
            Dim onScroll = GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            onScroll.Invoke(Find(Of HScrollBar)(picker, "HScrollBar3"), {New ScrollEventArgs(ScrollEventType.ThumbPosition, 200)})
            Assert.Equal("200", Find(Of TextBox)(picker, "txtB").Text)
            ' Alpha was never set, yet the code ends in F6, so the picker starts with alpha 246.
            ' pnlColor shows that alpha, while Panel1 shows the same colour opaque.
            Assert.Equal("0x0000C8F6", picker.txtColorCode.Text)
            Assert.Equal(Drawing.Color.FromArgb(246, 0, 0, 200), Find(Of Panel)(picker, "pnlColor").BackColor)
            Assert.Equal(Drawing.Color.FromArgb(0, 0, 200), Find(Of Panel)(picker, "Panel1").BackColor)
        End Using
    End Sub

    <Fact>
    Sub TheOpaquePreviewShowsOnlyWhileAlphaIsNot246()
        Using picker = Shown(Of Form3)()
            Dim alpha = Find(Of TextBox)(picker, "txtA")
            alpha.Text = "100"
            ' Panel1's visibility is updated on a form timer, so events must be pumped before it
            ' is checked.
            Pump()
            Assert.True(Find(Of Panel)(picker, "Panel1").Visible)
            alpha.Text = "246"
            Pump()
            Assert.False(Find(Of Panel)(picker, "Panel1").Visible)
        End Using
    End Sub
End Class
