<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows the main form as the program does and raises a control's protected On... method, so
''' that the form's own Handles wiring runs as it does for a user's input.
''' </summary>
Friend Module FormHelpers

    Sub WithForm(ByVal test As Action(Of ColorPalette.FormMain))
        Dim form As ColorPalette.FormMain = ColorPalette.My.MyProject.Forms.FormMain
        Try
            form.Show()
            test(form)
        Finally
            form.Dispose()
        End Try
    End Sub

    Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or _
            Reflection.BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' Types text into a box as keys do: the box becomes the form's active control, then its text
    ''' grows one character at a time.
    ''' </summary>
    Sub Type(ByVal form As Form, ByVal box As TextBox, ByVal text As String)
        form.ActiveControl = box
        For length As Integer = 1 To text.Length
            box.Text = text.Substring(0, length)
        Next
    End Sub

    ''' <summary>
    ''' Moves a bar as a drag does: its value first, then its Scroll event.
    ''' </summary>
    Sub Scroll(ByVal bar As TrackBar, ByVal value As Integer)
        bar.Value = value
        Raise(bar, "OnScroll", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Reads one pixel of a control from the X display, once pending paints and the form's redraw
    ''' timer have run.
    ''' </summary>
    Function ScreenPixel(ByVal target As Control, ByVal x As Integer, ByVal y As Integer) As Integer()
        Dim until As Date = Now.AddMilliseconds(300)
        Do While Now < until
            Application.DoEvents()
        Loop
        Using shot As New Bitmap(1, 1)
            Using g As Graphics = Graphics.FromImage(shot)
                g.CopyFromScreen(target.PointToScreen(New Point(x, y)), Point.Empty, New Size(1, 1))
            End Using
            Dim pixel As Color = shot.GetPixel(0, 0)
            Return {pixel.R, pixel.G, pixel.B}
        End Using
    End Function

    Function LeftButtonAt(ByVal x As Integer, ByVal y As Integer, ByVal clicks As Integer) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, clicks, x, y, 0)
    End Function

    Function RgbBoxes(ByVal form As ColorPalette.FormMain) As String()
        Return {form.RedData.Text, form.GreenData.Text, form.BlueData.Text}
    End Function

    Function RgbBars(ByVal form As ColorPalette.FormMain) As Integer()
        Return {form.RedBar.Value, form.GreenBar.Value, form.BlueBar.Value}
    End Function

End Module
