' FormMain is a colour-picker window. Load lays out twelve swatch rows, sets white as the starting
' colour and arms Timer1. Each tick redraws the palette, the picked swatch and six slider strips
' through CreateGraphics, and every Paint re-arms the timer. Clicking or dragging on the palette
' turns the pointer position into a colour: height picks the hue and the horizontal position
' darkens or lightens it. WriteColor shows that colour as RGB, CMYK, HSV and YCrCb and stores it
' in Picked, which the tick reads again when it redraws the swatch.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Form form:"

    Private Sub FormMain_Load(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles MyBase.Load
        Initialized = False

        'set title & form
        '
        Dim V As String = My.Application.Info.Version.ToString()
        ' GetFirstAhead and GetFirstFollow are called in turn on the version text, with '.' as the
        ' separator, and yield three pieces. The title is the product name, then " V", then those
        ' pieces joined by dots.
        Dim Major As String = GetFirstAhead(V, "."c)
        V = GetFirstFollow(V, "."c)
        Dim Intermediate As String = GetFirstAhead(V, "."c)
        V = GetFirstFollow(V, "."c)
        Dim Minor As String = GetFirstAhead(V, "."c)

        Me.Text = My.Application.Info.ProductName & _
                  " V" & Major & "." & Intermediate & "." & Minor

        ' Twelve swatch rows share the panel height less 10. For a 610-high panel, RowHeight =
        ' 50.2, so row 11 starts at CInt(552.2) = 552.
        Dim RowHeight As Double
        RowHeight = ((Panel2.Height - 10) / 12) + 0.2
        Dim Gap As Double
        ' The RGB panel of each row sits 4 pixels below the bottom of that row's text box.
        Gap = 4

        Dim I As Integer
        I = 0
        PictureBox1.Top = CInt(RowHeight * I)
        TextBox1.Top = PictureBox1.Top
        PanelRGB1.Top = CInt(TextBox1.Top + TextBox1.Height + Gap)
        I = I + 1
        PictureBox2.Top = CInt(RowHeight * I)
        TextBox2.Top = PictureBox2.Top
        PanelRGB2.Top = CInt(TextBox2.Top + TextBox2.Height + Gap)
        I = I + 1
        PictureBox3.Top = CInt(RowHeight * I)
        TextBox3.Top = PictureBox3.Top
        PanelRGB3.Top = CInt(TextBox3.Top + TextBox3.Height + Gap)
        I = I + 1
        PictureBox4.Top = CInt(RowHeight * I)
        TextBox4.Top = PictureBox4.Top
        PanelRGB4.Top = CInt(TextBox4.Top + TextBox4.Height + Gap)
        I = I + 1
        PictureBox5.Top = CInt(RowHeight * I)
        TextBox5.Top = PictureBox5.Top
        PanelRGB5.Top = CInt(TextBox5.Top + TextBox5.Height + Gap)
        I = I + 1
        PictureBox6.Top = CInt(RowHeight * I)
        TextBox6.Top = PictureBox6.Top
        PanelRGB6.Top = CInt(TextBox6.Top + TextBox6.Height + Gap)
        I = I + 1
        PictureBox7.Top = CInt(RowHeight * I)
        TextBox7.Top = PictureBox7.Top
        PanelRGB7.Top = CInt(TextBox7.Top + TextBox7.Height + Gap)
        I = I + 1
        PictureBox8.Top = CInt(RowHeight * I)
        TextBox8.Top = PictureBox8.Top
        PanelRGB8.Top = CInt(TextBox8.Top + TextBox8.Height + Gap)
        I = I + 1
        PictureBox9.Top = CInt(RowHeight * I)
        TextBox9.Top = PictureBox9.Top
        PanelRGB9.Top = CInt(TextBox9.Top + TextBox9.Height + Gap)
        I = I + 1
        PictureBox10.Top = CInt(RowHeight * I)
        TextBox10.Top = PictureBox10.Top
        PanelRGB10.Top = CInt(TextBox10.Top + TextBox10.Height + Gap)
        I = I + 1
        PictureBox11.Top = CInt(RowHeight * I)
        TextBox11.Top = PictureBox11.Top
        PanelRGB11.Top = CInt(TextBox11.Top + TextBox11.Height + Gap)
        I = I + 1
        PictureBox12.Top = CInt(RowHeight * I)
        TextBox12.Top = PictureBox12.Top
        PanelRGB12.Top = CInt(TextBox12.Top + TextBox12.Height + Gap)

        ' The decimal and hex boxes are moved level with their sliders, so this relies on the
        ' bars' own positions being set already.
        RedData.Top = RedBar.Top
        GreenData.Top = GreenBar.Top
        BlueData.Top = BlueBar.Top
        RedDataHex.Top = RedBar.Top
        GreenDataHex.Top = GreenBar.Top
        BlueDataHex.Top = BlueBar.Top

        ' The start colour is white, and H 0, S 0, V 100 is that same white in HSV, so the two
        ' sets of boxes agree. White keeps this starting colour.
        Picked.R = 255
        Picked.G = 255
        Picked.B = 255
        Hue = 0
        Saturation = 0
        Brightness = 100
        White = Picked
        RedData.Text = Format(Picked.R, "")
        GreenData.Text = Format(Picked.G, "")
        BlueData.Text = Format(Picked.B, "")
        RedDataHex.Text = Picked.R.ToString("X2")
        GreenDataHex.Text = Picked.G.ToString("X2")
        BlueDataHex.Text = Picked.B.ToString("X2")
        HueData.Text = Format(Hue, "")
        SatData.Text = Format(Saturation, "")
        ValueData.Text = Format(Brightness, "")
        ' NoOfSaved equals the twelve rows laid out above, and SavedIndex starts at 0.
        NoOfSaved = 12
        SavedIndex = 0

        Timer1.Interval = 10 ' quickly after having painted
        ' Nothing is drawn during Load itself. Graphics taken from CreateGraphics before the form
        ' is shown would be covered by its first paint, so drawing waits for the tick.
        Timer1.Enabled = True

        Initialized = True

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles Timer1.Tick

        ' The timer is a one-shot. Disabling it first means each arming, from Load or a Paint,
        ' gives exactly one redraw.
        Timer1.Enabled = False

        MakeColorPalette()

        ' RGB packs the three channels into an OLE colour integer, and FromOle turns that into a
        ' Color for the swatch.
        PickedColor.BackColor = _
            System.Drawing.ColorTranslator.FromOle( _
            RGB(Picked.R, Picked.G, Picked.B))

        WriteRedPicture()
        WriteGreenPicture()
        WriteBluePicture()
        WriteHuePicture()
        WriteSatPicture()
        WriteValuePicture()

    End Sub


    Private Sub ExitButton_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) _
                                 Handles ExitButton.Click
        Windows.Forms.Application.Exit()
    End Sub


#Region "Form repaint"

    ''' <summary>
    ''' Drawing done through CreateGraphics is wiped by a repaint. Re-arming the timer redraws it
    ''' once the form's own paint, or that of the palette or a slider strip, has finished.
    ''' </summary>
    Private Sub FormMain_Paint(ByVal sender As System.Object, _
                               ByVal e As System.Windows.Forms.PaintEventArgs) _
                              Handles Me.Paint, ColorPalette.Paint, _
                              RedPicture.Paint, GreenPicture.Paint, BluePicture.Paint, _
                              HuePicture.Paint, SatPicture.Paint, ValuePicture.Paint

        Timer1.Interval = 10
        Timer1.Enabled = True

    End Sub
#End Region '/ form repaint

#End Region


    ''' <summary>
    ''' A left click picks the colour under the pointer, updates every slider and box, and marks the
    ''' point on the palette. The Graphics object is created before the button test and disposed for
    ''' any button.
    ''' </summary>
    Private Sub ColorPalette_MouseClick( _
                    ByVal sender As System.Object, _
                    ByVal e As System.Windows.Forms.MouseEventArgs) _
                    Handles ColorPalette.MouseClick

        Dim ColorValue As ColorData
        Dim GraPicture1 As System.Drawing.Graphics
        GraPicture1 = ColorPalette.CreateGraphics()

        If e.Button() = Windows.Forms.MouseButtons.Left Then
            Dim X As Integer
            X = e.X
            Dim Y As Integer
            Y = e.Y
            Dim HuePosition As Double
            ' Height maps to hue position with the bottom at 0. Y = 514 gives 0, Y = 258 gives 0.5
            ' and Y = 2 gives 1. Points outside that range are clamped.
            HuePosition = (514 - Y) / 512
            If HuePosition < 0 Then
                HuePosition = 0
            ElseIf HuePosition > 1 Then
                HuePosition = 1
            End If
            ColorValue = SetColor(HuePosition)
            ' From X = 0 to 255 the hue is scaled towards black, so X = 0 is black and X = 255 is
            ' the full hue; pure red at X = 128 gives R = 128. Beyond 255 each channel is blended
            ' towards white, reaching white at X = 510; red at X = 382 gives (255, 127, 127).
            If X <= 255 Then
                ColorValue.R = CInt(ColorValue.R / 255 * X)
                ColorValue.G = CInt(ColorValue.G / 255 * X)
                ColorValue.B = CInt(ColorValue.B / 255 * X)
            Else
                ColorValue.R = CInt((255 - ColorValue.R) / 255 * (X - 255) _
                      + ColorValue.R)
                ColorValue.G = CInt((255 - ColorValue.G) / 255 * (X - 255) _
                      + ColorValue.G)
                ColorValue.B = CInt((255 - ColorValue.B) / 255 * (X - 255) _
                      + ColorValue.B)
            End If
            ' Clicks right of X = 510 would push the blend above 255, so every channel is held
            ' within 0..255.
            If ColorValue.R < 0 Then ColorValue.R = 0
            If ColorValue.G < 0 Then ColorValue.G = 0
            If ColorValue.B < 0 Then ColorValue.B = 0
            If ColorValue.R > 255 Then ColorValue.R = 255
            If ColorValue.G > 255 Then ColorValue.G = 255
            If ColorValue.B > 255 Then ColorValue.B = 255
            ' RGBtoHSV adds the H, S and V values used by the bars below. R, G and B are also read
            ' back from its result.
            ColorValue = RGBtoHSV(ColorValue.R, ColorValue.G, ColorValue.B)
            WriteColor(ColorValue)

            RedBar.Value = ColorValue.R
            GreenBar.Value = ColorValue.G
            BlueBar.Value = ColorValue.B
            RedData.Text = Format(ColorValue.R, "")
            GreenData.Text = Format(ColorValue.G, "")
            BlueData.Text = Format(ColorValue.B, "")
            RedDataHex.Text = ColorValue.R.ToString("X2")
            GreenDataHex.Text = ColorValue.G.ToString("X2")
            BlueDataHex.Text = ColorValue.B.ToString("X2")

            ' All three HSV bars are set before their boxes: a box that still has the focus from
            ' typing takes its new text as typed and reads the other two values from their bars.
            HueBar.Value = ColorValue.H
            SatBar.Value = ColorValue.S
            ValueBar.Value = ColorValue.V
            HueData.Text = Format(ColorValue.H, "")
            Hue = ColorValue.H
            SatData.Text = Format(ColorValue.S, "")
            Saturation = ColorValue.S
            ValueData.Text = Format(ColorValue.V, "")
            Brightness = ColorValue.V

            ' MakeColorPalette repaints the whole palette, which wipes the previous marker. The
            ' 6-pixel circle's bounding box then starts at the click point, so it sits below and
            ' to the right of it.
            WriteSatPicture()
            MakeColorPalette()
            GraPicture1.DrawArc(Pens.Black, X, Y, 6, 6, 0, 360)
        End If
        GraPicture1.Dispose()

    End Sub


    ''' <summary>
    ''' Dragging with the left button uses the same position-to-colour mapping as a click. It
    ''' updates only WriteColor's outputs and the RGB boxes; the sliders, the HSV boxes and the Hue,
    ''' Saturation and Brightness fields keep their values from the last click, and no marker is
    ''' drawn.
    ''' </summary>
    Private Sub ColorPalette_MouseMove( _
                    ByVal sender As System.Object, _
                    ByVal e As System.Windows.Forms.MouseEventArgs) _
                    Handles ColorPalette.MouseMove

        Dim ColorValue As ColorData

        If e.Button() = Windows.Forms.MouseButtons.Left Then
            Dim X As Integer
            X = e.X
            Dim Y As Integer
            Y = e.Y
            Dim HuePosition As Double
            HuePosition = (514 - Y) / 512
            If HuePosition < 0 Then
                HuePosition = 0
            ElseIf HuePosition > 1 Then
                HuePosition = 1
            End If
            ColorValue = SetColor(HuePosition)
            If X <= 255 Then
                ColorValue.R = CInt(ColorValue.R / 255 * X)
                ColorValue.G = CInt(ColorValue.G / 255 * X)
                ColorValue.B = CInt(ColorValue.B / 255 * X)
            Else
                ColorValue.R = CInt((255 - ColorValue.R) / 255 * (X - 255) _
                      + ColorValue.R)
                ColorValue.G = CInt((255 - ColorValue.G) / 255 * (X - 255) _
                      + ColorValue.G)
                ColorValue.B = CInt((255 - ColorValue.B) / 255 * (X - 255) _
                      + ColorValue.B)
            End If
            If ColorValue.R < 0 Then ColorValue.R = 0
            If ColorValue.G < 0 Then ColorValue.G = 0
            If ColorValue.B < 0 Then ColorValue.B = 0
            If ColorValue.R > 255 Then ColorValue.R = 255
            If ColorValue.G > 255 Then ColorValue.G = 255
            If ColorValue.B > 255 Then ColorValue.B = 255
            WriteColor(ColorValue)
            RedData.Text = Format(ColorValue.R, "")
            GreenData.Text = Format(ColorValue.G, "")
            BlueData.Text = Format(ColorValue.B, "")
            RedDataHex.Text = ColorValue.R.ToString("X2")
            GreenDataHex.Text = ColorValue.G.ToString("X2")
            BlueDataHex.Text = ColorValue.B.ToString("X2")
        End If

    End Sub


    Private Sub MakeColorPalette()

        Dim GraPicture1 As System.Drawing.Graphics
        GraPicture1 = ColorPalette.CreateGraphics()

        Dim I, J As Integer
        Dim ColorValue, TempColorValue As ColorData

        I = 0
        Do
            ColorValue = SetColor(I / 512)
            Dim X As Integer
            ' The cell at X = 255 shows the full hue and divides the dark half from the light
            ' half.
            X = 255
            Dim Y As Integer
            Y = 514 - I
            Using CellBrush As New System.Drawing.SolidBrush( _
                    System.Drawing.ColorTranslator.FromOle( _
                    RGB(ColorValue.R, ColorValue.G, ColorValue.B)))
                GraPicture1.FillRectangle(CellBrush, X, Y, 4, 4)
            End Using
            ' The left half uses J = 253, 249 … 5, giving 63 cells. X is decremented before each
            ' fill, so the cells run from X = 251 down to 3. Each channel is scaled by J/255, so
            ' red at J = 5 gives R = 5.
            J = 253
            Do
                TempColorValue.R = CInt(ColorValue.R / 255 * J)
                TempColorValue.G = CInt(ColorValue.G / 255 * J)
                TempColorValue.B = CInt(ColorValue.B / 255 * J)
                X = X - 4
                Using CellBrush As New System.Drawing.SolidBrush( _
                        System.Drawing.ColorTranslator.FromOle( _
                        RGB(TempColorValue.R, TempColorValue.G, TempColorValue.B)))
                    GraPicture1.FillRectangle(CellBrush, X, Y, 4, 4)
                End Using
                J = J - 4
            Loop Until J < 4
            ' The right half uses J = 257 … 505 at X = 259 … 507 and blends each channel towards
            ' white by (J − 255)/255. The last cell is near white but not exact: red there gives G
            ' = CInt(250) = 250.
            X = 255
            J = 257
            Do
                TempColorValue.R = CInt(((255 - ColorValue.R) / 255) * (J - 255) + ColorValue.R)
                TempColorValue.G = CInt(((255 - ColorValue.G) / 255) * (J - 255) + ColorValue.G)
                TempColorValue.B = CInt(((255 - ColorValue.B) / 255) * (J - 255) + ColorValue.B)
                X = X + 4
                Using CellBrush As New System.Drawing.SolidBrush( _
                        System.Drawing.ColorTranslator.FromOle( _
                        RGB(TempColorValue.R, TempColorValue.G, TempColorValue.B)))
                    GraPicture1.FillRectangle(CellBrush, X, Y, 4, 4)
                End Using
                J = J + 4
            Loop Until J > 508
            I = I + 4
        Loop Until I > 512
        GraPicture1.Dispose()

    End Sub


    ''' <summary>
    ''' The position, clamped to 0..1 and scaled to 0..255, falls into one of five 51-wide bands.
    ''' These run red→yellow→green→cyan→blue→magenta, so the sweep ends at magenta rather than
    ''' returning to red. For example, 0.3 becomes 76.5, which lands in the second band and gives
    ''' (127, 255, 0).
    ''' </summary>
    Private Function SetColor(ByVal value As Double) As ColorData

        If value > 1 Then value = 1
        If value < 0 Then value = 0
        value = value * 255

        Dim ColV As ColorData

        ' Int truncates before CInt. So 25.5 gives G = Int(127.5) = 127 instead of a rounded 128.
        If value <= 51 Then
            ColV.R = 255
            ColV.G = CInt(Int(value / 51 * 255))
            ColV.B = 0
        ElseIf value > 51 And value <= 102 Then
            ColV.R = CInt(Int((102 - value) / 51 * 255))
            ColV.G = 255
            ColV.B = 0
        ElseIf value > 102 And value <= 153 Then
            ColV.R = 0
            ColV.G = 255
            ColV.B = CInt(Int((value - 102) / 51 * 255))
        ElseIf value > 153 And value <= 204 Then
            ColV.R = 0
            ColV.G = CInt(Int((204 - value) / 51 * 255))
            ColV.B = 255
        Else
            ColV.R = CInt(Int((value - 204) / 51 * 255))
            ColV.G = 0
            ColV.B = 255
        End If

        ' These checks keep each channel within 0..255 whatever value the band formulas return.
        If ColV.R < 0 Then ColV.R = 0
        If ColV.G < 0 Then ColV.G = 0
        If ColV.B < 0 Then ColV.B = 0
        If ColV.R > 255 Then ColV.R = 255
        If ColV.G > 255 Then ColV.G = 255
        If ColV.B > 255 Then ColV.B = 255
        Return ColV

    End Function


    ''' <summary>
    ''' WriteColor fills the readout boxes for the four colour models, then makes the colour current
    ''' in Picked and in the swatch.
    ''' </summary>
    Private Sub WriteColor(ByVal col As ColorData)

        TextRed.Text = Format(col.R, "")
        TextGreen.Text = Format(col.G, "")
        TextBlue.Text = Format(col.B, "")
        TextRedHex.Text = col.R.ToString("X2")
        TextGreenHex.Text = col.G.ToString("X2")
        TextBlueHex.Text = col.B.ToString("X2")

        ' Each conversion's result replaces col, and the next conversion reads R, G and B from it.
        ' Those channels must therefore come back through every conversion unchanged.
        col = RGBtoCMYK(col.R, col.G, col.B)
        TextCyan.Text = Format(col.C, "")
        TextMagenta.Text = Format(col.M, "")
        TextYellow.Text = Format(col.Y, "")
        TextBlack.Text = Format(col.K, "")

        col = RGBtoHSV(col.R, col.G, col.B)
        TextHue.Text = Format(col.H, "")
        TextSaturation.Text = Format(col.S, "")
        TextValue.Text = Format(col.V, "")

        col = RGBtoYCrCb(col.R, col.G, col.B)
        TextBrightness.Text = Format(col.Yc, "")
        TextColor_r.Text = Format(col.Cr, "")
        TextColor_b.Text = Format(col.Cb, "")

        ' Picked takes the result of RGBtoYCrCb, and its R, G and B set the swatch. The saturation
        ' strip is redrawn here; the click handler then calls WriteSatPicture again once the bars
        ' are updated.
        Picked = col
        PickedColor.BackColor = _
            System.Drawing.ColorTranslator.FromOle( _
            RGB(Picked.R, Picked.G, Picked.B))
        WriteSatPicture()

    End Sub


End Class
