Module CommonModule
    ''' <summary>
    ''' Holds one color in several models at once; each conversion below fills only the fields for
    ''' its own input and output models and leaves the rest at zero.
    ''' </summary>
    Public Structure ColorData
        Dim R As Integer
        Dim G As Integer
        Dim B As Integer
        Dim C As Integer
        Dim M As Integer
        Dim Y As Integer
        Dim K As Integer
        Dim H As Integer
        Dim S As Integer
        Dim V As Integer
        Dim Yc As Integer
        Dim Cr As Integer
        Dim Cb As Integer
    End Structure
    Public Picked As ColorData
    Public PrevPicked As ColorData
    Public Hue As Integer
    Public Saturation As Integer
    Public Brightness As Integer
    Public NoOfSaved As Integer
    Public SavedIndex As Integer
    ''' <summary>
    ''' The upper bound is 11, so Saved has twelve slots, indexed 0 to 11.
    ''' </summary>
    Public Saved(11) As ColorData
    Public White As ColorData
    Public ColorMode As String
    Public Initialized As Boolean

    ''' <summary>
    ''' Returns the text before the first occurrence of cd, or the whole string when cd is absent;
    ''' for example, "12,34" with ',' gives "12".
    ''' </summary>
    Function GetFirstAhead(ByVal str As String, ByVal cd As Char) As String
        Dim idx As Integer
        If str <> "" Then
            idx = InStr(str, cd)
            If idx > 0 Then
                GetFirstAhead = Left(str, idx - 1)
            Else
                GetFirstAhead = str
            End If
        Else
            GetFirstAhead = ""
        End If
    End Function

    ''' <summary>
    ''' Returns the text after the first occurrence of cd, or empty text when cd is absent; for
    ''' "12,34" with ',', idx is 3 and Right takes the last 5 - 3 = 2 characters, giving "34".
    ''' </summary>
    Function GetFirstFollow(ByVal str As String, ByVal cd As Char) As String
        Dim idx As Integer

        If str <> "" Then
            idx = InStr(str, cd)
            If idx > 0 Then
                GetFirstFollow = Right(str, Len(str) - idx)
            Else
                GetFirstFollow = ""
            End If
        Else
            GetFirstFollow = ""
        End If
    End Function

    Function RGBtoCMYK(ByVal R As Integer, ByVal G As Integer, ByVal B As Integer) As ColorData

        'pobrano składowe RGB koloru
        Dim RD, GD, BD As Double
        'Conversion is:
        '   K = 1 - max(R, G, B) 
        '   C = (1-R-K) / (1-K) 
        '   M = (1-G-K) / (1-K) 
        '   Y = (1-B-K) / (1-K) 

        Dim C, M, Y, K As Double

        RD = R / 255
        GD = G / 255
        BD = B / 255

        ' The minimum of the three inverted channels is 1 minus the brightest channel; pure red
        ' (255,0,0) gives K = min(0,1,1) = 0.
        K = GetMin(1.0 - RD, 1.0 - GD, 1.0 - BD)
        ' K reaches 1 only for black (0,0,0), where the divisor would be zero, so C, M and Y are
        ' set to 0 instead.
        If (1.0 - K) <> 0 Then
            C = (1.0 - RD - K) / (1.0 - K)
            M = (1.0 - GD - K) / (1.0 - K)
            Y = (1.0 - BD - K) / (1.0 - K)
        Else
            C = 0.0
            M = 0.0
            Y = 0.0
        End If
        RGBtoCMYK.R = R
        RGBtoCMYK.G = G
        RGBtoCMYK.B = B
        ' Results are stored as whole percentages, and Int drops the fraction; red gives C 0, M
        ' 100, Y 100, K 0.
        RGBtoCMYK.C = Int(C * 100)
        RGBtoCMYK.M = Int(M * 100)
        RGBtoCMYK.Y = Int(Y * 100)
        RGBtoCMYK.K = Int(K * 100)

    End Function

    Function CMYKtoRGB(ByVal C As Integer, ByVal M As Integer, ByVal Y As Integer, ByVal K As Integer) As ColorData

        'pobrano składowe RGB koloru
        Dim RD, GD, BD As Double
        'Conversion is:
        '   R = 255 * (1.0 - min(1, C * (1 - K) + K)) 
        '   G = 255 * (1.0 - min(1, M * (1 - K) + K)) 
        '   B = 255 * (1.0 - min(1, Y * (1 - K) + K)) 

        Dim Cc, Mc, Yc, Kc As Double

        ' Inputs are percentages, so 0 to 100 maps to 0.0 to 1.0.
        Cc = C / 100
        Mc = M / 100
        Yc = Y / 100
        Kc = K / 100

        ' Min caps the ink total at 1 so a channel cannot go negative; C 0, M 100, Y 100, K 0
        ' gives R 255, G 0, B 0.
        RD = 1.0 - System.Math.Min(1, Cc * (1.0 - Kc) + Kc)
        GD = 1.0 - System.Math.Min(1, Mc * (1.0 - Kc) + Kc)
        BD = 1.0 - System.Math.Min(1, Yc * (1.0 - Kc) + Kc)

        CMYKtoRGB.R = Int(RD * 255)
        CMYKtoRGB.G = Int(GD * 255)
        CMYKtoRGB.B = Int(BD * 255)
        CMYKtoRGB.C = C
        CMYKtoRGB.M = M
        CMYKtoRGB.Y = Y
        CMYKtoRGB.K = K

    End Function

    Function RGBtoHSV(ByVal R As Integer, ByVal G As Integer, ByVal B As Integer) As ColorData
        Dim MaxC As String
        Dim MaxV As Integer
        Dim MinV As Integer

        RGBtoHSV.R = R
        RGBtoHSV.G = G
        RGBtoHSV.B = B

        'find maximum value of components
        If R > G Then
            If R > B Then
                MaxC = "R"
                MaxV = R
                MinV = Math.Min(G, B)
            Else
                MaxC = "B"
                MaxV = B
                MinV = Math.Min(R, G)
            End If
        Else
            If G > B Then
                MaxC = "G"
                MaxV = G
                MinV = Math.Min(R, B)
            Else
                MaxC = "B"
                MaxV = B
                MinV = Math.Min(R, G)
            End If
        End If

        ' Equal maximum and minimum means a gray with no defined hue, so H is set to 0.
        If MaxV > MinV Then
            Select Case MaxC
                Case "R"
                    ' The division is floating point and the result is rounded into the Integer
                    ' field; (255,128,0) gives 60 * 128 / 255 = 30.1, stored as 30.
                    RGBtoHSV.H = 60 * (G - B) / (MaxV - MinV) + 0
                Case "G"
                    RGBtoHSV.H = 60 * (B - R) / (MaxV - MinV) + 120
                Case "B"
                    RGBtoHSV.H = 60 * (R - G) / (MaxV - MinV) + 240
            End Select
        Else
            RGBtoHSV.H = 0
        End If

        ' A negative hue only comes from the red sector; (255,0,128) gives -30.1, rounded to -30,
        ' then 330.
        If RGBtoHSV.H < 0 Then
            RGBtoHSV.H = RGBtoHSV.H + 360
        End If
        If MaxV > 0 Then
            ' Saturation is the channel spread as a percentage of the maximum; the MaxV > 0 check
            ' avoids dividing by zero for black.
            RGBtoHSV.S = (MaxV - MinV) / MaxV * 100
        Else
            'brak saturacji
            RGBtoHSV.S = 0
        End If

        'Val position
        RGBtoHSV.V = MaxV / 255 * 100
    End Function

    Function RGBtoYCrCb(ByVal R As Integer, ByVal G As Integer, ByVal B As Integer) As ColorData
        RGBtoYCrCb.R = R
        RGBtoYCrCb.G = G
        RGBtoYCrCb.B = B

        Select Case 1
            Case 1
                ' The Cr and Cb weights each sum to zero, so any gray lands on the 128 midpoint;
                ' white gives Yc 255, Cr 128, Cb 128.
                RGBtoYCrCb.Yc = 0.298912 * R + 0.586611 * G + 0.114477 * B
                RGBtoYCrCb.Cr = +0.5 * R - 0.418358 * G - 0.081642 * B + 128
                RGBtoYCrCb.Cb = -0.168777 * R - 0.331223 * G + 0.5 * B + 128
            Case 2
                RGBtoYCrCb.Yc = 0.257 * R + 0.504 * G + 0.098 * B + 16
                RGBtoYCrCb.Cr = 0.439 * R - 0.368 * G - 0.071 * B + 128
                RGBtoYCrCb.Cb = -0.148 * R - 0.291 * G + 0.439 * B + 128
            Case 3
                RGBtoYCrCb.Yc = (0.2126 * R + 0.7152 * G + 0.0722 * B) * (235 - 16) / 255 + 16
                RGBtoYCrCb.Cr = (0.5 * R - 0.4542 * G - 0.0458 * B) * (240 - 16) / 255 + 128
                RGBtoYCrCb.Cb = (-0.1146 * R - 0.3854 * G + 0.5 * B) * (240 - 16) / 255 + 128
            Case 4
                RGBtoYCrCb.Yc = 0.298912 * R + 0.586611 * G + 0.114477 * B * B
                'Stark-Woods formula
                RGBtoYCrCb.Cr = 0.5 * R - 0.418358 * G - 0.081642 * B
                RGBtoYCrCb.Cb = -0.168777 * R - 0.331223 * G + 0.5 * B
        End Select

        ' These full-range weights sum to 1, so Yc runs 0..255 with no offset and white gives 255.
        If RGBtoYCrCb.Yc < 0 Then
            RGBtoYCrCb.Yc = 0
        End If
        If RGBtoYCrCb.Yc > 255 Then
            RGBtoYCrCb.Yc = 255
        End If

        ' Saturated colors can exceed the byte range; pure red gives Cr = 127.5 + 128 = 255.5,
        ' rounded to 256 in the Integer field and then clamped here to 255.
        If RGBtoYCrCb.Cr < 0 Then
            RGBtoYCrCb.Cr = 0
        End If
        If RGBtoYCrCb.Cr > 255 Then
            RGBtoYCrCb.Cr = 255
        End If

        If RGBtoYCrCb.Cb < 0 Then
            RGBtoYCrCb.Cb = 0
        End If
        If RGBtoYCrCb.Cb > 255 Then
            RGBtoYCrCb.Cb = 255
        End If
    End Function

    ''' <summary>
    ''' Inputs are hue in degrees and saturation and value as percentages; the outputs are R, G and
    ''' B from 0 to 255, and only the HSV and RGB fields are set.
    ''' </summary>
    Function HSVtoRGB(ByVal Hue As Integer, ByVal Sati As Integer, ByVal Val As Integer) As ColorData
        Dim hi As Integer
        Dim f As Double
        Dim p As Double
        Dim q As Double
        Dim t As Double

        Dim H As Double
        Dim S As Double
        Dim V As Double

        Dim R As Double
        Dim G As Double
        Dim B As Double

        HSVtoRGB.H = Hue
        HSVtoRGB.S = Sati
        HSVtoRGB.V = Val

        H = Hue

        S = Sati

        V = Val

        S /= 100
        V /= 100

        ' Hue 360 is the same place on the wheel as 0; left as 360 it would give sector 6 below.
        If Hue = 360 Then
            H = 0
        End If
        If S > 0 Then

            'hue (0 < h < 360) but color wheel has just 360 positions 
            hi = Int(Math.Floor(H / 60)) Mod 60

            'fractional part of h 
            f = H / 60 - hi

            ' p is the lowest channel, and q and t fall and rise across the sector; for V = 1 and
            ' S = 1 at f 0.5, p is 0 and q and t are both 0.5.
            p = V * (1 - S)
            q = V * (1 - f * S)
            t = V * (1 - (1 - f) * S)

            Select Case hi
                Case 0
                    R = V
                    G = t
                    B = p
                Case 1
                    R = q
                    G = V
                    B = p
                Case 2
                    R = p
                    G = V
                    B = t
                Case 3
                    R = p
                    G = q
                    B = V
                Case 4
                    R = t
                    G = p
                    B = V
                Case 5
                    R = V
                    G = p
                    B = q
                ' Any sector outside 0 to 5 reuses the sector 5 mapping.
                Case Else
                    R = V
                    G = p
                    B = q
            End Select
        Else
            'saturation 0 - color is gray, maybe even white (if VALUE is 100) 
            R = V
            G = V
            B = V
        End If

        ' Scaling back to 0 to 255 rounds into the Integer fields; H 30, S 100, V 100 gives G =
        ' 127.5, stored as 128, so the result is (255,128,0).
        HSVtoRGB.R = R * 255
        HSVtoRGB.G = G * 255
        HSVtoRGB.B = B * 255

    End Function

    ''' <summary>
    ''' Returns the smallest of three values by first deciding whether arg1 or arg2 is the smaller,
    ''' then comparing that one with arg3; RGBtoCMYK uses it to derive K.
    ''' </summary>
    Public Function GetMin(ByVal arg1 As Double, ByVal arg2 As Double, ByVal arg3 As Double) As Double
        Dim v As Double

        v = Math.Min(arg1, arg2)
        ' The comparison treats v as equal to arg1 when they match to three decimal places; for
        ' arguments 0, 1 and 1, v is 0, which matches arg1, so the result is Min(0, 1) = 0.
        If Math.Round(Math.Abs(v - arg1), 3) = 0 Then
            GetMin = Math.Min(arg1, arg3)
        Else
            GetMin = Math.Min(arg2, arg3)
        End If
    End Function
End Module
