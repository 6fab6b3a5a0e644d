' Initialises the options control from the shared settings in FSXE_Data_Class, setting checkboxes,
' filling the combos and install and cloud options, then selecting the first tab and panel, all
' while bLoading is True.
Imports HiFiSimControls
Imports FSIControls
Imports System
Imports System.Windows.Forms
Imports System.IO.Path
Imports System.Resources
Imports System.ComponentModel


Partial Public Class options_control
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        ' The slideshow interval is read into a local before any UI setup and applied to
        ' tkr_slideshow only after the combos are populated.
        Dim a As Decimal = FSXE_Data_Class.timerInterval

        bLoading = True

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.UserPaint, True)
        UpdateStyles()

        chk_ignoreSave.Checked = IIf(FSXE_Data_Class.ignoreSave = True, True, False)
        chk_CloseOnFSXLaunch.Checked = IIf(FSXE_Data_Class.bCloseOnFSXLaunch = True, True, False)
        chk_LaunchFSXAfterThemeInstall.Checked = IIf(FSXE_Data_Class.bLaunchFSXAfterThemeInstall = True, True, False)
        ' Both launch checkboxes are hidden when bFSXNonLocal is True and shown otherwise.
        chk_CloseOnFSXLaunch.Visible = IIf(FSXE_Data_Class.bFSXNonLocal = True, False, True)
        chk_LaunchFSXAfterThemeInstall.Visible = IIf(FSXE_Data_Class.bFSXNonLocal = True, False, True)

        popTransitionCombo()
        popBackupsCombo()
        popLogsCombo()
        popInstallProps()
        popCloudOptions()

        tkr_slideshow.Value = a

        SelectCurrentTransition()

        EnableTabButtons(0)
        EnablePanels(0)

        bLoading = False
        ' Set after bLoading is cleared; enabled only when installConfigTrueCount is at least 1,
        ' so zero leaves it disabled.
        btn_InstallWxInfluenced.Enabled = IIf(FSXE_Data_Class.installConfigTrueCount > 0, True, False)
    End Sub
End Class
