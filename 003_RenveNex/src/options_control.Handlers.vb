' Loads shared settings into the options control and writes the user's changes back into those
' settings. The setup methods copy stored values into the combos, checkboxes and radio buttons.
' The event handlers work the other way and mostly store a value only when bLoading is False, so
' filling the controls does not write back into the settings. The install-option checkbox handlers
' also move installConfigTrueCount, which enables or disables the install buttons here and on
' mainForm. The backup, restore, validation and weather-influenced install buttons call routines
' outside this control, then rebuild the log list so that new log files can be picked.
Imports RenveNex.Hifisim.ImageTransitionControl
Imports System.IO
Imports System.Xml.XPath
Imports System.Xml

Partial Public Class options_control
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Disposes any previous ToolTip before building a new one, so repeated calls leave a single
    ''' tooltip instance attached to the controls.
    ''' </summary>
    Public Sub setTooltips()
        'clear old tooltips
        If mTooltip IsNot Nothing Then
            mTooltip.Dispose()
        End If

        'setup tooltips
        mTooltip = New System.Windows.Forms.ToolTip()
        With mTooltip
            .AutoPopDelay = 5000    'how long tip is visible for
            .InitialDelay = 500     'time before tip is shown
            .ReshowDelay = 500
            .ShowAlways = False
            .ShowAlways = True
            ' The tooltip stays inactive while the texts are assigned and is switched on only
            ' after every control has its text.
            .Active = False

            'set options tooltips
            .SetToolTip(btn_optionsTab, "Click to select X Graphics general options screen")
            .SetToolTip(btn_AdvancedSaveTab, "Click to select Advanced Install options screen")
            .SetToolTip(btn_restore_backup, "Click to restore the currently selected backup") 'options screen
            .SetToolTip(btn_create_backup, "Click to create a new, timestamped, backup") 'options screen
            .SetToolTip(btn_viewLog, "Click to view currently selected X Graphics log")
            .SetToolTip(btn_DeslectAll, "Click to deselect all textures")
            .SetToolTip(btn_SelectAll, "Click to select all textures")
            .SetToolTip(cbo_backup, "Click to select a backup to restore")
            .SetToolTip(cbo_logs, "Click to select a X Graphics log file to view")
            .SetToolTip(cbo_transition, "Click to select a transition mode for the screenshot slideshows")
            .SetToolTip(tkr_slideshow, "Select the frequency between screenshots in the slideshow")
            .SetToolTip(btn_InstallWxInfluenced, "Click to install ASX (Wx Influenced) texture variants.")
            .SetToolTip(btn_ValidateFiles, "Click to run a validation check of X Graphics texture libraries.")

            'set checkbox tooltips
            .SetToolTip(chk_ignoreSave, "Click to inhibit save reminder messages.")
            .SetToolTip(chk_LaunchFSXAfterThemeInstall, "Click to direct X Graphics to start FSX after theme install.")
            .SetToolTip(chk_CloseOnFSXLaunch, "Click to direct X Graphics to start close after FSX starts from X Graphics.")

            .Active = True
            .ShowAlways = False
            .ShowAlways = True

        End With
    End Sub

    ''' <summary>
    ''' Maps the stored transType onto a combo position that must match the order popTransitionCombo
    ''' uses, with Fade at 0 through Barn Door at 4. The combo must already be filled, or setting
    ''' SelectedIndex fails. If transType matches no case, transition keeps its default of 0 and
    ''' Fade is selected.
    ''' </summary>
    Private Sub SelectCurrentTransition()
        'locates current transition in combo
        Dim transition As Integer

        Select Case transType
            Case Is = TransitionTypes.Fade
                transition = 0
            Case Is = TransitionTypes.Iris
                transition = 1
            Case Is = TransitionTypes.Slide
                transition = 2
            Case Is = TransitionTypes.Spin
                transition = 3
            Case Is = TransitionTypes.BarnDoor
                transition = 4
        End Select

        ' Setting SelectedIndex raises cbo_transition_SelectedIndexChanged; with bLoading True
        ' that handler stores nothing, and otherwise it writes back the same transType.
        cbo_transition.SelectedIndex = transition
    End Sub

    ''' <summary>
    ''' Disables the button of the tab being shown and enables the other, so index 0 leaves only
    ''' btn_AdvancedSaveTab clickable and index 1 only btn_optionsTab.
    ''' </summary>
    Private Sub EnableTabButtons(ByVal index As Integer)
        Me.btn_optionsTab.Enabled = IIf(index = 0, False, True)
        Me.btn_AdvancedSaveTab.Enabled = IIf(index = 1, False, True)
    End Sub
    ''' <summary>
    ''' Shows only the panel that matches index; any index other than 0 or 1 hides both panels.
    ''' </summary>
    Private Sub EnablePanels(ByVal index As Integer)
        pnl_optionsTab.Visible = IIf(index = 0, True, False)
        pnl_AdvancedSaveTab.Visible = IIf(index = 1, True, False)
    End Sub

    ''' <summary>
    ''' Treats each subfolder of the backups folder under FSXEBackupAppData as one backup and lists
    ''' its trimmed name, in the order GetDirectories returns them. That name is what
    ''' btn_restore_backup_Click passes to restoreBackup. The backups folder must exist, since
    ''' GetDirectories throws DirectoryNotFoundException otherwise.
    ''' </summary>
    Private Sub popBackupsCombo()
        'finds backups and populates combo
        Dim backFolder As DirectoryInfo
        Dim backup As DirectoryInfo

        backFolder = New DirectoryInfo(FSXEBackupAppData & "\backups")
        ' Clearing first lets this run after every backup without listing the same folder twice.
        cbo_backup.Items.Clear()

        For Each backup In backFolder.GetDirectories
            cbo_backup.Items.Add(backup.Name.Trim)
        Next

        ' With no backups, SelectedIndex stays -1, and btn_restore_backup_Click then returns
        ' without doing anything.
        If cbo_backup.Items.Count > 0 Then
            cbo_backup.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the list from a fixed set of known log names, adding only those whose file exists
    ''' directly in FSXEAppData, in the order tested below. Names are stored without a path;
    ''' btn_viewLog_Click joins them back onto FSXEAppData. The first log found is preselected; if
    ''' none exist, the combo is empty and SelectedIndex is -1.
    ''' </summary>
    Sub popLogsCombo()
        'populates combo based on existing log files
        cbo_logs.Items.Clear()

        If File.Exists(FSXEAppData & "\error_log.txt") Then
            cbo_logs.Items.Add("error_log.txt")
        End If
        If File.Exists(FSXEAppData & "\createBackupLog.txt") Then
            cbo_logs.Items.Add("createBackupLog.txt")
        End If
        If File.Exists(FSXEAppData & "\restoreBackupLog.txt") Then
            cbo_logs.Items.Add("restoreBackupLog.txt")
        End If
        If File.Exists(FSXEAppData & "\RenveNex_Log.txt") Then
            cbo_logs.Items.Add("RenveNex_Log.txt")
        End If
        If File.Exists(FSXEAppData & "\InstallThemeLog.txt") Then
            cbo_logs.Items.Add("InstallThemeLog.txt")
        End If
        If File.Exists(FSXEAppData & "\missingFileListLog.txt") Then
            cbo_logs.Items.Add("missingFileListLog.txt")
        End If
        If File.Exists(FSXEAppData & "\RandomizeLog.txt") Then
            cbo_logs.Items.Add("RandomizeLog.txt")
        End If
        If File.Exists(FSXEAppData & "\WxInfluencedLog.txt") Then
            cbo_logs.Items.Add("WxInfluencedLog.txt")
        End If

        If cbo_logs.Items.Count > 0 Then
            cbo_logs.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' The order of these five names is the index scheme shared by SelectCurrentTransition and
    ''' cbo_transition_SelectedIndexChanged, so reordering or inserting a name here means changing
    ''' both Select Case blocks.
    ''' </summary>
    Private Sub popTransitionCombo()
        cbo_transition.Items.Clear()

        cbo_transition.Items.Add("Fade")
        cbo_transition.Items.Add("Iris")
        cbo_transition.Items.Add("Slide")
        cbo_transition.Items.Add("Spin")
        cbo_transition.Items.Add("Barn Door")
    End Sub

    ''' <summary>
    ''' Copies each stored install flag into its checkbox. When a value differs, setting Checked
    ''' raises that box's CheckedChanged handler. Those handlers skip their work only while bLoading
    ''' is True; otherwise each change would store the flag again and also move
    ''' installConfigTrueCount.
    ''' </summary>
    Private Sub popInstallProps()
        chk_Sky_Dawn.Checked = InstallSkyDawn
        chk_Sky_Day.Checked = InstallSkyDay
        chk_Sky_Dusk.Checked = InstallSkyDusk
        chk_Sky_Night.Checked = InstallSkyNight
        chk_Sun.Checked = InstallSun
        chk_Moon.Checked = InstallMoon
        chk_Lightning.Checked = InstallLightning
        chk_Flare.Checked = InstallFlare
        chk_Cirrus_Few.Checked = InstallCirrusFew
        chk_Cirrus_Sct.Checked = InstallCirrusSct
        chk_Cirrus_Bkn.Checked = InstallCirrusBkn
        chk_Cirrus_Ovc.Checked = InstallCirrusOvc
        chk_Clouds3D.Checked = InstallClouds3D
        chk_Water_Waves.Checked = InstallWaterWaves
        chk_Water_Reflection.Checked = InstallWaterReflection
        chk_Water_Color_Inland_blue.Checked = InstallWaterColorInlandBlue
        chk_Water_Color_Inland_brown.Checked = InstallWaterColorInlandBrown
        chk_Water_Color_Ocean_Low.Checked = InstallWaterColorOceanLow
        chk_Water_Color_Ocean_Med.Checked = InstallWaterColorOceanMed
        chk_Water_Color_Ocean_High.Checked = InstallWaterColorOceanHigh
        chk_Water_Color_Tropical_Ocean_Low.Checked = InstallWaterColorTropicalOceanLow
        chk_Water_Color_Tropical_Ocean_Med.Checked = InstallWaterColorTropicalOceanMed
        chk_Water_Color_Tropical_Ocean_High.Checked = InstallWaterColorTropicalOceanHigh
        chk_Airport_Clutter.Checked = InstallAirportClutter
        chk_Ground_Bumpmap.Checked = InstallGroundBump
        chk_Airport_Signs.Checked = InstallAirportSigns
        chk_Taxiway_Markings.Checked = InstallTwyMarkings
        chk_Concrete_Twy.Checked = InstallConcreteTwy
        chk_Asphalt_Twy.Checked = InstallAsphaltTwy
        chk_Rwy_Bump.Checked = InstallRwyBump
        chk_Rwy_Markings.Checked = InstallRwyMarkings
        chk_Asphalt_Rwy.Checked = InstallAsphaltRwy
        chk_Asphalt_Rwy_HW.Checked = InstallAsphaltRwyHw
        chk_Concrete_Rwy.Checked = InstallConcreteRwy
        chk_Concrete_Rwy_HW.Checked = InstallConcreteRwyHw
        chk_halo.Checked = InstallHalo
        chk_strobe.Checked = InstallStrobe
        chk_spot.Checked = InstallSpot
        chk_cockpit_precip.Checked = InstallCockpitPrecip
        chk_external_precip.Checked = InstallExternalPrecip
        chk_thunderstorms.Checked = InstallThunderstorm
        chk_Roads.Checked = InstallRoads
        chk_Roads_Hw.Checked = InstallRoadsHw
        chk_Rail.Checked = InstallRail

    End Sub
    ''' <summary>
    ''' Despite the comment below, this only sets radio buttons. It checks the button for the stored
    ''' cloudSize (512, 256 or 128) and for cloudOutput (0 for option_32bit, 1 for option_dxt5). Any
    ''' other stored value leaves the buttons as they were.
    ''' </summary>
    Private Sub popCloudOptions()
        'retrieves and stores cloud options

        'set to stored size
        Select Case cloudSize
            Case 512
                option_512.Checked = True
            Case 256
                option_256.Checked = True
            Case 128
                option_128.Checked = True
        End Select

        'update cloud output type
        Select Case cloudOutput
            Case 0
                option_32bit.Checked = True
            Case 1
                option_dxt5.Checked = True
        End Select

    End Sub
    ''' <summary>
    ''' Walks only the direct children of gb_AdvancedSave, so a checkbox placed inside a nested
    ''' panel or group box is not changed.
    ''' </summary>
    Private Sub selectCheckboxes(ByVal value As Boolean)
        'change state of all checkboxes for advanced install
        Dim ctl As Control

        For Each ctl In Me.gb_AdvancedSave.Controls
            If TypeOf ctl Is CheckBox Then
                ' A CheckBox raises CheckedChanged only when its value actually changes. So with
                ' three of five boxes ticked, Select All fires two handlers and
                ' installConfigTrueCount rises by 2, not 5.
                changeCheckVal(value, ctl)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Receives the loop's Control as a CheckBox through implicit conversion; the TypeOf test in
    ''' selectCheckboxes ensures that only checkboxes arrive here.
    ''' </summary>
    Private Sub changeCheckVal(ByVal value As Boolean, ByVal ctlChk As CheckBox)

        ctlChk.Checked = value

    End Sub

    ''' <summary>
    ''' Keeps installConfigTrueCount as a running tally instead of recounting the boxes: +1 when an
    ''' option turns on and -1 when it turns off. The tally stays equal to the number of ticked
    ''' options only if it started at that number and every change passes through here once.
    ''' </summary>
    Private Sub InstallConfigCountAdjust(ByVal value As Boolean)
        'adjusts the count of config install options as these are counted to see if there is anything to install
        If value = True Then
            installConfigTrueCount += 1
        Else
            installConfigTrueCount -= 1
        End If

        ' Both install buttons are enabled only while the tally is above zero. For example, a
        ' tally of 1 drops to 0 when that option is unticked, which disables both buttons.
        btn_InstallWxInfluenced.Enabled = IIf(installConfigTrueCount > 0, True, False)
        mainForm.btn_install.Enabled = IIf(installConfigTrueCount > 0, True, False)

    End Sub

    ''' <summary>
    ''' Index 0 is the general options tab: its button is disabled and its panel shown.
    ''' </summary>
    Private Sub btn_optionsTab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_optionsTab.Click
        EnableTabButtons(0)
        EnablePanels(0)
    End Sub

    Private Sub btn_AdvancedSaveTab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_AdvancedSaveTab.Click
        EnableTabButtons(1)
        EnablePanels(1)
    End Sub

    ''' <summary>
    ''' createBackup reports its outcome as a string: the exact text "True" on success, otherwise a
    ''' message that is handed to LogError as the error text.
    ''' </summary>
    Private Sub btn_create_backup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_create_backup.Click
        Dim myMsg As New FSXE_Msg
        Dim msg As String
        Dim msgIcon As FSXE_Msg.eMessageIcon
        Dim title As String
        Dim Result As String

        Result = createBackup(False)

        ' Only the exact string "True" counts as success, so any other return value, including an
        ' empty one, takes the failure branch.
        If Result = "True" Then
            msg = "Your FSX files have been successfully backed up"
            msgIcon = FSXE_Msg.eMessageIcon.msgInformation
            title = "Backup Complete"
            With myMsg
                .Title = title
                .Message = msg
                .MessageIcon = msgIcon
                .ButtonStyle = FSXE_Msg.eButtonStyle.OkOnly
                .ShowDialog()
            End With
        Else
            LogError(Result, "Backup Failed")
        End If
        ' The log and backup lists are refreshed whether the backup worked or failed, so a new
        ' backup can be restored and its log or error log viewed.
        popLogsCombo()
        popBackupsCombo()

    End Sub

    ''' <summary>
    ''' Restores the backup named by the selected entry, which is a folder name listed by
    ''' popBackupsCombo. With nothing selected, it returns before any work is done.
    ''' </summary>
    Private Sub btn_restore_backup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_restore_backup.Click

        Dim backup As String
        Dim msg As String
        Dim msgIcon As FSXE_Msg.eMessageIcon
        Dim title As String
        Dim Result As String
        Dim myMsg As New FSXE_Msg

        If cbo_backup.SelectedIndex < 0 Then
            Exit Sub
        End If
        ' Items.Item returns an Object, which is converted to String implicitly when assigned
        ' here.
        backup = cbo_backup.Items.Item(cbo_backup.SelectedIndex)
        Result = restoreBackup(backup)

        ' Uses the same rule as the backup handler: only the string "True" from restoreBackup is
        ' treated as success, and anything else is logged as the error.
        If Result = "True" Then
            msg = backup & " files have been successfully restored"
            msgIcon = FSXE_Msg.eMessageIcon.msgInformation
            title = "Restore Complete"
            With myMsg
                .Title = title
                .Message = msg
                .MessageIcon = msgIcon
                .ButtonStyle = FSXE_Msg.eButtonStyle.OkOnly
                .ShowDialog()
            End With
        Else
            LogError(Result, "Restore Backup Failed")
        End If
        ' Only the log list is refreshed after a restore; the backup list is left as it was.
        popLogsCombo()

    End Sub

    ''' <summary>
    ''' Goes through selectCheckboxes, so each box that actually changes raises its own handler, and
    ''' the flags and installConfigTrueCount are updated the same way as for manual clicks.
    ''' </summary>
    Private Sub btn_DeslectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_DeslectAll.Click
        'set all checkboxes off
        selectCheckboxes(False)
    End Sub

    Private Sub btn_SelectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_SelectAll.Click
        'set all checkboxes on
        selectCheckboxes(True)
    End Sub

    ''' <summary>
    ''' Needs a selected entry, because Items.Item with SelectedIndex -1 raises
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub btn_viewLog_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_viewLog.Click
        Dim fileToView As String

        fileToView = cbo_logs.Items.Item(cbo_logs.SelectedIndex)
        ' Joins FSXEAppData with the bare log name and passes the full path to Process.Start,
        ' which opens the file with the shell's associated program. Replace changes each backslash
        ' into the platform's directory separator, which on Windows is the backslash itself.
        Process.Start((FSXEAppData & "\" & fileToView.Trim).Replace("\"c, IO.Path.DirectorySeparatorChar))

    End Sub

    Private Sub btn_ValidateFiles_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_ValidateFiles.Click
        Dim result As Integer
        Dim myMsg As New FSXE_Msg
        Dim msg As String
        Dim msgIcon As FSXE_Msg.eMessageIcon
        Dim title As String

        ' Shows the wait cursor only while CheckFiles runs on the UI thread, then restores the
        ' default before any message appears.
        Cursor.Current = Cursors.WaitCursor
        result = CheckFiles()
        Cursor.Current = Cursors.Default

        ' CheckFiles returns a count of missing files. Any value above zero selects the warning
        ' text, which embeds that count; zero or less selects the no-errors text.
        If result > 0 Then
            msg = "The file validation process is now complete.  There are " & result & " files missing from your installation of X Graphics" & vbNewLine & vbNewLine & "Please see the missingFileListLog.txt for full details of the missing files"
            title = "Process Complete - Files Missing From X Graphics!"
            msgIcon = FSXE_Msg.eMessageIcon.msgExclamation
        Else
            msg = "The file validation process is now complete.  There are no errors in your installation"
            title = "Process Complete - No Errors"
            msgIcon = FSXE_Msg.eMessageIcon.msgInformation
        End If

        ' The log list is refreshed before the dialog opens, so any log the check created can be
        ' picked from cbo_logs once the message is closed.
        popLogsCombo()

        With myMsg
            .Title = title
            .Message = msg
            .MessageIcon = msgIcon
            .ButtonStyle = FSXE_Msg.eButtonStyle.OkOnly
            .ShowDialog()
        End With

    End Sub

    Private Sub btn_InstallWxInfluenced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_InstallWxInfluenced.Click
        'test age of xml file
        Dim proceed As Boolean
        Dim myMsg As New FSXE_Msg

        ' check wx data age (uses file date as during setup, when the file is removed while processing, the holding array is empty so the date would be the same)
        lastFileUpdate = DateAndTime.DateDiff(DateInterval.Minute, ASXFileDate, Date.Now)  'minutes
        ' Installs without asking only when both conditions hold. For example, equal dates with an
        ' age of 45 go straight through, while equal dates with an age of 90, or any date
        ' mismatch, lead to the confirmation prompt.
        If ASXFileDate = currFiledate And lastFileUpdate < 60 Then
            proceed = True
        Else
            'get confirmation if old data
            Dim title As String
            Dim msg As String
            Dim msgIcon As FSXE_Msg.eMessageIcon

            title = "Use Current Wx Data?"
            msg = "The weather data retrieved is " & lastFileUpdate & " minutes old." & vbNewLine & _
                "Do you still want to install textures using these values?"
            msgIcon = FSXE_Msg.eMessageIcon.msgQuestion

            With myMsg
                .Title = title
                .Message = msg
                .MessageIcon = msgIcon
                .ButtonStyle = FSXE_Msg.eButtonStyle.YesNo
                .ShowDialog()
                ' Any answer other than the result tested here leaves proceed False, and nothing
                ' is installed.
                If .ButtonDialogResult = FSXE_Msg.eResult.OK Then
                    proceed = True
                Else
                    proceed = False
                End If
            End With
        End If

        ' After the go-ahead, InstallASXWxInfluenced runs and the log list is rebuilt so a new log
        ' file from the install can be viewed.
        If proceed = True Then
            InstallASXWxInfluenced()
            popLogsCombo()
        End If

    End Sub

    ''' <summary>
    ''' Each size radio stores its own fixed value, and only after loading, so popCloudOptions can
    ''' check a radio without writing the setting back.
    ''' </summary>
    Private Sub option_512_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles option_512.CheckedChanged
        If bLoading = False Then
            cloudSize = 512
        End If

    End Sub

    Private Sub option_256_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles option_256.CheckedChanged
        If bLoading = False Then
            cloudSize = 256
        End If

    End Sub

    Private Sub option_128_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles option_128.CheckedChanged
        If bLoading = False Then
            cloudSize = 128
        End If

    End Sub

    ''' <summary>
    ''' cloudOutput uses the same codes as popCloudOptions: 0 for option_32bit and 1 for
    ''' option_dxt5.
    ''' </summary>
    Private Sub option_32bit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles option_32bit.CheckedChanged
        If bLoading = False Then
            cloudOutput = 0
        End If

    End Sub

    Private Sub option_dxt5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles option_dxt5.CheckedChanged
        If bLoading = False Then
            cloudOutput = 1
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other handlers, this one has no bLoading test, so a value set while loading also
    ''' updates timerInterval and the timer.
    ''' </summary>
    Private Sub tkr_slideshow_ValueChanged(ByVal sender As System.Object, ByVal value As Decimal) Handles tkr_slideshow.ValueChanged

        'get interval and convert to milliseconds -> 1 x 1000 = 1 sec
        timerInterval = Convert.ToInt32(value)
        ' Convert.ToInt32 rounds a Decimal to the nearest whole number, with halves going to even,
        ' so 2.5 becomes 2 and 3.5 becomes 4. A value of 3 then gives an interval of 3000 ms.
        mTimer.Interval = timerInterval * 1000

    End Sub

    ''' <summary>
    ''' Indexes follow the order in popTransitionCombo. A SelectedIndex of -1, as after the combo is
    ''' cleared, matches no case and leaves transType unchanged.
    ''' </summary>
    Private Sub cbo_transition_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_transition.SelectedIndexChanged
        'stores the change in selection
        If bLoading = False Then
            Select Case cbo_transition.SelectedIndex
                Case Is = 0
                    transType = TransitionTypes.Fade
                Case Is = 1
                    transType = TransitionTypes.Iris
                Case Is = 2
                    transType = TransitionTypes.Slide
                Case Is = 3
                    transType = TransitionTypes.Spin
                Case Is = 4
                    transType = TransitionTypes.BarnDoor
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Stores the box's current state directly; this option does not take part in
    ''' installConfigTrueCount.
    ''' </summary>
    Private Sub chk_ignoreSave_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_ignoreSave.CheckedChanged
        If bLoading = False Then
            ignoreSave = chk_ignoreSave.Checked
        End If
    End Sub

    ''' <summary>
    ''' The IIf simply copies Checked into the flag. The flag and the tally are updated together, so
    ''' installConfigTrueCount keeps matching the number of ticked install options.
    ''' </summary>
    Private Sub chk_Cirrus_Few_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Cirrus_Few.CheckedChanged
        If bLoading = False Then
            InstallCirrusFew = IIf(chk_Cirrus_Few.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Cirrus_Few.Checked)
        End If
    End Sub

    Private Sub chk_Cirrus_Sct_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Cirrus_Sct.CheckedChanged
        If bLoading = False Then
            InstallCirrusSct = IIf(chk_Cirrus_Sct.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Cirrus_Sct.Checked)
        End If
    End Sub

    ''' <summary>
    ''' Here the tally is adjusted before the flag is stored. The order makes no difference, since
    ''' InstallConfigCountAdjust reads only its argument and the tally.
    ''' </summary>
    Private Sub chk_Cirrus_Bkn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Cirrus_Bkn.CheckedChanged
        If bLoading = False Then
            InstallConfigCountAdjust(chk_Cirrus_Bkn.Checked)
            InstallCirrusBkn = IIf(chk_Cirrus_Bkn.Checked = True, True, False)
        End If
    End Sub

    Private Sub chk_Cirrus_Ovc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Cirrus_Ovc.CheckedChanged
        If bLoading = False Then
            InstallCirrusOvc = IIf(chk_Cirrus_Ovc.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Cirrus_Ovc.Checked)
        End If
    End Sub

    Private Sub chk_Clouds3D_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Clouds3D.CheckedChanged
        If bLoading = False Then
            InstallClouds3D = IIf(chk_Clouds3D.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Clouds3D.Checked)
        End If
    End Sub

    ''' <summary>
    ''' Changes made by popInstallProps while bLoading is True reach neither the flag nor the tally,
    ''' so the starting tally for the loaded state has to be set elsewhere.
    ''' </summary>
    Private Sub chk_Sky_Dawn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Sky_Dawn.CheckedChanged
        If bLoading = False Then
            InstallSkyDawn = IIf(chk_Sky_Dawn.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Sky_Dawn.Checked)
        End If
    End Sub

    Private Sub chk_Sky_Day_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Sky_Day.CheckedChanged
        If bLoading = False Then
            InstallSkyDay = IIf(chk_Sky_Day.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Sky_Day.Checked)

        End If
    End Sub

    Private Sub chk_Sky_Dusk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Sky_Dusk.CheckedChanged
        If bLoading = False Then
            InstallSkyDusk = IIf(chk_Sky_Dusk.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Sky_Dusk.Checked)
        End If
    End Sub

    Private Sub chk_Sky_Night_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Sky_Night.CheckedChanged
        If bLoading = False Then
            InstallSkyNight = IIf(chk_Sky_Night.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Sky_Night.Checked)
        End If
    End Sub

    ''' <summary>
    ''' A box changed by selectCheckboxes also arrives here, since setting Checked from code raises
    ''' the same event as a click.
    ''' </summary>
    Private Sub chk_Sun_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Sun.CheckedChanged
        If bLoading = False Then
            InstallSun = IIf(chk_Sun.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Sun.Checked)
        End If
    End Sub

    Private Sub chk_Moon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Moon.CheckedChanged
        If bLoading = False Then
            InstallMoon = IIf(chk_Moon.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Moon.Checked)
        End If
    End Sub

    ''' <summary>
    ''' The water options follow the same pattern: store the flag from the box, then move the tally
    ''' by one in the matching direction.
    ''' </summary>
    Private Sub chk_Water_Waves_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Water_Waves.CheckedChanged
        If bLoading = False Then
            InstallWaterWaves = IIf(chk_Water_Waves.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Water_Waves.Checked)
        End If
    End Sub

    Private Sub chk_Water_Color_Inland_blue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Water_Color_Inland_blue.CheckedChanged
        If bLoading = False Then
            InstallWaterColorInlandBlue = IIf(chk_Water_Color_Inland_blue.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Water_Color_Inland_blue.Checked)
        End If
    End Sub

    Private Sub chk_Water_Color_Inland_brown_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Water_Color_Inland_brown.CheckedChanged
        If bLoading = False Then
            InstallWaterColorInlandBrown = IIf(chk_Water_Color_Inland_brown.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Water_Color_Inland_brown.Checked)
        End If
    End Sub

    ''' <summary>
    ''' Ticking this while the tally is 0 raises it to 1, which enables btn_InstallWxInfluenced and
    ''' mainForm.btn_install.
    ''' </summary>
    Private Sub chk_Water_Color_Ocean_Low_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Water_Color_Ocean_Low.CheckedChanged
        If bLoading = False Then
            InstallWaterColorOceanLow = IIf(chk_Water_Color_Ocean_Low.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Water_Color_Ocean_Low.Checked)
        End If
    End Sub

    Private Sub chk_Water_Color_Ocean_Med_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Water_Color_Ocean_Med.CheckedChanged
        If bLoading = False Then
            InstallWaterColorOceanMed = IIf(chk_Water_Color_Ocean_Med.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Water_Color_Ocean_Med.Checked)
        End If
    End Sub

    Private Sub chk_Water_Color_Ocean_High_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Water_Color_Ocean_High.CheckedChanged
        If bLoading = False Then
            InstallWaterColorOceanHigh = IIf(chk_Water_Color_Ocean_High.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Water_Color_Ocean_High.Checked)
        End If
    End Sub

    Private Sub chk_Water_Color_Tropical_Ocean_Low_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Water_Color_Tropical_Ocean_Low.CheckedChanged
        If bLoading = False Then
            InstallWaterColorTropicalOceanLow = IIf(chk_Water_Color_Tropical_Ocean_Low.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Water_Color_Tropical_Ocean_Low.Checked)
        End If
    End Sub

    Private Sub chk_Water_Color_Tropical_Ocean_Med_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Water_Color_Tropical_Ocean_Med.CheckedChanged
        If bLoading = False Then
            InstallWaterColorTropicalOceanMed = IIf(chk_Water_Color_Tropical_Ocean_Med.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Water_Color_Tropical_Ocean_Med.Checked)
        End If
    End Sub

    ''' <summary>
    ''' Unticking the last ticked install option takes the tally from 1 to 0, which disables both
    ''' install buttons until another option is ticked.
    ''' </summary>
    Private Sub chk_Water_Color_Tropical_Ocean_High_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Water_Color_Tropical_Ocean_High.CheckedChanged
        If bLoading = False Then
            InstallWaterColorTropicalOceanHigh = IIf(chk_Water_Color_Tropical_Ocean_High.Checked = True, True, False)
            InstallConfigCountAdjust(chk_Water_Color_Tropical_Ocean_High.Checked)
        End If
    End Sub

End Class
