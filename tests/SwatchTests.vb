''' <summary>
''' Saving the current colour into the twelve swatches.
''' </summary>
Public Class SwatchTests

    <Fact>
    Public Sub SavingIntoALaterSwatchLeavesSwatchFiveAlone()
        WithForm(Sub(form)
                     Scroll(form.RedBar, 0)
                     Raise(form.PictureBox5, "OnClick", EventArgs.Empty)
                     Scroll(form.GreenBar, 0)
                     For Each swatch As PictureBox In {form.PictureBox8, form.PictureBox9, form.PictureBox10}
                         Raise(swatch, "OnClick", EventArgs.Empty)
                     Next
                     Assert.Equal({"00FFFF", "0", "255", "255"},
                                  {form.TextBox5.Text, form.TextBox5R.Text, form.TextBox5G.Text, form.TextBox5B.Text})
                     Assert.Equal({"0000FF", "0", "0", "255"},
                                  {form.TextBox8.Text, form.TextBox8R.Text, form.TextBox8G.Text, form.TextBox8B.Text})
                     Assert.Equal({0, 0, 255}, {ColorPalette.Saved(7).R, ColorPalette.Saved(7).G, ColorPalette.Saved(7).B})
                 End Sub)
    End Sub

End Class
