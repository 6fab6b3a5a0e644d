''' <summary>
''' Reads the screen's horizontal DPI, hides the form from view and the taskbar, starts the engine
''' with that DPI, and closes the form when the engine raises its closing event.
''' </summary>
Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private WithEvents fsxEngine As RenveNex.FSXE_Engine

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim g As Graphics = Me.CreateGraphics()
        ' DpiX is copied into a local before the Graphics object is disposed, so the value stays
        ' usable afterwards.
        Dim DPIX As Single = g.DpiX
        g.Dispose()
        If g IsNot Nothing Then
            g = Nothing
        End If
        Me.WindowState = FormWindowState.Minimized
        Me.Hide()
        Me.ShowInTaskbar = False
        fsxEngine = New RenveNex.FSXE_Engine(DPIX)
        Me.WindowState = FormWindowState.Minimized
        Me.Hide()
        Me.ShowInTaskbar = False

    End Sub

    Private Sub fsxEngine_FSXE_Closing() Handles fsxEngine.FSXE_Closing
        Me.Close()
    End Sub
End Class
