' Declares the designer-generated half of a Windows Forms user control that holds ten
' HiFiSimControls buttons. It also keeps, for each of ten categories (waves, reflection and eight
' water colours), a matching group of fields: a string array, a selected index, a count, a current
' string and a second string ending in SS. Dispose releases the designer's component container and
' then the base control. A Boolean flag, a ContextMenuStrip and a category string complete the
' shared state.
Imports HiFiSimControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class water_control
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed children are touched only when disposing is True, and components stays
            ' Nothing if the designer never created a container, so both checks are needed.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base control is still disposed even if disposing the
            ' container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the other partial file bind to these buttons' events, and
    ''' Friend exposes them to the rest of the assembly.
    ''' </summary>
    Friend WithEvents btn_waves_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_inlandBlue_Menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_reflection_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_inlandBrown_Menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_oceanLow_Menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_oceanMed_Menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_oceanHigh_Menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_TropicalOceanLow_Menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_TropicalOceanMed_Menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_TropicalOceanHigh_Menu As HiFiSimControls.HiFiButton

    ''' <summary>
    ''' Each array stays Nothing until assigned, so reading its length before then throws.
    ''' </summary>
    Dim waveDirs() As String
    Dim colorInlandBlueDirs() As String
    Dim colorInlandBrownDirs() As String
    Dim colorOceanLowDirs() As String
    Dim colorOceanMedDirs() As String
    Dim colorOceanHighDirs() As String
    Dim colorTropicalOceanLowDirs() As String
    Dim colorTropicalOceanMedDirs() As String
    Dim colorTropicalOceanHighDirs() As String

    Dim reflectionDirs() As String

    ''' <summary>
    ''' Integer fields start at 0, so each selected index points at the first entry until set.
    ''' </summary>
    Dim currWaveSelectedIndex As Integer
    Dim currColorInlandBlueSelectedIndex As Integer
    Dim currColorInlandBrownSelectedIndex As Integer
    Dim currColorOceanLowSelectedIndex As Integer
    Dim currColorOceanMedSelectedIndex As Integer
    Dim currColorOceanHighSelectedIndex As Integer
    Dim currColorTropicalOceanLowSelectedIndex As Integer
    Dim currColorTropicalOceanMedSelectedIndex As Integer
    Dim currColorTropicalOceanHighSelectedIndex As Integer

    Dim currReflectionSelectedIndex As Integer

    Dim waveCount As Integer
    Dim colorInlandBlueCount As Integer
    Dim colorInlandBrownCount As Integer
    Dim colorOceanLowCount As Integer
    Dim colorOceanMedCount As Integer
    Dim colorOceanHighCount As Integer
    Dim colorTropicalOceanLowCount As Integer
    Dim colorTropicalOceanMedCount As Integer
    Dim colorTropicalOceanHighCount As Integer

    Dim reflectionCount As Integer

    Dim currWave As String
    Dim currColorInlandBlue As String
    Dim currColorInlandBrown As String
    Dim currColorOceanLow As String
    Dim currColorOceanMed As String
    Dim currColorOceanHigh As String
    Dim currColorTropicalOceanLow As String
    Dim currColorTropicalOceanMed As String
    Dim currColorTropicalOceanHigh As String
    Dim currReflection As String

    Dim currWaveSS As String
    Dim currColorInlandBlueSS As String
    Dim currColorInlandBrownSS As String
    Dim currColorOceanLowSS As String
    Dim currColorOceanMedSS As String
    Dim currColorOceanHighSS As String
    Dim currColorTropicalOceanLowSS As String
    Dim currColorTropicalOceanMedSS As String
    Dim currColorTropicalOceanHighSS As String
    Dim currReflectionSS As String

    ''' <summary>
    ''' Starts as False, the default for a Boolean field.
    ''' </summary>
    Dim bLoading As Boolean
    Dim mMenu As ContextMenuStrip
    Dim mMenuCategory As String

End Class
