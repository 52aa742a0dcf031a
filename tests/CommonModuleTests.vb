''' <summary>
''' The colour conversions and string helpers beneath the window's jobs.
''' </summary>
Public Class CommonModuleTests

    ''' <summary>
    ''' Cmyk, Hsv and Rgb pack a ColorData's fields into arrays, so that each Assert.Equal checks a
    ''' whole colour at once and a failure shows every channel.
    ''' </summary>
    Private Shared Function Cmyk(ByVal c As ColorPalette.CommonModule.ColorData) As Integer()
        Return {c.C, c.M, c.Y, c.K}
    End Function

    Private Shared Function Hsv(ByVal c As ColorPalette.CommonModule.ColorData) As Integer()
        Return {c.H, c.S, c.V}
    End Function

    Private Shared Function Rgb(ByVal c As ColorPalette.CommonModule.ColorData) As Integer()
        Return {c.R, c.G, c.B}
    End Function

    <Fact>
    Public Sub RgbToCmykTruncatesAndKeepsBlackFromDividingByZero()
        ' Pure orange has K 0, and M is (1 - 128/255) × 100 = 49.8. The expected 49 shows that the
        ' value is truncated, not rounded.
        Assert.Equal({0, 49, 100, 0}, Cmyk(ColorPalette.RGBtoCMYK(255, 128, 0)))
        ' Black gives K 100, so the 1 - K divisor for C, M and Y is zero. The test expects those
        ' three to come back as 0 rather than fail.
        Assert.Equal({0, 0, 0, 100}, Cmyk(ColorPalette.RGBtoCMYK(0, 0, 0)))
    End Sub

    <Fact>
    Public Sub RgbToHsvHandlesGreyBlackAndTheWrappingRedCase()
        Assert.Equal({30, 100, 100}, Hsv(ColorPalette.RGBtoHSV(255, 128, 0)))
        Assert.Equal({0, 0, 50}, Hsv(ColorPalette.RGBtoHSV(128, 128, 128)))
        ' With max equal to min, hue and saturation have no meaning, and both are expected as 0.
        Assert.Equal({0, 0, 0}, Hsv(ColorPalette.RGBtoHSV(0, 0, 0)))
        ' Red is the maximum and green sits below blue, so the raw angle is negative, near -30. It
        ' must wrap round to 330.
        Assert.Equal({330, 100, 100}, Hsv(ColorPalette.RGBtoHSV(255, 0, 128)))
    End Sub

    <Fact>
    Public Sub HsvToRgbCoversEachSixthOfTheWheelAndGrey()
        ' In the first sixth, G is 255 × 30/60 = 127.5, which comes back as 128.
        Assert.Equal({255, 128, 0}, Rgb(ColorPalette.HSVtoRGB(30, 100, 100)))
        Assert.Equal({128, 255, 0}, Rgb(ColorPalette.HSVtoRGB(90, 100, 100)))
        Assert.Equal({0, 255, 128}, Rgb(ColorPalette.HSVtoRGB(150, 100, 100)))
        Assert.Equal({0, 128, 255}, Rgb(ColorPalette.HSVtoRGB(210, 100, 100)))
        Assert.Equal({128, 0, 255}, Rgb(ColorPalette.HSVtoRGB(270, 100, 100)))
        Assert.Equal({255, 0, 128}, Rgb(ColorPalette.HSVtoRGB(330, 100, 100)))
        ' With zero saturation the hue of 200 is ignored, and each channel is 50% of 255 = 127.5,
        ' giving 128.
        Assert.Equal({128, 128, 128}, Rgb(ColorPalette.HSVtoRGB(200, 0, 50)))
        ' A hue of 360 must give the same colour as hue 0, pure red, and not run past the last
        ' sixth.
        Assert.Equal({255, 0, 0}, Rgb(ColorPalette.HSVtoRGB(360, 100, 100)))
    End Sub

    <Fact>
    Public Sub RgbToYCrCbKeepsLightGreysApartAndClampsPureRed()
        Dim white As ColorPalette.CommonModule.ColorData = ColorPalette.RGBtoYCrCb(255, 255, 255)
        Assert.Equal({255, 128, 128}, {white.Yc, white.Cr, white.Cb})
        ' A light grey keeps its own luma of 240, so it stays distinct from white's 255.
        Assert.Equal(240, ColorPalette.RGBtoYCrCb(240, 240, 240).Yc)
        Dim red As ColorPalette.CommonModule.ColorData = ColorPalette.RGBtoYCrCb(255, 0, 0)
        ' Luma is 0.299 × 255 = 76.2, so 76. Cr is 128 + 255/2 = 255.5, which is over the top of
        ' the range and is clamped to 255.
        Assert.Equal({76, 255, 85}, {red.Yc, red.Cr, red.Cb})
    End Sub

    <Fact>
    Public Sub FirstAheadAndFollowSplitAtTheFirstSeparator()
        ' Only the first comma splits the text, and the following part keeps the later commas.
        Assert.Equal({"12", "34,5"}, {ColorPalette.GetFirstAhead("12,34,5", ","c), ColorPalette.GetFirstFollow("12,34,5", ","c)})
        ' With no separator, the whole text is the part ahead and the following part is empty.
        Assert.Equal({"1234", ""}, {ColorPalette.GetFirstAhead("1234", ","c), ColorPalette.GetFirstFollow("1234", ","c)})
        ' Empty input gives two empty parts and does not throw.
        Assert.Equal({"", ""}, {ColorPalette.GetFirstAhead("", ","c), ColorPalette.GetFirstFollow("", ","c)})
    End Sub

End Class
