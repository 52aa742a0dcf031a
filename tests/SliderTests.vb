''' <summary>
''' Dragging the RGB and HSV sliders.
''' </summary>
Public Class SliderTests

    <Fact>
    Public Sub RedSliderBringsHsvAndCmykIntoStep()
        WithForm(Sub(form)
                     ' Taking red from white to 0 leaves cyan. That colour shows as hue 180, with
                     ' saturation and value at 100, and as CMYK 100, 0, 0, 0.
                     Scroll(form.RedBar, 0)
                     Assert.Equal({180, 100, 100}, {form.HueBar.Value, form.SatBar.Value, form.ValueBar.Value})
                     Assert.Equal({"180", "100", "100"}, {form.HueData.Text, form.SatData.Text, form.ValueData.Text})
                     Assert.Equal({"100", "0", "0", "0"},
                                  {form.TextCyan.Text, form.TextMagenta.Text, form.TextYellow.Text, form.TextBlack.Text})
                 End Sub)
    End Sub

    <Fact>
    Public Sub HsvSlidersRebuildRgb()
        WithForm(Sub(form)
                     ' The form starts with saturation 0, so setting the hue alone leaves a grey.
                     ' Only the later saturation of 100 brings the colour out as 255, 128, 0.
                     Scroll(form.HueBar, 30)
                     Scroll(form.SatBar, 100)
                     Assert.Equal({255, 128, 0}, RgbBars(form))
                     Assert.Equal({"255", "128", "0"}, RgbBoxes(form))
                     Assert.Equal("FF8000", form.RedDataHex.Text & form.GreenDataHex.Text & form.BlueDataHex.Text)
                     ' The saturation strip ends on the hue's own colour; Int drops the last fraction of G.
                     Assert.Equal({255, 127, 0}, ScreenPixel(form.SatPicture, form.SatPicture.Width - 1, 5))
                 End Sub)
    End Sub

End Class
