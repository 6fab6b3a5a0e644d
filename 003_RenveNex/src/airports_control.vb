' Declares the designer-managed parts of a user control: two picture boxes, a label and a set of
' HiFiButton controls, disposing the control's component container along with it. Alongside these
' it keeps twelve parallel sets of state fields that share the same twelve name prefixes. Each set
' has a string array, a selected index, an integer, and two strings, one with an SS suffix. A
' single mMenuCategory string sits beside them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class airports_control
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base disposal still runs if disposing the component container
        ' throws.
        Try
            ' Components are disposed only on an explicit Dispose call, not during finalization.
            ' The null check covers a control whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, any handler written with Handles for this field stays bound when the field
    ''' is reassigned.
    ''' </summary>
    Friend WithEvents pic_twymarks As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' The Previous and next buttons share the twyconcrete name, matching the mTwyConcreteDirs
    ''' array and its selected index.
    ''' </summary>
    Friend WithEvents btn_twyconcrete_Previous As HiFiSimControls.HiFiButton

    Friend WithEvents btn_twyconcrete_next As HiFiSimControls.HiFiButton

    Friend WithEvents Label10 As System.Windows.Forms.Label

    Friend WithEvents pic_twy12 As System.Windows.Forms.PictureBox

    Friend WithEvents btn_RunwayTab As HiFiSimControls.HiFiButton

    Friend WithEvents btn_taxiwayTab As HiFiSimControls.HiFiButton

    Friend WithEvents btn_rwybump_menu As HiFiSimControls.HiFiButton

    Friend WithEvents btn_rwymarkings_menu As HiFiSimControls.HiFiButton

    Friend WithEvents btn_rwy11hw_menu As HiFiSimControls.HiFiButton

    Friend WithEvents btn_rwy11_menu As HiFiSimControls.HiFiButton

    Friend WithEvents btn_rwy12hw_menu As HiFiSimControls.HiFiButton

    Friend WithEvents btn_rwy12_menu As HiFiSimControls.HiFiButton

    Friend WithEvents btn_airport_clutter_menu As HiFiSimControls.HiFiButton

    Friend WithEvents btn_detail1_menu As HiFiSimControls.HiFiButton

    Friend WithEvents btn_aptsigns_menu As HiFiSimControls.HiFiButton

    Friend WithEvents btn_twymarkings_menu As HiFiSimControls.HiFiButton

    Friend WithEvents btn_twyconcrete_menu As HiFiSimControls.HiFiButton

    Friend WithEvents btn_twyasphalt_menu As HiFiSimControls.HiFiButton

    ''' <summary>
    ''' These arrays stay Nothing until assigned, so code that reads them must check for that before
    ''' indexing or taking a length.
    ''' </summary>
    Private mAirportClutterDirs() As String
    Private mAptsignDirs() As String
    Private mDetail1Dirs() As String
    Private mRwy11Dirs() As String
    Private mRwy11hwDirs() As String
    Private mRwy12Dirs() As String
    Private mRwy12hwDirs() As String
    Private mRwyMarkingsDirs() As String
    Private mRwyBumpDirs() As String
    Private mTwyAsphaltDirs() As String
    Private mTwyConcreteDirs() As String
    Private mTwyMarkingsDirs() As String

    ''' <summary>
    ''' Each index starts at 0. It is only valid against its matching array above while that array
    ''' is assigned and holds at least one element.
    ''' </summary>
    Private mAirportClutterDirSelectedIndex As Integer
    Private mAptsignDirSelectedIndex As Integer
    Private mDetail1DirSelectedIndex As Integer
    Private mRwy11DirSelectedIndex As Integer
    Private mRwy11hwDirSelectedIndex As Integer
    Private mRwy12DirSelectedIndex As Integer
    Private mRwy12hwDirSelectedIndex As Integer
    Private mRwyMarkingsDirSelectedIndex As Integer
    Private mRwyBumpDirSelectedIndex As Integer
    Private mTwyAsphaltDirSelectedIndex As Integer
    Private mTwyConcreteDirSelectedIndex As Integer
    Private mTwyMarkingsDirSelectedIndex As Integer

    ''' <summary>
    ''' Integer fields start at 0 until set.
    ''' </summary>
    Private modAirportClutter As Integer
    Private modAptsign As Integer
    Private modDetail1 As Integer
    Private modRwy11 As Integer
    Private modRwy11hw As Integer
    Private modRwy12 As Integer
    Private modRwy12hw As Integer
    Private modRwyMarkings As Integer
    Private modRwyBump As Integer
    Private modTwyAsphalt As Integer
    Private modTwyConcrete As Integer
    Private modTwyMarkings As Integer

    ''' <summary>
    ''' The strings here and the SS strings below start as Nothing, not an empty string.
    ''' </summary>
    Private currRwy11 As String
    Private currAirportClutter As String
    Private currAptsign As String
    Private currDetail1 As String
    Private currRwy11hw As String
    Private currRwy12 As String
    Private currRwy12hw As String
    Private currRwyMarkings As String
    Private currRwyBump As String
    Private currTwyAsphalt As String
    Private currTwyConcrete As String
    Private currTwyMarkings As String

    Private currRwy11SS As String
    Private currAirportClutterSS As String
    Private currAptsignSS As String
    Private currDetail1SS As String
    Private currRwy11hwSS As String
    Private currRwy12SS As String
    Private currRwy12hwSS As String
    Private currRwyMarkingsSS As String
    Private currRwyBumpSS As String
    Private currTwyAsphaltSS As String
    Private currTwyConcreteSS As String
    Private currTwyMarkingsSS As String

    ''' <summary>
    ''' One string for the whole control rather than one per prefix group.
    ''' </summary>
    Private mMenuCategory As String

End Class
