Option Explicit On
Option Strict On

Partial Public Class clouds_control
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Field initializers run before the body of New, so this menu exists before
    ''' InitializeComponent is called.
    ''' </summary>
    Private mMenu As New System.Windows.Forms.ContextMenuStrip()
    ''' <summary>
    ''' Starts True and is cleared only as the last step of New, after the texture count and the
    ''' initial tab and panel are set.
    ''' </summary>
    Private bLoading As Boolean = True

    Public Sub New()

        ' Initializes any components
        InitializeComponent()

        ' Reduce flicker on paints
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        ' DoubleBuffer only takes effect when UserPaint and AllPaintingInWmPaint are also set, so
        ' these three styles go together.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)

        ' Flag for redraws
        Me.UpdateStyles()

        ' Initialize data
        GetTexturesCount()

        ' Both calls take the same index so the starting tab button and the visible panel agree.
        EnableTabButtons(0)
        EnablePanels(0)

        ' Done loading
        bLoading = False

    End Sub

End Class
