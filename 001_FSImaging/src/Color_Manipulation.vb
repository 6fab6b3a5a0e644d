''' <summary>
''' Conversions between RGB colours and hue, saturation and lightness.
''' </summary>
Public Class Color_Manipulation
    ''' <summary>
    ''' H in degrees 0..360, S and L 0..1.
    ''' </summary>
    Public Structure HSL
        Dim H As Single
        Dim S As Single
        Dim L As Single
    End Structure

    Public Shared Function RGB_to_HSL(ByVal inColor As Color) As HSL
        ' Each channel is scaled to 0..1 so the formulas below work on fractions; a channel of 255
        ' becomes 1.0.
        Dim r As Double = inColor.R / 255, g As Double = inColor.G / 255, b As Double = inColor.B / 255
        Dim max As Double = Math.Max(r, Math.Max(g, b))
        Dim min As Double = Math.Min(r, Math.Min(g, b))
        Dim result As New HSL
        result.L = (max + min) / 2
        ' A grey input has max = min, so it returns with H and S left at 0, which also avoids
        ' dividing by a zero delta below.
        If max = min Then Return result
        Dim delta As Double = max - min
        ' For pure red, max is 1, min is 0 and L is 0.5, so the second branch runs and gives S = 1
        ' / 1 = 1.
        result.S = If(result.L > 0.5, delta / (2 - max - min), delta / (max + min))
        Dim hue As Double
        If max = r Then
            ' Adding 6 when g < b keeps hue non-negative: r = 1, g = 0, b = 0.5 gives -0.5 + 6 =
            ' 5.5, which is 330 degrees.
            hue = (g - b) / delta + If(g < b, 6, 0)
        ElseIf max = g Then
            hue = (b - r) / delta + 2
        Else
            hue = (r - g) / delta + 4
        End If
        ' hue counts sixths of the circle (0 up to 6), so multiplying by 60 gives degrees.
        result.H = hue * 60
        Return result
    End Function

    Public Shared Function HSL_to_RGB(ByVal inHSL As HSL) As Color
        Dim l As Double = inHSL.L, s As Double = inHSL.S
        If s = 0 Then
            Dim grey As Integer = CInt(l * 255)
            Return Color.FromArgb(grey, grey, grey)
        End If
        ' q and p are the highest and lowest channel levels; with L 0.5 and S 1, q is 1 and p is
        ' 0.
        Dim q As Double = If(l < 0.5, l * (1 + s), l + s - l * s)
        Dim p As Double = 2 * l - q
        Dim h As Double = inHSL.H / 360
        ' The three channels sample the hue a third of the circle apart, red ahead and blue
        ' behind.
        Return Color.FromArgb(Hue_to_Channel(p, q, h + 1 / 3), Hue_to_Channel(p, q, h), Hue_to_Channel(p, q, h - 1 / 3))
    End Function

    Private Shared Function Hue_to_Channel(ByVal p As Double, ByVal q As Double, ByVal t As Double) As Integer
        ' h lies in 0..1 and the offsets are at most a third, so a single wrap brings t back into
        ' 0..1.
        If t < 0 Then t += 1
        If t > 1 Then t -= 1
        Dim value As Double
        If t < 1 / 6 Then
            value = p + (q - p) * 6 * t
        ElseIf t < 1 / 2 Then
            value = q
        ElseIf t < 2 / 3 Then
            value = p + (q - p) * (2 / 3 - t) * 6
        Else
            value = p
        End If
        ' Rounding and clamping keep float error from producing a channel outside 0..255.
        Return Math.Max(0, Math.Min(255, CInt(Math.Round(value * 255))))
    End Function
End Class
