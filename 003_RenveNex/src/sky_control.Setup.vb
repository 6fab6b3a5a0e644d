Partial Public Class sky_control
    Inherits System.Windows.Forms.UserControl

    Private mMenu As New ContextMenuStrip
    ''' <summary>
    ''' Stays True for the whole constructor and is cleared only as its last step, so it is True
    ''' exactly while the control is being built.
    ''' </summary>
    Private bLoading As Boolean = True

#Region " Initialisation "

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True) ' reduce flicker
        ' DoubleBuffer only takes effect when UserPaint and AllPaintingInWmPaint are also True, so
        ' removing either of those brings the flicker back.
        Me.SetStyle(ControlStyles.DoubleBuffer, True) 'reduce flicker
        Me.SetStyle(ControlStyles.UserPaint, True)
        ' The styles set above are applied here, not as each SetStyle runs.
        Me.UpdateStyles()


        GetTexturesCount()
        ' The tab buttons and panels get the same value so that the highlighted tab matches the
        ' visible panel.
        EnableTabButtons(0)
        EnablePanels(0)

        ' This must stay after every setup call so that the whole of construction falls inside the
        ' loading window.
        bLoading = False

    End Sub
#End Region

End Class
