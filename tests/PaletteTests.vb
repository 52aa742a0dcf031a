''' <summary>
''' Clicking and dragging on the colour palette.
''' </summary>
Public Class PaletteTests

    <Fact>
    Public Sub ClickPicksTheColourUnderThePointerAndClampsOutsideTheCells()
        WithForm(Sub(form)
                     ' Each readout takes the colour under the point (383, 514): the labels, the
                     ' decimal and hex boxes, and the RGB bars. The HSV bars are rebuilt from that
                     ' colour.
                     Raise(form.ColorPalette, "OnMouseClick", LeftButtonAt(383, 514, 1))
                     Assert.Equal({"255", "128", "128"}, {form.TextRed.Text, form.TextGreen.Text, form.TextBlue.Text})
                     Assert.Equal({"255", "128", "128"}, RgbBoxes(form))
                     Assert.Equal({"FF", "80", "80"}, {form.RedDataHex.Text, form.GreenDataHex.Text, form.BlueDataHex.Text})
                     Assert.Equal({255, 128, 128}, RgbBars(form))
                     Assert.Equal({0, 50, 100}, {form.HueBar.Value, form.SatBar.Value, form.ValueBar.Value})

                     ' A point past the cells does not fail. It is clamped, and here it picks
                     ' white.
                     Raise(form.ColorPalette, "OnMouseClick", LeftButtonAt(560, 600, 1))
                     Assert.Equal({"255", "255", "255"}, RgbBoxes(form))
                     Assert.Equal({255, 255, 255}, RgbBars(form))

                     ' A click after typing a hue, with the focus still in the hue box.
                     Type(form, form.HueData, "200")
                     ' The focus is still in the hue box, yet the HSV bars follow the clicked
                     ' colour and not the typed 200.
                     Raise(form.ColorPalette, "OnMouseClick", LeftButtonAt(383, 514, 1))
                     Assert.Equal({"255", "128", "128"}, RgbBoxes(form))
                     Assert.Equal({0, 50, 100}, {form.HueBar.Value, form.SatBar.Value, form.ValueBar.Value})
                 End Sub)
    End Sub

    <Fact>
    Public Sub DragUpdatesTheReadoutsButNotTheBars()
        WithForm(Sub(form)
                     ' A move with zero clicks is a drag. It sets the labels and boxes, but the
                     ' bars keep the starting white (255, 255, 255) and HSV (0, 0, 100).
                     Raise(form.ColorPalette, "OnMouseMove", LeftButtonAt(383, 514, 0))
                     Assert.Equal({"255", "128", "128"}, {form.TextRed.Text, form.TextGreen.Text, form.TextBlue.Text})
                     Assert.Equal({"255", "128", "128"}, RgbBoxes(form))
                     Assert.Equal({255, 255, 255}, RgbBars(form))
                     Assert.Equal({0, 0, 100}, {form.HueBar.Value, form.SatBar.Value, form.ValueBar.Value})
                 End Sub)
    End Sub

End Class
