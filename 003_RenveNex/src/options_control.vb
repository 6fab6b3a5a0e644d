' Declares, as designer-managed fields, the check boxes, labels, group boxes, combo boxes and
' HiFiSimControls.HiFiButton instances that make up this UserControl, and releases its component
' container on disposal. Every control field is WithEvents, so event handlers in other parts of
' the partial class can bind to them through Handles clauses. A private Boolean flag gives the
' class shared state that starts as False.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class options_control
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base cleanup run even if disposing the component container
        ' throws.
        Try
            ' Managed components are released only on an explicit Dispose call (disposing True),
            ' not on the finalizer path, where other managed objects may already be gone.
            If disposing Then
                ' components stays Nothing unless something assigns it, so this check avoids a
                ' NullReferenceException.
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            ' Always reached, so the UserControl's own cleanup runs whatever happened above.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, handlers declared with Handles on these fields are attached automatically,
    ''' and assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents chk_Airport_Signs As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Taxiway_Markings As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Concrete_Twy As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Asphalt_Twy As System.Windows.Forms.CheckBox
    Friend WithEvents chk_spot As System.Windows.Forms.CheckBox
    Friend WithEvents chk_strobe As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_lights As System.Windows.Forms.Label
    Friend WithEvents chk_halo As System.Windows.Forms.CheckBox
    Friend WithEvents chk_thunderstorms As System.Windows.Forms.CheckBox
    Friend WithEvents chk_external_precip As System.Windows.Forms.CheckBox
    Friend WithEvents chk_cockpit_precip As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rail As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Roads_Hw As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_Roads As System.Windows.Forms.Label
    Friend WithEvents chk_Roads As System.Windows.Forms.CheckBox
    Friend WithEvents gb_backup As System.Windows.Forms.GroupBox
    Friend WithEvents cbo_backup As System.Windows.Forms.ComboBox
    Friend WithEvents chk_Water_Color_Tropical_Ocean_High As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Water_Color_Tropical_Ocean_Med As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Water_Color_Tropical_Ocean_Low As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Water_Color_Ocean_High As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Water_Color_Ocean_Med As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Water_Color_Ocean_Low As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Water_Color_Inland_brown As System.Windows.Forms.CheckBox
    Friend WithEvents btn_DeslectAll As HiFiSimControls.HiFiButton
    Friend WithEvents btn_SelectAll As HiFiSimControls.HiFiButton
    Friend WithEvents btn_restore_backup As HiFiSimControls.HiFiButton
    Friend WithEvents btn_create_backup As HiFiSimControls.HiFiButton
    Friend WithEvents chk_Flare As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chk_Lightning As System.Windows.Forms.CheckBox
    Friend WithEvents gb_logging As System.Windows.Forms.GroupBox
    Friend WithEvents btn_viewLog As HiFiSimControls.HiFiButton
    Friend WithEvents cbo_logs As System.Windows.Forms.ComboBox
    Friend WithEvents chk_CloseOnFSXLaunch As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LaunchFSXAfterThemeInstall As System.Windows.Forms.CheckBox
    Friend WithEvents btn_ValidateFiles As HiFiSimControls.HiFiButton
    Friend WithEvents btn_InstallWxInfluenced As HiFiSimControls.HiFiButton

#End Region

#Region " Vars "
    ''' <summary>
    ''' Holds False, the Boolean default, until code in the class assigns it.
    ''' </summary>
    Private bLoading As Boolean
#End Region

End Class
