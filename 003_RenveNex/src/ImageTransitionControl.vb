Imports System.Drawing.Imaging

Namespace Hifisim
    ''' <summary>
    ''' Shows an image. Go() moves from the image shown to ImageA: at once for None, otherwise in a
    ''' short timer-driven sequence drawn for TransitionType.
    ''' </summary>
    Public Class ImageTransitionControl
        Inherits Control

        Public Enum TransitionTypes
            None
            Fade
            Iris
            Slide
            Spin
            BarnDoor
        End Enum

        ''' <summary>
        ''' The next image, shown by Go().
        ''' </summary>
        Public Property ImageA As Image
        Public Property TransitionType As TransitionTypes

        Private mImage As Image
        Private oldImage As Image
        ''' <summary>
        ''' progress runs from 0 to 1; at 1 no transition is running, so a new control paints only
        ''' mImage, which is Nothing until Go runs.
        ''' </summary>
        Private progress As Single = 1
        ''' <summary>
        ''' Ticks every 40 ms with steps of 0.1 give about ten frames, so a transition lasts about
        ''' 0.4 s.
        ''' </summary>
        Private WithEvents stepTimer As New Timer With {.Interval = 40}

        Public Sub New()
            ' Double buffering with all painting done in OnPaint keeps the frames drawn on each
            ' tick from flickering.
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        End Sub

        ''' <summary>
        ''' The image fully shown: the old one while a transition runs, ImageA once it has ended.
        ''' </summary>
        Public ReadOnly Property Image As Image
            Get
                Return If(progress >= 1, mImage, oldImage)
            End Get
        End Property

        Public Sub Go()
            ' oldImage takes the Image property, so a Go during a running transition starts from
            ' the image that was still fully shown, not from a half-drawn frame.
            oldImage = Image
            mImage = ImageA
            If TransitionType = TransitionTypes.None Then
                stepTimer.Stop()
                progress = 1
            Else
                ' Resetting progress to 0 restarts the sequence, even when the timer is already
                ' running.
                progress = 0
                stepTimer.Start()
            End If
            Invalidate()
        End Sub

        Private Sub stepTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles stepTimer.Tick
            ' Repeated float steps of 0.1 may not add up to exactly 1, so Min clamps the value and
            ' the >= test stops the timer.
            progress = Math.Min(1.0F, progress + 0.1F)
            If progress >= 1 Then stepTimer.Stop()
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim r As Rectangle = ClientRectangle
            g.Clear(BackColor)
            If progress >= 1 Then
                If mImage IsNot Nothing Then g.DrawImage(mImage, r)
                Return
            End If
            If oldImage IsNot Nothing Then g.DrawImage(oldImage, r)
            ' Without a new image only the old one is drawn during the transition, and the result
            ' shows once progress reaches 1.
            If mImage Is Nothing Then Return
            Select Case TransitionType
                Case TransitionTypes.Fade
                    ' Matrix33 scales alpha, so the new image's opacity equals progress; at 0.5 it
                    ' is drawn half transparent over the old one.
                    Dim matrix As New ColorMatrix With {.Matrix33 = progress}
                    Using attributes As New ImageAttributes
                        attributes.SetColorMatrix(matrix)
                        g.DrawImage(mImage, r, 0, 0, mImage.Width, mImage.Height, GraphicsUnit.Pixel, attributes)
                    End Using
                Case TransitionTypes.Iris
                    ' The radius grows to half the diagonal, so at the end the circle covers the
                    ' corners; a 300 x 400 control has a diagonal of 500 and a final radius of
                    ' 250.
                    Dim radius As Single = progress * CSng(Math.Sqrt(r.Width ^ 2 + r.Height ^ 2)) / 2
                    Using path As New Drawing2D.GraphicsPath
                        path.AddEllipse(r.Width / 2.0F - radius, r.Height / 2.0F - radius, 2 * radius, 2 * radius)
                        g.SetClip(path)
                        g.DrawImage(mImage, r)
                        g.ResetClip()
                    End Using
                Case TransitionTypes.Slide
                    ' The new image enters from the right with its left edge at (1 - progress) *
                    ' Width; at 0.3 on a 200 px control it starts at x = 140.
                    g.DrawImage(mImage, New Rectangle(CInt((1 - progress) * r.Width), 0, r.Width, r.Height))
                Case TransitionTypes.Spin
                    g.TranslateTransform(r.Width / 2.0F, r.Height / 2.0F)
                    ' The image turns from 360 degrees down to 0 while it scales up from almost
                    ' nothing; the 0.01 floor keeps the scale above zero at the first frame.
                    g.RotateTransform((1 - progress) * 360)
                    g.ScaleTransform(Math.Max(progress, 0.01F), Math.Max(progress, 0.01F))
                    ' After the translation the origin is the control's centre, so this rectangle
                    ' centres the image on it.
                    g.DrawImage(mImage, New Rectangle(-r.Width \ 2, -r.Height \ 2, r.Width, r.Height))
                    g.ResetTransform()
                Case TransitionTypes.BarnDoor
                    ' The old image parts in two halves that slide out to the sides.
                    g.DrawImage(mImage, r)
                    If oldImage Is Nothing Then Return
                    Dim half As Integer = r.Width \ 2
                    ' Each half moves out by progress times half the width; at 0.5 on a 200 px
                    ' control the shift is 50 px.
                    Dim shift As Integer = CInt(progress * half)
                    g.DrawImage(oldImage, New Rectangle(-shift, 0, half, r.Height), New Rectangle(0, 0, oldImage.Width \ 2, oldImage.Height), GraphicsUnit.Pixel)
                    ' The right half takes Width - half for its size, so an odd width loses no
                    ' column on either the control or the image.
                    g.DrawImage(oldImage, New Rectangle(half + shift, 0, r.Width - half, r.Height), New Rectangle(oldImage.Width \ 2, 0, oldImage.Width - oldImage.Width \ 2, oldImage.Height), GraphicsUnit.Pixel)
            End Select
        End Sub
    End Class
End Namespace
