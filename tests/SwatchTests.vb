''' <summary>
''' Saving the current colour into the twelve swatches.
''' </summary>
Public Class SwatchTests

    <Fact>
    Public Sub ClickOnASwatchSavesThePickedColour()
        WithForm(Sub(form)
                     ' A colour is picked first, so the swatch click has a known value to store.
                     Raise(form.ColorPalette, "OnMouseClick", LeftButtonAt(383, 514, 1))
                     Raise(form.PictureBox1, "OnClick", EventArgs.Empty)
                     Assert.Equal({"FF8080", "255", "128", "128"},
                                  {form.TextBox1.Text, form.TextBox1R.Text, form.TextBox1G.Text, form.TextBox1B.Text})
                     ' The check compares ARGB integers because Color equality also compares how
                     ' the colour was made, not only its channels.
                     Assert.Equal(Color.FromArgb(255, 128, 128).ToArgb(), form.PictureBox1.BackColor.ToArgb())
                 End Sub)
    End Sub

    <Fact>
    Public Sub SavingIntoALaterSwatchLeavesSwatchFiveAlone()
        WithForm(Sub(form)
                     ' Red at 0 makes cyan, and cyan is saved into swatch 5. Green at 0 then makes
                     ' blue, which goes into swatches 8, 9 and 10.
                     Scroll(form.RedBar, 0)
                     Raise(form.PictureBox5, "OnClick", EventArgs.Empty)
                     Scroll(form.GreenBar, 0)
                     For Each swatch As PictureBox In {form.PictureBox8, form.PictureBox9, form.PictureBox10}
                         Raise(swatch, "OnClick", EventArgs.Empty)
                     Next
                     ' Swatch 5 must keep its cyan after the later saves.
                     Assert.Equal({"00FFFF", "0", "255", "255"},
                                  {form.TextBox5.Text, form.TextBox5R.Text, form.TextBox5G.Text, form.TextBox5B.Text})
                     Assert.Equal({"0000FF", "0", "0", "255"},
                                  {form.TextBox8.Text, form.TextBox8R.Text, form.TextBox8G.Text, form.TextBox8B.Text})
                     ' Saved(7) holds the same blue that swatch 8 shows.
                     Assert.Equal({0, 0, 255}, {ColorPalette.Saved(7).R, ColorPalette.Saved(7).G, ColorPalette.Saved(7).B})
                 End Sub)
    End Sub

End Class
