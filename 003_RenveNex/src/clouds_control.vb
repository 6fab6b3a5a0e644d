' Declares the designer-side half of a user control that shows cloud-layer choices on two tabbed
' panels: a Cirrus panel with Few, Sct, Bkn and Ovc layers, and a Stratus panel with Stratus,
' Wispy and Cumulus layers. Each of the seven layers gets previous, next and menu buttons, a label
' and a picture box. Matching sets of private fields hold, for each layer, a directory list, a
' selected index, a model selection, and the current image and subsample paths. Dispose releases
' the designer's component container before handing off to the base control.
Imports HiFiSimControls.HiFiButton
Imports System
Imports System.Windows.forms


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class clouds_control
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base UserControl still disposes its window handle and
        ' children even when disposing the component container throws.
        Try
            ' Components are released only on an explicit Dispose call, not during finalization,
            ' and the container stays Nothing when the designer placed no components that need
            ' one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The disposing flag is passed through unchanged so the base class can make the same
            ' managed-versus-finalizer choice.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind with Handles clauses, and assigning a new instance to
    ''' one of these fields moves those handlers onto the new control.
    ''' </summary>
    Friend WithEvents btn_StratusTab As HiFiSimControls.HiFiButton
    Friend WithEvents btn_CirrusTab As HiFiSimControls.HiFiButton
    ''' <summary>
    ''' Each layer's previous, next and menu buttons, label and picture box below are declared
    ''' beside their panel's name prefix, Cirrus or Stratus.
    ''' </summary>
    Friend WithEvents pnl_Cirrus As System.Windows.Forms.Panel
    Friend WithEvents btn_CirrusBkn_previous As HiFiSimControls.HiFiButton
    Friend WithEvents lbl_CirrusFew As System.Windows.Forms.Label
    Friend WithEvents btn_CirrusBkn_next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_CirrusBkn As System.Windows.Forms.PictureBox
    Friend WithEvents btn_CirrusSct_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_CirrusSct_next As HiFiSimControls.HiFiButton
    Friend WithEvents lbl_CirrusOvc As System.Windows.Forms.Label
    Friend WithEvents pic_CirrusSct As System.Windows.Forms.PictureBox
    Friend WithEvents btn_CirrusFew_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_CirrusFew_next As HiFiSimControls.HiFiButton
    Friend WithEvents lbl_CirrusBkn As System.Windows.Forms.Label
    Friend WithEvents pic_CirrusFew As System.Windows.Forms.PictureBox
    Friend WithEvents pic_CirrusOvc As System.Windows.Forms.PictureBox
    Friend WithEvents btn_CirrusOvc_next As HiFiSimControls.HiFiButton
    Friend WithEvents lbl_CirrusSct As System.Windows.Forms.Label
    Friend WithEvents btn_CirrusOvc_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents pnl_Stratus As System.Windows.Forms.Panel
    Friend WithEvents lbl_Stratus As System.Windows.Forms.Label
    Friend WithEvents btn_Wispy_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_Wispy_Next As HiFiSimControls.HiFiButton
    Friend WithEvents lbl_Cumulus As System.Windows.Forms.Label
    Friend WithEvents pic_Wispy As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Stratus_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_Stratus_Next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_Stratus As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Cumulus As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Cumulus_Next As HiFiSimControls.HiFiButton
    Friend WithEvents lbl_Wispy As System.Windows.Forms.Label
    Friend WithEvents btn_Cumulus_Previous As HiFiSimControls.HiFiButton
    ''' <summary>
    ''' Every one of the seven layers has its own menu button in addition to its previous and next
    ''' buttons.
    ''' </summary>
    Friend WithEvents btn_CirrusFew_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_CirrusOvc_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_CirrusBkn_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_CirrusSct_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_Stratus_Menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_Wispy_Menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_Cumulus_Menu As HiFiSimControls.HiFiButton

    ' Dir files
    Dim mCirrusFewDirs As String()
    ''' <summary>
    ''' Each layer keeps a separate directory array, so the seven lists can have different lengths.
    ''' </summary>
    Dim mCirrusSctDirs As String()
    Dim mCirrusBknDirs As String()
    Dim mCirrusOvcDirs As String()
    Dim mStratusDirs As String()
    Dim mWispyDirs As String()
    Dim mCumulusDirs As String()

    ' Temp variables for Dir selection
    Dim mCirrusFewDirSelectedIndex As Integer
    ''' <summary>
    ''' These Integer indices start at 0 until assigned, so any use before the matching array is
    ''' filled must check the array's bounds.
    ''' </summary>
    Dim mCirrusSctDirSelectedIndex As Integer
    Dim mCirrusBknDirSelectedIndex As Integer
    Dim mCirrusOvcDirSelectedIndex As Integer
    Dim mStratusDirSelectedIndex As Integer
    Dim mWispyDirSelectedIndex As Integer
    Dim mCumulusDirSelectedIndex As Integer

    ' Model layer selections
    Dim modCirrusFew As Integer
    ''' <summary>
    ''' The model-layer selections are also Integers that default to 0.
    ''' </summary>
    Dim modCirrusSct As Integer
    Dim modCirrusBkn As Integer
    Dim modCirrusOvc As Integer
    Dim modStratus As Integer
    Dim modWispy As Integer
    Dim modCumulus As Integer

    ' Selected images
    Dim currCirrusFew As String
    ''' <summary>
    ''' These current image paths start as Nothing until a selection is stored in them.
    ''' </summary>
    Dim currCirrusSct As String
    Dim currCirrusBkn As String
    Dim currCirrusOvc As String
    Dim currStratus As String
    Dim currWispy As String
    Dim currCumulus As String

    ' Selected images SubSample gifs
    Dim currCirrusFewSS As String
    ''' <summary>
    ''' Each layer's subsample path is stored separately from its main image path, so the two must
    ''' be updated together to stay matched.
    ''' </summary>
    Dim currCirrusSctSS As String
    Dim currCirrusBknSS As String
    Dim currCirrusOvcSS As String
    Dim currStratusSS As String
    Dim currWispySS As String
    Dim currCumulusSS As String

    ' Flag to indicate that we are in process of loading

    Dim mMenuCategory As String
End Class
