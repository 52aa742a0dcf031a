''' <summary>
''' Typing into the decimal and hex boxes, each as the form's active control.
''' </summary>
Public Class TypedBoxTests

    <Fact>
    Public Sub HueBoxCutsBack360To36()
        WithForm(Sub(form)
                     For Each text As String In {"3", "36", "360"}
                         Type(form, form.HueData, text)
                     Next
                     Assert.Equal("36", form.HueData.Text)
                     Assert.Equal(36, form.HueBar.Value)
                 End Sub)
    End Sub

    <Fact>
    Public Sub RedAndGreenBoxesDropARejectedCharacter()
        WithForm(Sub(form)
                     Type(form, form.RedData, "3")
                     Type(form, form.RedData, "3a")
                     Assert.Equal("3", form.RedData.Text)
                     Assert.Equal(3, form.RedBar.Value)
                     Assert.Equal("03", form.RedDataHex.Text)

                     For Each text As String In {"3", "30", "300"}
                         Type(form, form.GreenData, text)
                     Next
                     Assert.Equal("30", form.GreenData.Text)
                     Assert.Equal(30, form.GreenBar.Value)
                 End Sub)
    End Sub

End Class
