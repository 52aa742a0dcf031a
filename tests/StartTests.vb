''' <summary>
''' The start job: the main form as My.Application's OnCreateMainForm takes it from My.Forms.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainFormOpensTitledAndOnWhite()
        Dim form As ColorPalette.FormMain = ColorPalette.My.MyProject.Forms.FormMain
        Try
            form.Show()
            Assert.Equal("ColorPalette V1.0.0", form.Text)
            Assert.Equal({"255", "255", "255", "FF", "FF", "FF", "0", "0", "100"},
                         {form.RedData.Text, form.GreenData.Text, form.BlueData.Text,
                          form.RedDataHex.Text, form.GreenDataHex.Text, form.BlueDataHex.Text,
                          form.HueData.Text, form.SatData.Text, form.ValueData.Text})
        Finally
            form.Dispose()
        End Try
    End Sub

End Class
