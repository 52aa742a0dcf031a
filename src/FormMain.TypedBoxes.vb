' Keeps the color picker's typed boxes in step. Each TextChanged handler parses its own box, cuts
' back input it cannot accept, then writes the new value to the matching bar, the other boxes and
' the shared Picked color. The handlers share the form's Picked, Hue, Saturation and Brightness
' fields and the Initialized flag. RGB edits convert forward with RGBtoHSV, HSV edits go back
' through HSVtoRGB, and WriteColor is given the RGB result. Writing to other boxes raises their
' TextChanged too, so each handler checks ActiveControl and only the box being typed into does the
' work. CheckData and CheckHexData give the decimal range test and hex parse as plain functions.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    'Handlers is getting a little complicated here - I have to make it odd because so many things are linked, changing one
    'box changes nearly all the others, but the last thing I change does not change anything.

#Region "RGB from HEX, DEC HSV"

    ''' <summary>
    ''' The box is parsed as hex from left to right, each digit multiplying the running value by 16
    ''' before it is added, so "7f" gives 7*16+15 = 127. At the first character that is not 0-9 or
    ''' a-f, the box is cut back to the digits accepted so far and nothing else is updated.
    ''' </summary>
    Private Sub GreenDataHex_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GreenDataHex.TextChanged

        If Not Initialized Then Exit Sub
        If ActiveControl.Name <> "GreenDataHex" Then Exit Sub 'This limits our processing to THIS TEXTBOX ONLY

        Dim workstr As String
        Dim work As Integer
        Dim value As Integer
        Dim i As Integer
        Dim workstring As String
        Dim entry_len As Integer
        Dim abandon As String

        workstr = GreenDataHex.Text
        entry_len = workstr.Length
        If entry_len = 0 Then Exit Sub

        GreenDataHex.Text = workstr.ToUpper

        value = 0
        i = 0
        abandon = ""
        ' The digits are read from a lower-case copy so the a-f test below also covers A-F as
        ' typed.
        workstr = workstr.ToLower
        Do
            workstring = workstr.Substring(i, 1)
            work = Asc(workstring)
            ' 48 to 57 are the character codes of '0' to '9', and 97 to 102 are those of 'a' to
            ' 'f'.
            If work >= 48 And work <= 57 Then
                value = value * 16 + work - 48
                ' abandon collects the accepted characters so a bad entry can be cut back to them.
                abandon = abandon + workstring
                i = i + 1
                If i >= entry_len Then Exit Do
                GoTo next_char
            End If
            If work >= 97 And work <= 102 Then
                value = value * 16 + work - 97 + 10
                abandon = abandon + workstring
                i = i + 1
                If i >= entry_len Then Exit Do
                GoTo next_char
            End If

            ' For example "1G" leaves "1" in the box, and the color keeps its last value.
            GreenDataHex.Text = abandon.ToUpper
            Exit Sub
next_char:
        Loop

        GreenData.Text = Format$(value)
        GreenBar.Value = value

        Picked.G = value

        ' WriteColor gets the new RGB before Picked is replaced by the converted result.
        WriteColor(Picked)
        ' Picked is replaced with the converted result, and its h, s and v then drive the HSV
        ' controls.
        Picked = RGBtoHSV(Picked.R, Picked.G, Picked.B)
        HueBar.Value = Picked.H
        SatBar.Value = Picked.S
        ValueBar.Value = Picked.V



        HueData.Text = Format$(Picked.H)
        SatData.Text = Format$(Picked.S)
        ValueData.Text = Format$(Picked.V)

        ' Rewriting Text moves the caret to the start, so it is put back after the last character
        ' typed.
        If entry_len > 0 Then
            GreenDataHex.SelectionStart = entry_len
        End If

    End Sub

    ''' <summary>
    ''' A decimal entry that is not a number, or is outside 0 to 255, loses its last character, so
    ''' "256" becomes "25". A valid value is also written as two hex digits (15 gives "0F"), then to
    ''' the bar, Picked.B and the HSV controls.
    ''' </summary>
    Private Sub BlueData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BlueData.TextChanged

        If Not Initialized Then Exit Sub
        If ActiveControl.Name <> "BlueData" Then Exit Sub 'This limits our processing to THIS TEXTBOX ONLY

        Dim workstr As String
        Dim work As Integer
        Dim entry_len As Integer

        workstr = BlueData.Text

        entry_len = workstr.Length
        If entry_len = 0 Then Exit Sub

        ' IsNumeric fails on text such as "1a", which is trimmed to "1".
        If Not IsNumeric(workstr) Then
            entry_len = entry_len - 1
            workstr = Strings.Left(workstr, entry_len)
            BlueData.Text = workstr
            ' Jumping to done skips every color update, so only the trimmed text and caret change.
            GoTo done
        End If

        work = CInt(workstr)
        If work >= 0 And work <= 255 Then
            BlueDataHex.Text = work.ToString("X2")
            BlueBar.Value = work

            Picked.B = work

            WriteColor(Picked)

            Picked = RGBtoHSV(Picked.R, Picked.G, Picked.B)
            HueBar.Value = Picked.H
            SatBar.Value = Picked.S
            ValueBar.Value = Picked.V

            HueData.Text = Format$(Picked.H)
            SatData.Text = Format$(Picked.S)
            ValueData.Text = Format$(Picked.V)

        Else
            entry_len = entry_len - 1
            workstr = Strings.Left(workstr, entry_len)
            BlueData.Text = workstr
        End If

' After a trim, entry_len is the shortened length, so the caret lands at the end of what is left.
done:
        If entry_len > 0 Then
            BlueData.SelectionStart = entry_len
        End If

    End Sub

    ''' <summary>
    ''' Blue's hex box works like the green one: it parses left to right in base 16 and stops at the
    ''' first non-hex character.
    ''' </summary>
    Private Sub BlueDataHex_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BlueDataHex.TextChanged

        If Not Initialized Then Exit Sub
        If ActiveControl.Name <> "BlueDataHex" Then Exit Sub 'This limits our processing to THIS TEXTBOX ONLY

        Dim workstr As String
        Dim work As Integer
        Dim value As Integer
        Dim i As Integer
        Dim workstring As String
        Dim entry_len As Integer
        Dim abandon As String

        workstr = BlueDataHex.Text
        entry_len = workstr.Length
        If entry_len = 0 Then Exit Sub

        BlueDataHex.Text = workstr.ToUpper

        value = 0
        i = 0
        abandon = ""
        workstr = workstr.ToLower
        Do
            workstring = workstr.Substring(i, 1)
            work = Asc(workstring)
            If work >= 48 And work <= 57 Then
                value = value * 16 + work - 48
                abandon = abandon + workstring
                i = i + 1
                If i >= entry_len Then Exit Do
                GoTo next_char
            End If
            If work >= 97 And work <= 102 Then
                value = value * 16 + work - 97 + 10
                abandon = abandon + workstring
                i = i + 1
                If i >= entry_len Then Exit Do
                GoTo next_char
            End If

            BlueDataHex.Text = abandon.ToUpper
            Exit Sub
next_char:
        Loop

        BlueData.Text = Format$(value)
        BlueBar.Value = value

        Picked.B = value

        WriteColor(Picked)
        ' The converted result replaces Picked, and its H, S and V then set the three HSV bars and
        ' boxes.
        Picked = RGBtoHSV(Picked.R, Picked.G, Picked.B)
        HueBar.Value = Picked.H
        SatBar.Value = Picked.S
        ValueBar.Value = Picked.V


        HueData.Text = Format$(Picked.H)
        SatData.Text = Format$(Picked.S)
        ValueData.Text = Format$(Picked.V)

        If entry_len > 0 Then
            BlueDataHex.SelectionStart = entry_len
        End If

    End Sub

    ''' <summary>
    ''' Hue is limited to 0..359, like its bar. A character that is not a digit, or one that takes
    ''' the value past 359, is removed from the end.
    ''' </summary>
    Private Sub HueData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HueData.TextChanged

        If Not Initialized Then Exit Sub
        If ActiveControl.Name <> "HueData" Then Exit Sub 'This limits our processing to THIS TEXTBOX ONLY

        Dim workstr As String
        Dim entry_len As Integer
        Dim value As Integer

        If HueData.Text = "" Then GoTo gotit 'Must allow it to be empty, or we cannot
        'delete the entry!

        workstr = HueData.Text
        ' A non-numeric entry has its last character removed, and the color update is skipped.
        If Not IsNumeric(workstr) Then
            workstr = HueData.Text
            entry_len = workstr.Length
            entry_len = entry_len - 1
            workstr = Strings.Left(workstr, entry_len)
            HueData.Text = workstr
            GoTo gotit
        End If

        ' Only values that pass IsNumeric reach CInt here.
        value = CInt(workstr)
        If Not (value >= 0 And value <= 359) Then
            workstr = HueData.Text
            entry_len = workstr.Length
            entry_len = entry_len - 1
            workstr = Strings.Left(workstr, entry_len)
            HueData.Text = workstr
            GoTo gotit
        End If

        ' HSVtoRGB reads the Hue, Saturation and Brightness fields, so the other two are taken
        ' from their bars, as the scroll handlers do.
        Hue = value
        Saturation = SatBar.Value
        Brightness = ValueBar.Value

        HueBar.Value = Hue

        ' Rewriting the box normalizes the entry, so "007" is shown as "7".
        HueData.Text = Format$(Hue)

        ' All six RGB boxes and bars are set from the result. Their own handlers return at once
        ' because HueData is the active control.
        Picked = HSVtoRGB(Hue, Saturation, Brightness)
        RedBar.Value = Picked.R
        RedData.Text = Format$(Picked.R)
        GreenBar.Value = Picked.G
        GreenData.Text = Format$(Picked.G)
        BlueBar.Value = Picked.B
        BlueData.Text = Format$(Picked.B)
        RedDataHex.Text = Picked.R.ToString("X2")
        GreenDataHex.Text = Picked.G.ToString("X2")
        BlueDataHex.Text = Picked.B.ToString("X2")
        WriteColor(Picked)

' This is reached after an update, after a trim or when the box is empty. In each case the caret
' goes to the end of whatever text is left.
gotit:
        workstr = HueData.Text
        entry_len = workstr.Length
        If entry_len > 0 Then
            HueData.SelectionStart = entry_len
        End If

    End Sub

    ''' <summary>
    ''' Works like the hue handler, but saturation is limited to 0 to 100. "101" becomes "10".
    ''' </summary>
    Private Sub SatData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SatData.TextChanged

        If Not Initialized Then Exit Sub
        If ActiveControl.Name <> "SatData" Then Exit Sub 'This limits our processing to THIS TEXTBOX ONLY

        Dim workstr As String
        Dim entry_len As Integer
        Dim value As Integer

        If SatData.Text = "" Then GoTo gotit 'Must allow it to be empty, or we cannot
        'delete the entry!

        workstr = SatData.Text
        If Not IsNumeric(workstr) Then
            workstr = SatData.Text
            entry_len = workstr.Length
            entry_len = entry_len - 1
            workstr = Strings.Left(workstr, entry_len)
            SatData.Text = workstr
            GoTo gotit
        End If

        value = CInt(workstr)
        If Not (value >= 0 And value <= 100) Then
            workstr = SatData.Text
            entry_len = workstr.Length
            entry_len = entry_len - 1
            workstr = Strings.Left(workstr, entry_len)
            SatData.Text = workstr
            GoTo gotit
        End If

        ' Hue and brightness are taken from their bars, so only saturation comes from the typed
        ' text.
        Hue = HueBar.Value
        Saturation = value
        Brightness = ValueBar.Value

        SatBar.Value = Saturation

        ' Rewriting normalizes leading zeros, as in the hue box.
        SatData.Text = Format$(Saturation)

        Picked = HSVtoRGB(Hue, Saturation, Brightness)
        RedBar.Value = Picked.R
        RedData.Text = Format$(Picked.R)
        GreenBar.Value = Picked.G
        GreenData.Text = Format$(Picked.G)
        BlueBar.Value = Picked.B
        BlueData.Text = Format$(Picked.B)
        RedDataHex.Text = Picked.R.ToString("X2")
        GreenDataHex.Text = Picked.G.ToString("X2")
        BlueDataHex.Text = Picked.B.ToString("X2")
        WriteColor(Picked)

gotit:
        workstr = SatData.Text
        entry_len = workstr.Length
        If entry_len > 0 Then
            SatData.SelectionStart = entry_len
        End If

    End Sub

    ''' <summary>
    ''' Works like the saturation handler, with the typed value going into Brightness, limited to 0
    ''' to 100.
    ''' </summary>
    Private Sub ValueData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ValueData.TextChanged

        If Not Initialized Then Exit Sub
        If ActiveControl.Name <> "ValueData" Then Exit Sub 'This limits our processing to THIS TEXTBOX ONLY

        Dim workstr As String
        Dim entry_len As Integer
        Dim value As Integer

        If ValueData.Text = "" Then GoTo gotit 'Must allow it to be empty, or we cannot
        'delete the entry!

        workstr = ValueData.Text
        If Not IsNumeric(workstr) Then
            workstr = ValueData.Text
            entry_len = workstr.Length
            entry_len = entry_len - 1
            workstr = Strings.Left(workstr, entry_len)
            ValueData.Text = workstr
            GoTo gotit
        End If

        value = CInt(workstr)
        If Not (value >= 0 And value <= 100) Then
            workstr = ValueData.Text
            entry_len = workstr.Length
            entry_len = entry_len - 1
            workstr = Strings.Left(workstr, entry_len)
            ValueData.Text = workstr
            GoTo gotit
        End If

        ' Hue and saturation are taken from their bars, because HSVtoRGB is given all three
        ' fields.
        Hue = HueBar.Value
        Saturation = SatBar.Value
        Brightness = value

        ValueBar.Value = Brightness

        ' Rewriting normalizes leading zeros, as in the hue box.
        ValueData.Text = Format$(Brightness)

        Picked = HSVtoRGB(Hue, Saturation, Brightness)
        RedBar.Value = Picked.R
        RedData.Text = Format$(Picked.R)
        GreenBar.Value = Picked.G
        GreenData.Text = Format$(Picked.G)
        BlueBar.Value = Picked.B
        BlueData.Text = Format$(Picked.B)
        RedDataHex.Text = Picked.R.ToString("X2")
        GreenDataHex.Text = Picked.G.ToString("X2")
        BlueDataHex.Text = Picked.B.ToString("X2")
        WriteColor(Picked)

gotit:
        workstr = ValueData.Text
        entry_len = workstr.Length
        If entry_len > 0 Then
            ValueData.SelectionStart = entry_len
        End If
    End Sub


    ''' <summary>
    ''' Returns True only for numeric text from 0 to 255. "" and "abc" give False, "255" gives True
    ''' and "256" gives False.
    ''' </summary>
    Private Function CheckData(ByVal val As String) As Boolean

        Dim work As Integer

        If val = "" Then Return False 'empty string (after delete)
        If Not IsNumeric(val) Then Return False ' not number
        work = CInt(val)

        ' The range 0 to 255 is the span of one RGB channel, the same limit the BlueData handler
        ' applies.
        If work >= 0 And work < 256 Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Returns the parsed value, or -1 at the first character that is not a hex digit. "ff" gives
    ''' 255 and "fg" gives -1.
    ''' </summary>
    Private Function CheckHexData(ByVal val As String) As Integer

        ' This will check an HEX value entered. If the data is not valid, a -1 is passed
        ' back to so indicate

        Dim workstring As String
        Dim entry_len As Integer

        ' There is no box to cut back here, so no accepted-prefix string is kept. A bad character
        ' simply gives -1.
        Dim value As Integer, i As Integer, work As Integer, workstr As String

        value = 0
        i = 0
        workstr = val.ToLower
        entry_len = workstr.Length
        Do
            workstring = workstr.Substring(i, 1)
            work = Asc(workstring)
            If work >= 48 And work <= 57 Then
                value = value * 16 + work - 48
                i = i + 1
                If i >= entry_len Then Exit Do
                GoTo next_char
            End If
            ' a to f are worth 10 to 15, so 'c' (code 99) adds 99-97+10 = 12.
            If work >= 97 And work <= 102 Then
                value = value * 16 + work - 97 + 10
                i = i + 1
                If i >= entry_len Then Exit Do
                GoTo next_char
            End If
            Return -1
next_char:
        Loop
        ' Reached only when every character is a hex digit, because the loop exits after the last
        ' one.
        Return value

    End Function

#End Region


End Class
