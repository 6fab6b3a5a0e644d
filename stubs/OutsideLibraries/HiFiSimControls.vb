' Stand-in for the outside controls library HiFiSimControls: the button and track bar that the
' screens and dialogs of 003_RenveNex use, with only the members their designers set.

Namespace HiFiSimControls

    Public Enum HiFiBorderStyle
        None = 0
    End Enum

    ''' <summary>
    ''' A button drawn from the image for its state (normal, over, down, disabled) when
    ''' ButtonStyleIsImage is set and that image is there, otherwise from the state's colours.
    ''' </summary>
    Public Class HiFiButton
        Inherits Button

        Public Enum EmbeddedStruct
            None = 0
        End Enum

        Public Enum IconSizes
            IconGraphicSize = 0
            i24x24 = 1
            Medium = 2
            esIconLarge = 3
            SmallIcons = 4
        End Enum

        Public Property ButtonColorDefault As Color = SystemColors.Control
        Public Property ButtonColorDisabled As Color = SystemColors.ControlLight
        Public Property ButtonColorHover As Color = SystemColors.ControlLight
        Public Property ButtonColorNormal As Color = SystemColors.Control
        Public Property ButtonDefaultImage As EmbeddedStruct
        Public Property ButtonImageDisabled As Bitmap
        Public Property ButtonImageDown As Bitmap
        Public Property ButtonImageNormal As Bitmap
        Public Property ButtonImageOver As Bitmap
        Public Property ButtonShadowOffset As Integer
        Public Property ButtonStyleIsImage As Boolean
        Public Property IconAlign As ContentAlignment
        Public Property IconImage As Icon
        Public Property IconPaddingX As Integer
        Public Property IconPaddingY As Integer
        Public Property IconSize As IconSizes
        Public Property ImagePaddingX As Integer
        Public Property ImagePaddingY As Integer
        Public Property SizeToLabel As Boolean
        Public Property TextColorDefault As Color = SystemColors.ControlText
        Public Property TextColorDisabled As Color = SystemColors.GrayText
        Public Property TextColorHover As Color = SystemColors.ControlText
        Public Property TextColorNormal As Color = SystemColors.ControlText
        Public Property TextPaddingX As Integer
        Public Property TextPaddingY As Integer
        Public Property TextShadowOffset As Integer

        Private mouseOver As Boolean
        Private mouseDown As Boolean

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            mouseOver = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            mouseOver = False
            mouseDown = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            mouseDown = True
            Invalidate()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            mouseDown = False
            Invalidate()
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
            Invalidate()
            MyBase.OnEnabledChanged(e)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim image As Bitmap = ButtonImageNormal
            Dim back As Color = ButtonColorNormal
            Dim fore As Color = TextColorNormal
            If Not Enabled Then
                image = ButtonImageDisabled : back = ButtonColorDisabled : fore = TextColorDisabled
            ElseIf mouseDown Then
                image = ButtonImageDown : back = ButtonColorHover : fore = TextColorHover
            ElseIf mouseOver Then
                image = ButtonImageOver : back = ButtonColorHover : fore = TextColorHover
            End If
            If ButtonStyleIsImage AndAlso image IsNot Nothing Then
                e.Graphics.Clear(If(BackColor.A = 255, BackColor, SystemColors.Control))
                e.Graphics.DrawImage(image, ImagePaddingX, ImagePaddingY, Width - 2 * ImagePaddingX, Height - 2 * ImagePaddingY)
            Else
                Using brush As New SolidBrush(back)
                    e.Graphics.FillRectangle(brush, ClientRectangle)
                End Using
            End If
            If IconImage IsNot Nothing Then e.Graphics.DrawIcon(IconImage, IconPaddingX, IconPaddingY)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, fore, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    ''' <summary>
    ''' A track bar that takes a transparent back colour and raises ValueChanged(sender, value)
    ''' whenever Value changes, by mouse, keys or code.
    ''' </summary>
    Public Class HiFiTrackBar
        Inherits Control

        Public Event ValueChanged(ByVal sender As Object, ByVal value As Decimal)

        Public Property BorderColor As Color = SystemColors.ActiveBorder
        Public Shadows Property BorderStyle As HiFiBorderStyle
        Public Property IndentHeight As Integer = 6
        Public Property IndentWidth As Integer = 6
        Public Property TextTickStyle As TickStyle
        Public Property TickColor As Color = Color.Gray
        Public Property TickHeight As Integer = 2
        Public Property TrackerColor As Color = Color.SteelBlue
        Public Property TrackerSize As New Size(16, 16)
        Public Property TrackLineColor As Color = Color.DimGray
        Public Property TrackLineHeight As Integer = 3
        Public Property SmallChange As Integer = 1
        Public Property LargeChange As Integer = 5
        Public Property TickFrequency As Integer = 1
        Public Property Orientation As Orientation = Orientation.Horizontal
        Public Property TickStyle As TickStyle = TickStyle.BottomRight

        Private mMinimum As Integer = 0
        Private mMaximum As Integer = 10
        Private mValue As Integer = 0

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.Selectable, True)
        End Sub

        Public Property Minimum As Integer
            Get
                Return mMinimum
            End Get
            Set(ByVal newValue As Integer)
                mMinimum = newValue
                If mMaximum < mMinimum Then mMaximum = mMinimum
                Value = mValue
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return mMaximum
            End Get
            Set(ByVal newValue As Integer)
                mMaximum = newValue
                If mMinimum > mMaximum Then mMinimum = mMaximum
                Value = mValue
            End Set
        End Property

        Public Property Value As Integer
            Get
                Return mValue
            End Get
            Set(ByVal newValue As Integer)
                newValue = Math.Max(mMinimum, Math.Min(mMaximum, newValue))
                If newValue = mValue Then Return
                mValue = newValue
                Invalidate()
                RaiseEvent ValueChanged(Me, mValue)
            End Set
        End Property

        Private Function TrackLength() As Integer
            Return If(Orientation = Orientation.Horizontal, Width, Height) - 2 * IndentWidth - TrackerSize.Width
        End Function

        Private Function ValueToPosition(ByVal v As Integer) As Integer
            If mMaximum = mMinimum Then Return IndentWidth
            Return IndentWidth + CInt((v - mMinimum) * TrackLength() / (mMaximum - mMinimum))
        End Function

        Private Sub SetValueFromPoint(ByVal p As Point)
            Dim along As Integer = If(Orientation = Orientation.Horizontal, p.X, Height - p.Y) - IndentWidth - TrackerSize.Width \ 2
            If TrackLength() > 0 Then Value = mMinimum + CInt(along * (mMaximum - mMinimum) / TrackLength())
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            Focus()
            If e.Button = MouseButtons.Left Then SetValueFromPoint(e.Location)
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then SetValueFromPoint(e.Location)
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Select Case keyData
                Case Keys.Left, Keys.Right, Keys.Up, Keys.Down
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            Select Case e.KeyCode
                Case Keys.Left, Keys.Down : Value -= SmallChange
                Case Keys.Right, Keys.Up : Value += SmallChange
                Case Keys.PageDown : Value -= LargeChange
                Case Keys.PageUp : Value += LargeChange
                Case Keys.Home : Value = mMinimum
                Case Keys.End : Value = mMaximum
            End Select
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim horizontal As Boolean = Orientation = Orientation.Horizontal
            Dim middle As Integer = IndentHeight + TrackerSize.Height \ 2
            Dim first As Integer = ValueToPosition(mMinimum) + TrackerSize.Width \ 2
            Dim last As Integer = ValueToPosition(mMaximum) + TrackerSize.Width \ 2
            Using line As New SolidBrush(TrackLineColor), ticks As New Pen(TickColor), tracker As New SolidBrush(TrackerColor)
                If horizontal Then
                    g.FillRectangle(line, first, middle - TrackLineHeight \ 2, last - first, TrackLineHeight)
                Else
                    g.FillRectangle(line, middle - TrackLineHeight \ 2, Height - last, TrackLineHeight, last - first)
                End If
                If TickStyle <> TickStyle.None And TickFrequency > 0 Then
                    For v As Integer = mMinimum To mMaximum Step TickFrequency
                        Dim p As Integer = ValueToPosition(v) + TrackerSize.Width \ 2
                        Dim t As Integer = middle + TrackerSize.Height \ 2 + 2
                        If horizontal Then g.DrawLine(ticks, p, t, p, t + TickHeight) Else g.DrawLine(ticks, t, Height - p, t + TickHeight, Height - p)
                    Next
                End If
                Dim at As Integer = ValueToPosition(mValue)
                If horizontal Then
                    g.FillRectangle(tracker, at, IndentHeight, TrackerSize.Width, TrackerSize.Height)
                Else
                    g.FillRectangle(tracker, IndentHeight, Height - at - TrackerSize.Width, TrackerSize.Height, TrackerSize.Width)
                End If
            End Using
        End Sub
    End Class

End Namespace
