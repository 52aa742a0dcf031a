''' <summary>
''' The start job: the main form as My.Application's OnCreateMainForm takes it from My.Forms.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainFormOpensTitledAndOnWhite()
        WithForm(Sub(form)
                     ' The form opens on white, so the HSV boxes read hue 0, saturation 0 and
                     ' value 100.
                     Assert.Equal("ColorPalette V1.0.0", form.Text)
                     Assert.Equal({"255", "255", "255", "FF", "FF", "FF", "0", "0", "100"},
                                  {form.RedData.Text, form.GreenData.Text, form.BlueData.Text,
                                   form.RedDataHex.Text, form.GreenDataHex.Text, form.BlueDataHex.Text,
                                   form.HueData.Text, form.SatData.Text, form.ValueData.Text})
                 End Sub)
    End Sub

    <Fact>
    Public Sub StripRepaintArmsTheRedrawTimer()
        WithForm(Sub(form)
                     ' The timer is switched off first, so the assertion proves that the strip's
                     ' paint handler switched it back on.
                     form.Timer1.Enabled = False
                     Using g As Graphics = form.RedPicture.CreateGraphics()
                         Raise(form.RedPicture, "OnPaint", New PaintEventArgs(g, form.RedPicture.ClientRectangle))
                     End Using
                     Assert.True(form.Timer1.Enabled)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ExitButtonEndsTheApplication()
        WithForm(Sub(form)
                     ' PerformClick runs the button's own handler, and afterwards the form must no
                     ' longer be among the open forms.
                     form.ExitButton.PerformClick()
                     Assert.DoesNotContain(form, Application.OpenForms.Cast(Of Form)())
                 End Sub)
    End Sub

End Class
