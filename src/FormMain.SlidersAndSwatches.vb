' Draws gradient strips for the red, green, blue, hue, saturation and value sliders and keeps the
' RGB and HSV controls in step with the shared Picked color. Each strip is painted straight onto
' its picture box through CreateGraphics, one narrow band per loop step, so the drawing is not
' kept by the control and is lost when it repaints. Moving an RGB bar, or typing a valid value
' into the red or green decimal box or the red hex box, converts Picked to HSV and pushes H, S and
' V into their bars and boxes. Moving an HSV bar converts back and refreshes all RGB bars and
' boxes, and each of these paths calls WriteColor with the new Picked. Text boxes can update one
' another without looping because each TextChanged handler acts only when Initialized is True and
' its own box is the form's ActiveControl. Clicking one of the twelve swatches copies Picked into
' the matching Saved slot and shows it in hex and decimal.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Paints a black-to-red ramp across RedPicture, one band per step with red raised by 1 each
    ''' time. With a 512-pixel-wide box, the band width 512/256 and the step 512/255 both round to 2
    ''' when stored as Integer, so Position runs 0, 2, ... 510 and red climbs from 0 to 255 over 256
    ''' bands.
    ''' </summary>
    Private Sub WriteRedPicture()
        Dim FormGraphics As Graphics
        Dim Position As Integer
        Dim Red As Integer
        Dim Width As Integer
        Dim X As Integer
        Dim Y As Integer
        Dim Height As Integer

        FormGraphics = RedPicture.CreateGraphics

        Width = RedPicture.Width / 256

        Red = 0
        Y = 0
        Height = RedPicture.Height

        ' Because Position is Integer, the Double step is rounded to a whole pixel; stopping at
        ' Width - 2 keeps each band's start inside the box.
        For Position = 0 To RedPicture.Width - 2 Step RedPicture.Width / 255
            X = Position
            Y = 0
            ' RGB packs red into the low byte, the order ColorTranslator.FromOle reads, so the
            ' brush gets the intended channel levels.
            Using BandBrush As New SolidBrush(ColorTranslator.FromOle(RGB(Red, 0, 0)))
                FormGraphics.FillRectangle(BandBrush, X, Y, Width, Height)
            End Using
            Red = Red + 1
        Next Position
        ' Disposing releases the Graphics made by CreateGraphics; the bands stay on screen only
        ' until the box repaints.
        FormGraphics.Dispose()

    End Sub

    ''' <summary>
    ''' Same ramp as WriteRedPicture, drawn on GreenPicture with the level in the green channel.
    ''' </summary>
    Private Sub WriteGreenPicture()
        Dim FormGraphics As Graphics
        Dim Position As Integer
        Dim Green As Integer
        Dim Width As Integer
        Dim X As Integer
        Dim Y As Integer
        Dim Height As Integer

        FormGraphics = GreenPicture.CreateGraphics

        Width = GreenPicture.Width / 256

        Green = 0
        Y = 0
        Height = GreenPicture.Height

        For Position = 0 To GreenPicture.Width - 2 Step GreenPicture.Width / 255
            X = Position
            Y = 0
            Using BandBrush As New SolidBrush(ColorTranslator.FromOle(RGB(0, Green, 0)))
                FormGraphics.FillRectangle(BandBrush, X, Y, Width, Height)
            End Using
            Green = Green + 1
        Next Position
        FormGraphics.Dispose()
    End Sub

    ''' <summary>
    ''' Same ramp as WriteRedPicture, drawn on BluePicture with the level in the blue channel.
    ''' </summary>
    Private Sub WriteBluePicture()
        Dim FormGraphics As Graphics
        Dim Position As Integer
        Dim Blue As Integer
        Dim Width As Integer
        Dim X As Integer
        Dim Y As Integer
        Dim Height As Integer

        FormGraphics = BluePicture.CreateGraphics

        Width = BluePicture.Width / 256

        Blue = 0
        Y = 0
        Height = BluePicture.Height

        For Position = 0 To BluePicture.Width - 2 Step BluePicture.Width / 255
            X = Position
            Y = 0
            Using BandBrush As New SolidBrush(ColorTranslator.FromOle(RGB(0, 0, Blue)))
                FormGraphics.FillRectangle(BandBrush, X, Y, Width, Height)
            End Using
            Blue = Blue + 1
        Next Position
        FormGraphics.Dispose()
    End Sub

    ''' <summary>
    ''' Paints one band per hue degree. Position is Double and the step Width/360 is not rounded, so
    ''' with a 360-pixel box the step is 1, Position runs 0 to 358 and hues 0 to 358 are drawn; the
    ''' fixed 2-pixel band makes neighbours overlap whenever the step is under 2.
    ''' </summary>
    Private Sub WriteHuePicture()
        Dim HueColor As ColorData
        Dim FormGraphics As Graphics
        Dim Position As Double
        Dim Hue As Integer
        Dim X As Integer
        Dim Y As Integer
        Dim Height As Integer

        FormGraphics = HuePicture.CreateGraphics


        Hue = 0
        Y = 0
        Height = HuePicture.Height

        For Position = 0 To HuePicture.Width - 2 Step (HuePicture.Width / 360)
            ' Int truncates the fractional position to the pixel where this band starts.
            X = Int(Position)
            Y = 0
            ' Only the hue changes across the strip; both other arguments stay at 100 for every
            ' band.
            HueColor = HSVtoRGB(Hue, 100, 100)
            Using BandBrush As New SolidBrush(ColorTranslator.FromOle(RGB(HueColor.R, HueColor.G, HueColor.B)))
                FormGraphics.FillRectangle(BandBrush, X, Y, 2, Height)
            End Using
            Hue = Hue + 1
        Next Position
        FormGraphics.Dispose()
    End Sub


    ''' <summary>
    ''' Paints a saturation strip for the hue the bar holds, running from near white at the left
    ''' toward that hue's pure color by lowering the two channels that are not its largest.
    ''' </summary>
    Private Sub WriteSatPicture()
        Dim HueColor As ColorData
        Dim FormGraphics As Graphics
        Dim Position As Double
        Dim Red As Double
        Dim Green As Double
        Dim Blue As Double
        Dim RedInc As Double
        Dim GreenInc As Double
        Dim BlueInc As Double
        Dim Hue As Integer
        Dim Max As Integer
        Dim X As Integer
        Dim Y As Integer
        Dim Height As Integer

        FormGraphics = SatPicture.CreateGraphics

        ' The strip depends on HueBar.Value at the moment this routine runs.
        Hue = HueBar.Value

        HueColor = HSVtoRGB(Hue, 100, 100)

        Red = HueColor.R
        Green = HueColor.G
        Blue = HueColor.B

        ' Max records the largest channel of the pure hue (1 red, 2 green, 3 blue); only the other
        ' two channels get an increment, so the largest stays at 255 across the strip. Ties: red
        ' equal to green and above blue picks green, and red equal to blue picks blue.
        If Red > Green Then
            If Red > Blue Then
                Max = 1
                ' Each step lowers a channel by a 255th of its distance from 255, so the strip's
                ' 255 steps end on the pure hue. For pure red, green and blue fall by 1 a step.
                GreenInc = (255 - Green) / 255
                BlueInc = (255 - Blue) / 255
            Else
                Max = 3
                RedInc = (255 - Red) / 255
                GreenInc = (255 - Green) / 255
            End If
        Else
            If Green > Blue Then
                Max = 2
                RedInc = (255 - Red) / 255
                BlueInc = (255 - Blue) / 255
            Else
                Max = 3
                RedInc = (255 - Red) / 255
                GreenInc = (255 - Green) / 255
            End If
        End If


        ' Every strip starts from white; the increments computed above lower the two minor
        ' channels from here.
        Red = 255
        Green = 255
        Blue = 255

        Y = 0
        Height = SatPicture.Height

        ' X takes Position rounded to Integer. The 3-pixel band is wider than the step whenever
        ' the box is narrower than 765 pixels (255 × 3), so neighbouring bands overlap.
        For Position = 0 To SatPicture.Width - 2 Step (SatPicture.Width / 255)
            X = Position
            Y = 0

            ' Channels are lowered before the band is drawn, so even the leftmost band is 255
            ' minus one increment rather than pure white.
            Select Case Max
                Case 1
                    Green = Green - GreenInc

                    ' Repeated Double subtraction can overshoot slightly; the clamp holds the
                    ' channel at 0.
                    If Green < 0 Then
                        Green = 0
                    End If

                    Blue = Blue - BlueInc
                    If Blue < 0 Then
                        Blue = 0
                    End If
                Case 2
                    Red = Red - RedInc
                    If Red < 0 Then
                        Red = 0
                    End If
                    Blue = Blue - BlueInc
                    If Blue < 0 Then
                        Blue = 0
                    End If
                Case 3
                    Red = Red - RedInc
                    If Red < 0 Then
                        Red = 0
                    End If
                    Green = Green - GreenInc
                    If Green < 0 Then
                        Green = 0
                    End If
            End Select

            ' Int truncates the fractional channel levels before they are packed for FromOle.
            Using BandBrush As New SolidBrush(ColorTranslator.FromOle(RGB(Int(Red), Int(Green), Int(Blue))))
                FormGraphics.FillRectangle(BandBrush, X, Y, 3, Height)
            End Using
        Next Position
        FormGraphics.Dispose()
    End Sub

    ''' <summary>
    ''' Paints a grey ramp from black upward using the same stepping as the RGB ramps, with fixed
    ''' 2-pixel bands.
    ''' </summary>
    Private Sub WriteValuePicture()
        Dim FormGraphics As Graphics
        Dim Position As Integer
        Dim Bright As Integer
        Dim X As Integer
        Dim Y As Integer
        Dim Height As Integer

        FormGraphics = ValuePicture.CreateGraphics

        Bright = 0
        Y = 0
        Height = ValuePicture.Height

        ' With a 255-pixel box the step is 1, Position runs 0 to 253, and the last band is grey
        ' 253.
        For Position = 0 To ValuePicture.Width - 2 Step ValuePicture.Width / 255
            X = Position
            Y = 0
            Using BandBrush As New SolidBrush(ColorTranslator.FromOle(RGB(Bright, Bright, Bright)))
                FormGraphics.FillRectangle(BandBrush, X, Y, 2, Height)
            End Using
            Bright = Bright + 1
        Next Position
        FormGraphics.Dispose()
    End Sub


    ''' <summary>
    ''' PrevPicked keeps the color from before this move. The new red goes into Picked and its
    ''' decimal and hex boxes; then Picked is replaced as a whole by RGBtoHSV's result, so any R, G
    ''' and B read afterwards come from that returned value, and its H, S and V are pushed into the
    ''' HSV bars and boxes.
    ''' </summary>
    Private Sub RedBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedBar.Scroll
        PrevPicked = Picked
        Picked.R = RedBar.Value
        ' Writing RedData.Text raises RedData_TextChanged, which does nothing unless RedData
        ' itself is the active control, so these writes do not feed back into Picked.
        RedData.Text = Format(Picked.R, "")
        RedDataHex.Text = Picked.R.ToString("X2")
        Picked = RGBtoHSV(Picked.R, Picked.G, Picked.B)
        ' Assigning Value from code does not raise the Scroll event, so the HSV handlers are not
        ' triggered. The value must lie within the bar's Minimum and Maximum, or the assignment
        ' throws.
        HueBar.Value = Picked.H
        HueData.Text = Format(Picked.H, "")

        SatBar.Value = Picked.S
        SatData.Text = Format(Picked.S, "")

        ValueBar.Value = Picked.V
        ValueData.Text = Format(Picked.V, "")

        WriteColor(Picked)
    End Sub

    ''' <summary>
    ''' Same flow as RedBar_Scroll, applied to the green channel and its boxes.
    ''' </summary>
    Private Sub GreenBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreenBar.Scroll
        PrevPicked = Picked
        Picked.G = GreenBar.Value
        GreenData.Text = Format(Picked.G, "")
        GreenDataHex.Text = Picked.G.ToString("X2")
        Picked = RGBtoHSV(Picked.R, Picked.G, Picked.B)
        HueBar.Value = Picked.H
        HueData.Text = Format(Picked.H, "")

        SatBar.Value = Picked.S
        SatData.Text = Format(Picked.S, "")

        ValueBar.Value = Picked.V
        ValueData.Text = Format(Picked.V, "")

        WriteColor(Picked)
    End Sub

    ''' <summary>
    ''' Same flow as RedBar_Scroll, applied to the blue channel and its boxes.
    ''' </summary>
    Private Sub BlueBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlueBar.Scroll
        PrevPicked = Picked
        Picked.B = BlueBar.Value
        BlueData.Text = Format(Picked.B, "")
        BlueDataHex.Text = Picked.B.ToString("X2")
        Picked = RGBtoHSV(Picked.R, Picked.G, Picked.B)
        HueBar.Value = Picked.H
        HueData.Text = Format(Picked.H, "")

        SatBar.Value = Picked.S
        SatData.Text = Format(Picked.S, "")

        ValueBar.Value = Picked.V
        ValueData.Text = Format(Picked.V, "")

        WriteColor(Picked)
    End Sub

    ''' <summary>
    ''' Reads all three HSV bars into the shared Hue, Saturation and Brightness fields, not just the
    ''' one that moved, so the conversion always uses the current slider positions. HSVtoRGB's
    ''' result replaces Picked and is copied to each RGB bar, decimal box and hex box.
    ''' </summary>
    Private Sub HueBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HueBar.Scroll
        Hue = HueBar.Value
        HueData.Text = Format(Hue, "")
        Saturation = SatBar.Value
        Brightness = ValueBar.Value
        Picked = HSVtoRGB(Hue, Saturation, Brightness)

        ' Each of R, G and B must fall within its bar's range, because setting Value outside that
        ' range throws.
        RedBar.Value = Picked.R
        RedData.Text = Format(Picked.R, "")
        ' X2 gives two uppercase hex digits, so 10 becomes 0A.
        RedDataHex.Text = Picked.R.ToString("X2")
        GreenBar.Value = Picked.G
        GreenData.Text = Format(Picked.G, "")
        GreenDataHex.Text = Picked.G.ToString("X2")
        BlueBar.Value = Picked.B
        BlueData.Text = Format(Picked.B, "")
        BlueDataHex.Text = Picked.B.ToString("X2")

        WriteColor(Picked)
    End Sub

    ''' <summary>
    ''' Same as HueBar_Scroll, except that the saturation box is the one echoed.
    ''' </summary>
    Private Sub SatBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SatBar.Scroll
        Hue = HueBar.Value
        Saturation = SatBar.Value
        SatData.Text = Format(Saturation, "")

        Brightness = ValueBar.Value
        Picked = HSVtoRGB(Hue, Saturation, Brightness)

        RedBar.Value = Picked.R
        RedData.Text = Format(Picked.R, "")
        RedDataHex.Text = Picked.R.ToString("X2")
        GreenBar.Value = Picked.G
        GreenData.Text = Format(Picked.G, "")
        GreenDataHex.Text = Picked.G.ToString("X2")
        BlueBar.Value = Picked.B
        BlueData.Text = Format(Picked.B, "")
        BlueDataHex.Text = Picked.B.ToString("X2")

        WriteColor(Picked)
    End Sub

    ''' <summary>
    ''' Same as HueBar_Scroll, except that the value box is the one echoed.
    ''' </summary>
    Private Sub ValueBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValueBar.Scroll
        Hue = HueBar.Value
        Saturation = SatBar.Value
        Brightness = ValueBar.Value
        ValueData.Text = Format(Brightness, "")

        Picked = HSVtoRGB(Hue, Saturation, Brightness)

        RedBar.Value = Picked.R
        RedData.Text = Format(Picked.R, "")
        RedDataHex.Text = Picked.R.ToString("X2")
        GreenBar.Value = Picked.G
        GreenData.Text = Format(Picked.G, "")
        GreenDataHex.Text = Picked.G.ToString("X2")
        BlueBar.Value = Picked.B
        BlueData.Text = Format(Picked.B, "")
        BlueDataHex.Text = Picked.B.ToString("X2")

        WriteColor(Picked)
    End Sub

    ''' <summary>
    ''' Stores the current Picked in Saved(0) and shows it on the first swatch. The hex box gets six
    ''' digits in RRGGBB order; for example, R 255, G 128, B 0 gives FF8000.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles PictureBox1.Click
        TextBox1.Text = Picked.R.ToString("X2") + Picked.G.ToString("X2") + _
                        Picked.B.ToString("X2")
        TextBox1R.Text = Format(Picked.R, "")
        TextBox1G.Text = Format(Picked.G, "")
        TextBox1B.Text = Format(Picked.B, "")

        Saved(0) = Picked

        ' Unlike the strips drawn with CreateGraphics, BackColor is kept by the control and
        ' survives repaints.
        PictureBox1.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))
    End Sub

    ''' <summary>
    ''' Same as PictureBox1_Click for the second swatch; swatch n always writes Saved(n - 1).
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles PictureBox2.Click
        TextBox2.Text = Picked.R.ToString("X2") + Picked.G.ToString("X2") + _
                        Picked.B.ToString("X2")
        TextBox2R.Text = Format(Picked.R, "")
        TextBox2G.Text = Format(Picked.G, "")
        TextBox2B.Text = Format(Picked.B, "")
        Saved(1) = Picked

        PictureBox2.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles PictureBox3.Click
        TextBox3.Text = Picked.R.ToString("X2") + Picked.G.ToString("X2") + _
                        Picked.B.ToString("X2")
        TextBox3R.Text = Format(Picked.R, "")
        TextBox3G.Text = Format(Picked.G, "")
        TextBox3B.Text = Format(Picked.B, "")
        Saved(2) = Picked

        PictureBox3.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles PictureBox4.Click
        TextBox4.Text = Picked.R.ToString("X2") + Picked.G.ToString("X2") + _
                        Picked.B.ToString("X2")
        TextBox4R.Text = Format(Picked.R, "")
        TextBox4G.Text = Format(Picked.G, "")
        TextBox4B.Text = Format(Picked.B, "")
        Saved(3) = Picked

        PictureBox4.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles PictureBox5.Click
        TextBox5.Text = Picked.R.ToString("X2") + Picked.G.ToString("X2") + _
                        Picked.B.ToString("X2")
        TextBox5R.Text = Format(Picked.R, "")
        TextBox5G.Text = Format(Picked.G, "")
        TextBox5B.Text = Format(Picked.B, "")
        Saved(4) = Picked

        PictureBox5.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles PictureBox6.Click
        TextBox6.Text = Picked.R.ToString("X2") + Picked.G.ToString("X2") + _
                        Picked.B.ToString("X2")
        TextBox6R.Text = Format(Picked.R, "")
        TextBox6G.Text = Format(Picked.G, "")
        TextBox6B.Text = Format(Picked.B, "")
        Saved(5) = Picked

        PictureBox6.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles PictureBox7.Click
        TextBox7.Text = Picked.R.ToString("X2") + Picked.G.ToString("X2") + _
                        Picked.B.ToString("X2")
        TextBox7R.Text = Format(Picked.R, "")
        TextBox7G.Text = Format(Picked.G, "")
        TextBox7B.Text = Format(Picked.B, "")
        Saved(6) = Picked

        PictureBox7.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles PictureBox8.Click
        TextBox8.Text = Picked.R.ToString("X2") + Picked.G.ToString("X2") + _
                        Picked.B.ToString("X2")
        TextBox8R.Text = Format(Picked.R, "")
        TextBox8G.Text = Format(Picked.G, "")
        TextBox8B.Text = Format(Picked.B, "")
        Saved(7) = Picked

        PictureBox8.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles PictureBox9.Click
        TextBox9.Text = Picked.R.ToString("X2") + Picked.G.ToString("X2") + _
                        Picked.B.ToString("X2")
        TextBox9R.Text = Format(Picked.R, "")
        TextBox9G.Text = Format(Picked.G, "")
        TextBox9B.Text = Format(Picked.B, "")
        Saved(8) = Picked

        PictureBox9.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles PictureBox10.Click
        TextBox10.Text = Picked.R.ToString("X2") + Picked.G.ToString("X2") + _
                         Picked.B.ToString("X2")
        TextBox10R.Text = Format(Picked.R, "")
        TextBox10G.Text = Format(Picked.G, "")
        TextBox10B.Text = Format(Picked.B, "")
        Saved(9) = Picked

        PictureBox10.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles PictureBox11.Click
        TextBox11.Text = Picked.R.ToString("X2") + Picked.G.ToString("X2") + _
                         Picked.B.ToString("X2")
        TextBox11R.Text = Format(Picked.R, "")
        TextBox11G.Text = Format(Picked.G, "")
        TextBox11B.Text = Format(Picked.B, "")
        Saved(10) = Picked

        PictureBox11.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))
    End Sub

    ''' <summary>
    ''' Last swatch; Saved(11) is the highest slot these handlers write.
    ''' </summary>
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles PictureBox12.Click
        TextBox12.Text = Picked.R.ToString("X2") + Picked.G.ToString("X2") + _
                         Picked.B.ToString("X2")
        TextBox12R.Text = Format(Picked.R, "")
        TextBox12G.Text = Format(Picked.G, "")
        TextBox12B.Text = Format(Picked.B, "")
        Saved(11) = Picked

        PictureBox12.BackColor = ColorTranslator.FromOle(RGB(Picked.R, Picked.G, Picked.B))
    End Sub

    ''' <summary>
    ''' Applies a typed decimal red value. Nothing happens until Initialized is True, and the
    ''' ActiveControl test ignores text written by other handlers, so only typing in this box drives
    ''' the color.
    ''' </summary>
    Private Sub RedData_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedData.TextChanged
        Dim MyLength As Integer
        Dim Value As Integer
        Dim InString As String

        If Initialized = False Then
            Exit Sub
        End If

        If ActiveControl.Name = "RedData" Then
            InString = RedData.Text
            MyLength = InString.Length

            ' Cleared text is left as is, and Picked keeps its red until a valid value is typed.
            If MyLength = 0 Then
                Exit Sub
            End If

            ' Value = InString relies on implicit string-to-Integer conversion. IsNumeric also
            ' accepts text such as 12.6, which converts with rounding to 13.
            If IsNumeric(InString) = True Then
                Value = InString
                ' An in-range value updates the hex box, the bar and Picked, then the HSV
                ' controls. Writing RedDataHex.Text does not loop back, because that handler also
                ' requires its own box to be active.
                If (Value >= 0) And (Value <= 255) Then
                    RedDataHex.Text = Value.ToString("X2")
                    RedBar.Value = Value
                    Picked.R = Value
                    WriteColor(Picked)
                    Picked = RGBtoHSV(Picked.R, Picked.G, Picked.B)
                    HueBar.Value = Picked.H
                    SatBar.Value = Picked.S
                    ValueBar.Value = Picked.V
                    HueData.Text = Format(Picked.H, "")
                    SatData.Text = Format(Picked.S, "")
                    ValueData.Text = Format(Picked.V, "")
                Else
                    ' Out-of-range text loses its last character. Writing it back raises this
                    ' handler again while RedData is still active, so typing 256 leaves 25, which
                    ' the nested call then applies as red 25.
                    MyLength = InString.Length
                    MyLength = MyLength - 1
                    InString = Strings.Left(InString, MyLength)
                    RedData.Text = InString
                End If
            Else
                ' Non-numeric text is trimmed the same way, one character per pass, so 12x becomes
                ' 12 and is then applied.
                MyLength = InString.Length
                MyLength = MyLength - 1
                InString = Strings.Left(InString, MyLength)
                RedData.Text = InString
            End If

            ' Setting Text moves the caret to the start, so it is put back at MyLength, the end of
            ' the shortened or full text; an emptied box is skipped.
            If MyLength > 0 Then
                RedData.SelectionStart = MyLength
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies a typed hex red value, guarded the same way as RedData_TextChanged.
    ''' </summary>
    Private Sub RedDataHex_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedDataHex.TextChanged
        Dim MyLength As Integer
        Dim DecValue As Integer
        Dim InString As String
        Dim TestString As String
        Dim Index As Integer
        Dim CompileString As String

        If Initialized = False Then
            Exit Sub
        End If

        If ActiveControl.Name = "RedDataHex" Then
            InString = RedDataHex.Text
            MyLength = InString.Length

            If MyLength = 0 Then
                Exit Sub
            End If

            ' Writing back the uppercase text raises this handler again whenever the case changed.
            ' The nested call parses the uppercase text and finds nothing left to change, and then
            ' this call continues with its own copy.
            RedDataHex.Text = InString.ToUpper
            DecValue = 0
            Index = 0
            CompileString = ""

            ' Lowercasing lets one range test cover both a-f and A-F.
            InString = InString.ToLower

            ' Digits are accumulated most significant first, using character codes 48-57 for 0-9
            ' and 97-102 for a-f. For a7, a gives 10, then 10 × 16 + 7 = 167.
            Do
                TestString = InString.Substring(Index, 1)
                If (Asc(TestString) >= 48) And (Asc(TestString) <= 57) Then
                    DecValue = (DecValue * 16) + (Asc(TestString) - 48)
                    CompileString = CompileString + TestString
                    Index = Index + 1
                    If Index >= MyLength Then
                        Exit Do
                    End If
                ElseIf (Asc(TestString) >= 97) And (Asc(TestString) <= 102) Then
                    DecValue = (DecValue * 16) + (Asc(TestString) - 97 + 10)
                    CompileString = CompileString + TestString
                    Index = Index + 1
                    If Index >= MyLength Then
                        Exit Do
                    End If
                Else
                    ' At the first other character, only the valid prefix is written back and this
                    ' call stops. The write re-raises the handler, so 1G becomes 1 and is then
                    ' applied as red 1.
                    RedDataHex.Text = CompileString.ToUpper
                    Exit Sub
                End If
            Loop

            ' RedData's handler ignores this write because RedDataHex is the active control.
            RedData.Text = Format(DecValue, "")

            RedBar.Value = DecValue
            Picked.R = DecValue
            WriteColor(Picked)
            Picked = RGBtoHSV(Picked.R, Picked.G, Picked.B)
            HueBar.Value = Picked.H
            SatBar.Value = Picked.S
            ValueBar.Value = Picked.V
            HueData.Text = Format(Picked.H, "")
            SatData.Text = Format(Picked.S, "")
            ValueData.Text = Format(Picked.V, "")

            ' MyLength is the length of the text as typed, so the caret returns to its end.
            If (MyLength > 0) Then
                RedDataHex.SelectionStart = MyLength
            End If
        End If
    End Sub

    ''' <summary>
    ''' Green counterpart of RedData_TextChanged, with the same guards, trimming and caret handling;
    ''' it updates GreenDataHex, GreenBar and Picked.G before refreshing the HSV controls.
    ''' </summary>
    Private Sub GreenData_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreenData.TextChanged
        Dim MyLength As Integer
        Dim Value As Integer
        Dim InString As String

        If Initialized = False Then
            Exit Sub
        End If

        If ActiveControl.Name = "GreenData" Then
            InString = GreenData.Text
            MyLength = InString.Length

            If MyLength = 0 Then
                Exit Sub
            End If

            If IsNumeric(InString) = True Then
                Value = InString
                If (Value >= 0) And (Value <= 255) Then
                    GreenDataHex.Text = Value.ToString("X2")
                    GreenBar.Value = Value
                    Picked.G = Value
                    WriteColor(Picked)
                    Picked = RGBtoHSV(Picked.R, Picked.G, Picked.B)
                    HueBar.Value = Picked.H
                    SatBar.Value = Picked.S
                    ValueBar.Value = Picked.V
                    HueData.Text = Format(Picked.H, "")
                    SatData.Text = Format(Picked.S, "")
                    ValueData.Text = Format(Picked.V, "")
                Else
                    MyLength = InString.Length
                    MyLength = MyLength - 1
                    InString = Strings.Left(InString, MyLength)
                    GreenData.Text = InString
                End If
            Else
                MyLength = InString.Length
                MyLength = MyLength - 1
                InString = Strings.Left(InString, MyLength)
                GreenData.Text = InString
            End If

            If MyLength > 0 Then
                GreenData.SelectionStart = MyLength
            End If
        End If
    End Sub


End Class
