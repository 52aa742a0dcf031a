''' <summary>
''' Typing into the decimal and hex boxes, each as the form's active control.
''' </summary>
Public Class TypedBoxTests

    <Fact>
    Public Sub HueBoxCutsBack360To36()
        WithForm(Sub(form)
                     ' Type sets the text one character at a time, so the handler sees "3", "36"
                     ' and then "360". The last one is over range and is dropped, which leaves 36
                     ' in both the box and the bar.
                     Type(form, form.HueData, "360")
                     Assert.Equal("36", form.HueData.Text)
                     Assert.Equal(36, form.HueBar.Value)
                 End Sub)
    End Sub

    <Fact>
    Public Sub RedAndGreenBoxesDropARejectedCharacter()
        WithForm(Sub(form)
                     ' The letter is rejected and the box keeps "3". The hex box pads the value to
                     ' two digits, as "03".
                     Type(form, form.RedData, "3a")
                     Assert.Equal("3", form.RedData.Text)
                     Assert.Equal(3, form.RedBar.Value)
                     Assert.Equal("03", form.RedDataHex.Text)

                     ' 300 is past 255, so the last digit is dropped and 30 stays.
                     Type(form, form.GreenData, "300")
                     Assert.Equal("30", form.GreenData.Text)
                     Assert.Equal(30, form.GreenBar.Value)
                 End Sub)
    End Sub

    <Fact>
    Public Sub TypedHueTakesSaturationAndValueFromTheirBars()
        WithForm(Sub(form)
                     Scroll(form.RedBar, 0)
                     ' Saturation and value stay at 100 from their bars. Hue 200 lies in the
                     ' 180–240 sixth, where G is 255 × (240 − 200)/60 = 170.
                     Type(form, form.HueData, "200")
                     Assert.Equal({"0", "170", "255"}, RgbBoxes(form))
                     Assert.Equal({0, 170, 255}, RgbBars(form))
                 End Sub)
    End Sub

    <Fact>
    Public Sub TypedSaturationAndValueTakeTheOthersFromTheirBars()
        WithForm(Sub(form)
                     Scroll(form.RedBar, 0)
                     ' With hue 180 and value 100, a saturation of 50 gives R = 255 × 0.5 = 127.5,
                     ' which becomes 128.
                     Type(form, form.SatData, "50")
                     Assert.Equal({"128", "255", "255"}, RgbBoxes(form))

                     Scroll(form.GreenBar, 0)
                     ' Green at 0 leaves 128, 0, 255, with saturation 50 on its bar. A value of 50
                     ' then halves the channels to 64, 0 and 128.
                     Type(form, form.ValueData, "50")
                     Assert.Equal({"64", "0", "128"}, RgbBoxes(form))
                 End Sub)
    End Sub

    <Fact>
    Public Sub GreenHexBoxTakesHexAndDropsTheRest()
        WithForm(Sub(form)
                     ' Lower-case hex is shown in upper case and carried into the green bar and
                     ' box as 127.
                     Type(form, form.GreenDataHex, "7f")
                     Assert.Equal("7F", form.GreenDataHex.Text)
                     Assert.Equal(127, form.GreenBar.Value)
                     Assert.Equal("127", form.GreenData.Text)

                     ' The non-hex "g" is dropped, and only "1" is left.
                     Type(form, form.GreenDataHex, "1g")
                     Assert.Equal("1", form.GreenDataHex.Text)
                 End Sub)
    End Sub

End Class
