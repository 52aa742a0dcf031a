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

End Class
