' Recolors a sky texture pixel by pixel. Rows 2 to 30 of each column get color, brightness,
' contrast and saturation adjustments, in that order, all taken from entry 10 of the shared sky
' texture settings. Every other pixel keeps its source RGB. Each output pixel is written fully
' opaque, so source alpha is dropped.
Imports System.Drawing

Public Class sky_Colorize
    ''' <summary>
    ''' Returns a new bitmap of the same size and only reads the source through GetPixel. C, B and d
    ''' carry the red, green and blue channels as Long.
    ''' </summary>
    Public Shared Function processSkyTexture(ByVal sourceBitmap As Bitmap) As Bitmap
        Dim newBitmap As Bitmap
        newBitmap = New Bitmap(sourceBitmap.Width, sourceBitmap.Height)
        Dim newColor As Color = Nothing
        Dim oldColor As Color = Nothing
        Dim oldvar As Single, newvar As Single
        Dim tmpR As Single, tmpG As Single, tmpB As Single
        Dim B As Long, C As Long, d As Long
        Dim MI As Single, tempColor As Color_Manipulation.HSL
        For i As Long = 0 To newBitmap.Width - 1
            ' Get the pixels of the current line
            For g As Long = 0 To newBitmap.Height - 1
                oldColor = sourceBitmap.GetPixel(i, g)
                C = oldColor.R
                B = oldColor.G
                d = oldColor.B
                'Cloud Layer
                If ((g > 1) And (g < 31)) Then
                    'step1: color
                    tmpR = 100 + 1 / 5 * imaging_structs.mySkyTextureSetSettings.red(10)
                    ' Each channel is scaled by 100 plus a fifth of its setting, taken as a
                    ' percent. A red setting of 50 gives tmpR 110, so red 200 becomes 220.
                    ' Assigning the Double result to a Long rounds it.
                    C = C / 100 * tmpR
                    tmpG = 100 + 1 / 5 * imaging_structs.mySkyTextureSetSettings.green(10)
                    B = B / 100 * tmpG
                    tmpB = 100 + 1 / 5 * imaging_structs.mySkyTextureSetSettings.blue(10)
                    d = d / 100 * tmpB
                    'step2: Brightness
                    tmpB = 100 + 3 / 10 * imaging_structs.mySkyTextureSetSettings.brightness(10)
                    ' tmpB is reused here for brightness, which is 100 plus three tenths of the
                    ' setting and is applied to all three channels alike.
                    C = C / 100 * tmpB
                    B = B / 100 * tmpB
                    d = d / 100 * tmpB
                    'step3: Contrast
                    oldvar = C - 127
                    ' Contrast stretches each channel's distance from 127. A contrast setting of
                    ' 50 gives a factor of 1.15, so 200 becomes 127 + 73 × 1.15 ≈ 211.
                    oldvar = oldvar * (100 + 3 / 10 * imaging_structs.mySkyTextureSetSettings.contrast(10)) / 100
                    C = oldvar + 127
                    oldvar = B - 127
                    oldvar = oldvar * (100 + 3 / 10 * imaging_structs.mySkyTextureSetSettings.contrast(10)) / 100
                    B = oldvar + 127
                    oldvar = d - 127
                    oldvar = oldvar * (100 + 3 / 10 * imaging_structs.mySkyTextureSetSettings.contrast(10)) / 100
                    d = oldvar + 127
                    ' The channels are clamped to 0–255 before Color.FromArgb, which throws on
                    ' values outside that range.
                    If C < 0 Then
                        C = 0
                    ElseIf C > 255 Then
                        C = 255
                    End If
                    If B < 0 Then
                        B = 0
                    ElseIf B > 255 Then
                        B = 255
                    End If
                    If d < 0 Then
                        d = 0
                    ElseIf d > 255 Then
                        d = 255
                    End If
                    oldColor = Color.FromArgb(&HFF, C, B, d)
                    'step4: saturation
                    tempColor = Color_Manipulation.RGB_to_HSL(oldColor)
                    MI = 100 + imaging_structs.mySkyTextureSetSettings.saturation(10)
                    ' Saturation is scaled by (100 + setting) percent and capped at 1.
                    newvar = tempColor.S / 100 * MI
                    If newvar > 1 Then
                        newvar = 1
                    End If
                    tempColor.S = newvar
                    oldColor = Color_Manipulation.HSL_to_RGB(tempColor)
                End If
                ' Reading back from oldColor lets pixels outside the cloud rows pass through
                ' unchanged, apart from their alpha.
                C = oldColor.R
                B = oldColor.G
                d = oldColor.B
                If C < 0 Then
                    C = 0
                ElseIf C > 255 Then
                    C = 255
                End If
                If B < 0 Then
                    B = 0
                ElseIf B > 255 Then
                    B = 255
                End If
                If d < 0 Then
                    d = 0
                ElseIf d > 255 Then
                    d = 255
                End If
                newColor = Color.FromArgb(&HFF, C, B, d)
                newBitmap.SetPixel(i, g, newColor)
            Next
        Next
        Return newBitmap
    End Function
End Class
