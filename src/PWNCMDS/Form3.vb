' A color picker form keeps four scrollbars (red, green, blue, alpha, each 0 to 255) in step with
' four text boxes. Moving a bar writes its value into the matching box. Editing a box cleans and
' range-checks the text, then moves the bar. Both paths end in refreshColorCode, which repaints
' the two preview panels and rebuilds the 0x hex code in txtColorCode. A timer hides Panel1 while
' alpha is 246, and Button3_Click copies the code as a #define line to the clipboard.
Namespace PWNCMDS
Public Class Form3
    ''' <summary>
    ''' Each field holds the last text its box accepted, so a rejected edit can be put back.
    ''' </summary>
    Dim lastR, lastG, lastB, lastA As String
    ''' <summary>
    ''' daIndex is the number appended to COLOR in the #define line that Button3_Click builds.
    ''' </summary>
    Dim daIndex As Integer

    Private Sub Form3_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        daIndex = 0
    End Sub

    Private Sub pnlColor_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlColor.Paint
        Dim SB As New SolidBrush(pnlColor.BackColor)
        ' Fills a 176 by 42 rectangle one pixel in from the corner with the panel's current color,
        ' alpha included.
        e.Graphics.FillRectangle(SB, New Rectangle(1, 1, 176, 42))
        SB.Dispose()
    End Sub

    Private Sub refreshColorCode()
        ' Color.FromArgb takes alpha first, so HScrollBar4 is alpha here, while Panel1 gets the
        ' same color fully opaque. With R=255, G=8, B=0 and A=128, the code below becomes
        ' 0xFF080080.
        pnlColor.BackColor = Color.FromArgb(HScrollBar4.Value, HScrollBar1.Value, HScrollBar2.Value, HScrollBar3.Value)
        Panel1.BackColor = Color.FromArgb(HScrollBar1.Value, HScrollBar2.Value, HScrollBar3.Value)

        Dim RED, GREEN, BLUE, ALPHA As String

        ' The leading zero keeps each channel two digits wide, so the code is always 10 characters
        ' long. readColorCode relies on that length and on the fixed offsets 2, 4, 6 and 8.
        If HScrollBar1.Value < 16 Then RED = "0" & HScrollBar1.Value.ToString("X") Else RED = HScrollBar1.Value.ToString("X")
        If HScrollBar2.Value < 16 Then GREEN = "0" & HScrollBar2.Value.ToString("X") Else GREEN = HScrollBar2.Value.ToString("X")
        If HScrollBar3.Value < 16 Then BLUE = "0" & HScrollBar3.Value.ToString("X") Else BLUE = HScrollBar3.Value.ToString("X")
        If HScrollBar4.Value < 16 Then ALPHA = "0" & HScrollBar4.Value.ToString("X") Else ALPHA = HScrollBar4.Value.ToString("X")

        txtColorCode.Text = String.Concat("0x", RED, GREEN, BLUE, ALPHA)

    End Sub

    Sub readColorCode()
        ' "0x" may appear anywhere in the text, but the fixed offsets below assume it is at the
        ' start. Integer.Parse throws a FormatException when a pair is not hex.
        If txtColorCode.Text.IndexOf("0x") <> -1 Then
            If txtColorCode.Text.Length = 10 Then
                Dim redCode, greenCode, blueCode, alphaCode As Integer
                redCode = Integer.Parse(txtColorCode.Text.Substring(2, 2), Globalization.NumberStyles.HexNumber)
                greenCode = Integer.Parse(txtColorCode.Text.Substring(4, 2), Globalization.NumberStyles.HexNumber)
                blueCode = Integer.Parse(txtColorCode.Text.Substring(6, 2), Globalization.NumberStyles.HexNumber)
                alphaCode = Integer.Parse(txtColorCode.Text.Substring(8, 2), Globalization.NumberStyles.HexNumber)


                ' Each assignment raises that box's TextChanged handler, which moves its bar and
                ' rebuilds the code.
                txtR.Text = redCode.ToString
                txtG.Text = greenCode.ToString
                txtB.Text = blueCode.ToString
                txtA.Text = alphaCode.ToString
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    'cR
    Private Sub txtR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtR.TextChanged
        Dim i As Integer
        Dim pos As Integer = 0

        ' Each character that does not parse as a digit on its own is removed. The loop stops once
        ' the whole text parses as an integer or pos passes the end.
        While Not Integer.TryParse(Me.txtR.Text, i) AndAlso pos < Me.txtR.Text.Length

            Dim number As Integer
            If Not Integer.TryParse(Me.txtR.Text.Substring(pos, 1), number) Then

                ' Assigning Text raises TextChanged again, so a nested call runs the same checks
                ' on the shortened text before this one continues.
                Me.txtR.Text = Me.txtR.Text.Remove(pos, 1)

            End If

            pos += 1

        End While

        ' Four or more characters cannot be a 0 to 255 channel, so "1000" reverts to lastR.
        If Me.txtR.Text.Length > 3 Then

            Me.txtR.Text = lastR

        End If

        If Integer.TryParse(Me.txtR.Text, i) = True Then

            ' A value above 255 or below 0 is no channel value, so it reverts too.
            If i > 255 OrElse i < 0 Then

                Me.txtR.Text = lastR

            End If

        End If

        ' Empty text is accepted and stored too, but it does not parse, so the bar is left where
        ' it was.
        lastR = Me.txtR.Text

        If Integer.TryParse(Me.txtR.Text, i) Then
            ' Only text that passed the 0 to 255 check gets this far.
            HScrollBar1.Value = Integer.Parse(Me.txtR.Text)
        End If
        ' Runs even when the text did not parse, so the code and panels always match the bars.
        refreshColorCode()
    End Sub
    'cG
    Private Sub txtG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtG.TextChanged
        ' The same rules as txtR, with lastG and HScrollBar2.
        Dim i As Integer
        Dim pos As Integer = 0

        While Not Integer.TryParse(Me.txtG.Text, i) AndAlso pos < Me.txtG.Text.Length

            Dim number As Integer
            If Not Integer.TryParse(Me.txtG.Text.Substring(pos, 1), number) Then

                Me.txtG.Text = Me.txtG.Text.Remove(pos, 1)

            End If

            pos += 1

        End While

        If Me.txtG.Text.Length > 3 Then

            Me.txtG.Text = lastG

        End If

        If Integer.TryParse(Me.txtG.Text, i) = True Then

            If i > 255 OrElse i < 0 Then

                Me.txtG.Text = lastG

            End If

        End If

        lastG = Me.txtG.Text

        If Integer.TryParse(Me.txtG.Text, i) Then
            HScrollBar2.Value = Integer.Parse(Me.txtG.Text)
        End If
        refreshColorCode()
    End Sub
    'cB
    Private Sub txtB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB.TextChanged
        ' The same rules as txtR, with lastB and HScrollBar3.
        Dim i As Integer
        Dim pos As Integer = 0

        While Not Integer.TryParse(Me.txtB.Text, i) AndAlso pos < Me.txtB.Text.Length

            Dim number As Integer
            If Not Integer.TryParse(Me.txtB.Text.Substring(pos, 1), number) Then

                Me.txtB.Text = Me.txtB.Text.Remove(pos, 1)

            End If

            pos += 1

        End While

        If Me.txtB.Text.Length > 3 Then

            Me.txtB.Text = lastB

        End If

        If Integer.TryParse(Me.txtB.Text, i) = True Then

            If i > 255 OrElse i < 0 Then

                Me.txtB.Text = lastB

            End If

        End If

        lastB = Me.txtB.Text

        If Integer.TryParse(Me.txtB.Text, i) Then
            HScrollBar3.Value = Integer.Parse(Me.txtB.Text)
        End If
        refreshColorCode()
    End Sub
    'cA
    Private Sub txtA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA.TextChanged
        ' The same rules as txtR, with lastA and HScrollBar4.
        Dim i As Integer
        Dim pos As Integer = 0

        While Not Integer.TryParse(Me.txtA.Text, i) AndAlso pos < Me.txtA.Text.Length

            Dim number As Integer
            If Not Integer.TryParse(Me.txtA.Text.Substring(pos, 1), number) Then

                Me.txtA.Text = Me.txtA.Text.Remove(pos, 1)

            End If

            pos += 1

        End While

        If Me.txtA.Text.Length > 3 Then

            Me.txtA.Text = lastA

        End If

        If Integer.TryParse(Me.txtA.Text, i) = True Then

            If i > 255 OrElse i < 0 Then

                Me.txtA.Text = lastA

            End If

        End If

        lastA = Me.txtA.Text

        If Integer.TryParse(Me.txtA.Text, i) Then
            HScrollBar4.Value = Integer.Parse(Me.txtA.Text)
        End If
        refreshColorCode()
    End Sub
    'BarR
    Private Sub hScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        ' Setting the text runs txtR_TextChanged, which sets HScrollBar1.Value from this text and
        ' refreshes. The refresh below then repeats that work.
        txtR.Text = e.NewValue.ToString
        refreshColorCode()
    End Sub
    'BarG
    Private Sub hScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar2.Scroll
        txtG.Text = e.NewValue.ToString
        refreshColorCode()
    End Sub
    'BarB
    Private Sub hScrollBar3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar3.Scroll
        txtB.Text = e.NewValue.ToString
        refreshColorCode()
    End Sub
    'BarA
    Private Sub hScrollBar4_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar4.Scroll
        ' Same as the red bar, through txtA_TextChanged and HScrollBar4.
        txtA.Text = e.NewValue.ToString
        refreshColorCode()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim code As String
        daIndex = 1
        ' With the code above this gives "#define COLOR1 0xFF080080". daIndex is set to 1 first,
        ' so the name is COLOR1 each time.
        code = "#define " & "COLOR" & daIndex & " " & txtColorCode.Text
        Clipboard.SetText(code)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub cCheckZ_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cCheckZ.Tick
        ' Only the exact alpha value 246 hides Panel1. Because this runs on each tick, the change
        ' shows on the next tick, not when the bar moves.
        If Me.HScrollBar4.Value = 246 Then
            Me.Panel1.Visible = False
        Else
            Me.Panel1.Visible = True
        End If
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes the picker without copying anything.
        Me.Close()
    End Sub
End Class
End Namespace
