''' <summary>
''' The main window: the saved sets, the screen area with a button per screen, the texture and
''' sound previews and the slideshow over the screenshots.
''' </summary>
Public Class FSXE_Main

    ''' <summary>
    ''' Each screen is created on its first use and then kept, so its state survives switching to
    ''' another screen and back.
    ''' </summary>
    Friend mainScreen As main_control
    Friend skyScreen As sky_control
    Friend cloudsScreen As clouds_control
    Friend waterScreen As water_control
    Friend airportsScreen As airports_control
    Friend roadsScreen As highways_control
    Friend soundsScreen As sounds_control
    Friend skyEditScreen As sky_edit
    Friend optionsScreen As options_control
    ''' <summary>
    ''' ReloadScreen compares this reference to pick the reload routine of the screen that is shown.
    ''' </summary>
    Private currentScreen As Control

    Public Sub New()
        InitializeComponent()
        ' FSXE_Engine.StartBehindLicence creates mTimer before it constructs this form, so the
        ' timer exists here.
        AddHandler FSXE_Data_Class.mTimer.Tick, AddressOf mTimer_Tick
        btn_install.Enabled = FSXE_Data_Class.installConfigTrueCount > 0
    End Sub

    ''' <summary>
    ''' Lists the saved sets (the folders under FSXEAppData\sets) and selects CurrSelName.
    ''' </summary>
    Public Sub PopFavourites()
        ' While bMainLoading is True, cbo_Favs_SelectedIndexChanged returns at once, so rebuilding
        ' the list and restoring the selection neither prompts to save nor reloads the set.
        FSXE_Data_Class.bMainLoading = True
        cbo_Favs.Items.Clear()
        For Each setFolder As String In IO.Directory.GetDirectories(FSXE_Data_Class.FSXEAppData & "\sets")
            ' The last part of each folder path is the set name shown in the list.
            cbo_Favs.Items.Add(IO.Path.GetFileName(setFolder.Replace("\"c, "/"c)))
        Next
        cbo_Favs.SelectedItem = FSXE_Data_Class.CurrSelName
        FSXE_Data_Class.bMainLoading = False
    End Sub

    Private Sub cbo_Favs_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbo_Favs.SelectedIndexChanged
        ' SelectedIndex is -1 when the list has been cleared or no entry is selected, and then
        ' there is no set to load.
        If FSXE_Data_Class.bMainLoading Or cbo_Favs.SelectedIndex < 0 Then Return
        ' PromptSave runs before CurrSelName changes, so any save goes to the set being left, not
        ' to the one being opened.
        PromptSave()
        FSXE_Data_Class.CurrSelName = cbo_Favs.SelectedItem.ToString
        FSXE_Texture_Set_Functions.PopCurrSetDetails()
        ReloadScreen()
    End Sub

#Region "Sets"

    ''' <summary>
    ''' Asks whether to save the selected set's unsaved changes, unless the user chose to ignore them.
    ''' </summary>
    Private Sub PromptSave()
        ' Nothing is asked unless there are unsaved changes and ignoreSave is off.
        If Not FSXE_Texture_Set_Props.IsDirty Or FSXE_Data_Class.ignoreSave Then Return
        If Ask("Save Changes", "Do you want to save the changes to " & FSXE_Data_Class.CurrSelName & "?", FSXE_Msg.eButtonStyle.YesNo, False) Then SaveSet()
        ' IsDirty is cleared whether the user saved or declined, so the same changes are not asked
        ' about twice.
        FSXE_Texture_Set_Props.IsDirty = False
    End Sub

    Private Function Ask(ByVal title As String, ByVal message As String, ByVal buttons As FSXE_Msg.eButtonStyle, ByVal textbox As Boolean) As Boolean
        Dim msg As New FSXE_Msg
        msg.StartPosition = FormStartPosition.CenterScreen
        msg.Title = title
        msg.Message = message
        msg.ButtonStyle = buttons
        msg.MessageIcon = FSXE_Msg.eMessageIcon.msgQuestion
        msg.TextboxRequired = textbox
        msg.ShowDialog()
        msg.Dispose()
        ' Only eResult.OK counts as yes; any other result counts as no.
        Return msg.ButtonDialogResult = FSXE_Msg.eResult.OK
    End Function

    Public Sub SaveSet()
        ' The set is written under its current name; False is the newFolder argument, where Save
        ' As passes True.
        FSXE_Texture_Set_Functions.CreateNewSet(FSXE_Data_Class.CurrSelName, False)
        FSXE_Texture_Set_Props.IsDirty = False
    End Sub

    Private Sub btn_save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_save.Click
        SaveSet()
    End Sub

    Private Sub btn_saveAs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_saveAs.Click
        FSXE_Data_Class.NewName = ""
        ' NewName is cleared first, so a name left from an earlier dialog cannot be used; an empty
        ' name after the dialog cancels the save.
        If Not Ask("Save As", "Please enter a name for the new set", FSXE_Msg.eButtonStyle.OkCancel, True) Or FSXE_Data_Class.NewName = "" Then Return
        FSXE_Texture_Set_Functions.CreateNewSet(FSXE_Data_Class.NewName, True)
        FSXE_Texture_Set_Props.IsDirty = False
        ' Adding and selecting the new name raises SelectedIndexChanged; IsDirty was just cleared,
        ' so PromptSave asks nothing and the new set is loaded and the screen reloaded.
        cbo_Favs.Items.Add(FSXE_Data_Class.NewName)
        cbo_Favs.SelectedItem = FSXE_Data_Class.NewName
    End Sub

    Private Sub btn_delete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_delete.Click
        If Not Ask("Delete Set", "Do you want to delete " & FSXE_Data_Class.CurrSelName & "?", FSXE_Msg.eButtonStyle.YesNo, False) Then Return
        FSXE_Texture_Set_Functions.DeleteSet(FSXE_Data_Class.CurrSelName)
        FSXE_Texture_Set_Props.IsDirty = False
        cbo_Favs.Items.Remove(FSXE_Data_Class.CurrSelName)
        ' Selecting index 0 loads the first remaining set through SelectedIndexChanged; when the
        ' list is empty, no other set is loaded.
        If cbo_Favs.Items.Count > 0 Then cbo_Favs.SelectedIndex = 0
    End Sub

    Private Sub btn_randomize_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_randomize.Click
        FSXE_Randomize.RandomizeTextures()
        ' The shown screen is refreshed so that it shows the randomized textures.
        ReloadScreen()
    End Sub

    Private Sub btn_install_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_install.Click
        InstallSet()
    End Sub

    ''' <summary>
    ''' Installs the selected set into the simulator; InstallDone follows when the copy ends.
    ''' </summary>
    Public Sub InstallSet()
        ' Unsaved changes are offered for saving before the textures are copied.
        PromptSave()
        FSXE_Texture_Set_Functions.CopyTexturesToFSX()
        ' The handler is attached to whatever InstallThread holds once CopyTexturesToFSX has
        ' returned.
        AddHandler FSXE_Texture_Set_Functions.InstallThread.RunWorkerCompleted, AddressOf InstallDone
    End Sub

    Private Sub InstallDone(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' fResult holds the string "True" on success; any other text is logged as the error, and
        ' CurrName stays unchanged.
        If FSXE_Data_Class.fResult <> "True" Then
            FSXE_Error_Logging.LogError(FSXE_Data_Class.fResult, "Install Theme Error!")
            Return
        End If
        ' CurrName records the installed set; at the next start StartBehindLicence copies it into
        ' CurrSelName, so the installed set is the one selected.
        FSXE_Data_Class.CurrName = FSXE_Data_Class.CurrSelName
        If FSXE_Data_Class.bLaunchFSXAfterThemeInstall Then
            ' Backslashes in the path are replaced with the platform directory separator before
            ' the executable is started.
            Process.Start((FSXE_Data_Class.FSXPath & "fsx.exe").Replace("\"c, IO.Path.DirectorySeparatorChar))
            If FSXE_Data_Class.bCloseOnFSXLaunch Then Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Edits the weather values of the texture variant shown last and writes them into WxVariants.xml.
    ''' </summary>
    Private Sub btn_wxValues_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_wxValues.Click
        ' The values are read by position 0 to 5 as cloud cover, visibility, surface wind, snow,
        ' rain and aloft wind, so the array needs at least six entries.
        Dim values() As Integer = FSXE_Wx_Influenced.popWxTextureArray(FSXE_Data_Class.WxTextureCat, FSXE_Data_Class.WxTextureName, FSXE_Data_Class.WxTextureVariation, "WxVariants.xml")
        Dim dialog As New FSXE_Update_Wx_Influenced_Dialog
        dialog.Title = FSXE_Data_Class.WxTextureName & ": " & FSXE_Data_Class.WxTextureVariation
        dialog.CloudCover = values(0)
        dialog.Visibility = values(1)
        dialog.SurfaceWind = values(2)
        dialog.SnowIntensity = values(3)
        dialog.RainIntensity = values(4)
        dialog.AloftWind = values(5)
        dialog.ShowDialog()
        ' UpdateWxVariantsXml takes no arguments, so every shared property must be filled before
        ' it is called; after Cancel, nothing is written.
        If dialog.ButtonDialogResult = FSXE_Update_Wx_Influenced_Dialog.eResult.OK Then
            FSXE_Wx_influenced_Props.TextureCategory = FSXE_Data_Class.WxTextureCat
            FSXE_Wx_influenced_Props.TextureType = FSXE_Data_Class.WxTextureName
            FSXE_Wx_influenced_Props.TextureVariant = FSXE_Data_Class.WxTextureVariation
            FSXE_Wx_influenced_Props.CloudCover = dialog.CloudCover
            FSXE_Wx_influenced_Props.Visibility = dialog.Visibility
            FSXE_Wx_influenced_Props.SurfaceWind = dialog.SurfaceWind
            FSXE_Wx_influenced_Props.SnowIntensity = dialog.SnowIntensity
            FSXE_Wx_influenced_Props.RainIntensity = dialog.RainIntensity
            FSXE_Wx_influenced_Props.AloftWind = dialog.AloftWind
            FSXE_WxVariants.UpdateWxVariantsXml()
        End If
        dialog.Dispose()
    End Sub

    Private Sub FSXE_Main_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' The save prompt comes first, so settings and the install configuration are written after
        ' any save the user accepts.
        PromptSave()
        FSXE_Startup_Checks.WriteAppSettings()
        FSXE_Install_Config.WriteInstallConfig()
    End Sub

#End Region

#Region "Screens"

    Private Sub ShowScreen(ByVal screen As Control)
        ' The panel holds one screen at a time; the screen taken out stays in its field and can be
        ' added back later.
        pnl_screen.Controls.Clear()
        pnl_screen.Controls.Add(screen)
        currentScreen = screen
        ' Only the sounds screen leaves the preview boxes as they were; every other screen shows
        ' the texture preview and hides the sound preview.
        If screen IsNot soundsScreen Then FSXE_Engine.HideGlobalControls(True, False, False)
        ' Each time a screen is shown its routine runs again, so it shows the set loaded now, not
        ' the one loaded when it was last visible.
        ReloadScreen()
    End Sub

    ''' <summary>
    ''' Runs the shown screen's routine again, so that it shows the loaded set.
    ''' </summary>
    Friend Sub ReloadScreen()
        ' Until a screen has been shown there is nothing to reload, for example when a set is
        ' selected before the form has loaded.
        If currentScreen Is Nothing Then Return
        If currentScreen Is mainScreen Then mainScreen.LoadImages()
        If currentScreen Is skyScreen Then skyScreen.PopSelectedSky()
        If currentScreen Is cloudsScreen Then cloudsScreen.PopSelectedClouds()
        If currentScreen Is waterScreen Then waterScreen.PopSelectedWater()
        If currentScreen Is airportsScreen Then airportsScreen.PopSelectedAirport()
        If currentScreen Is roadsScreen Then roadsScreen.PopSelectedRoadAndRail()
        If currentScreen Is soundsScreen Then soundsScreen.PopSelectedLights()
        If currentScreen Is skyEditScreen Then skyEditScreen.PopSkyEdit()
        If currentScreen Is optionsScreen Then optionsScreen.setTooltips()
    End Sub

    ''' <summary>
    ''' The overview screen, shown first.
    ''' </summary>
    Private Sub btn_screen_main_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_screen_main.Click, Me.Load
        ' This handler also handles Me.Load, so the main screen is created and shown when the form
        ' first loads.
        If mainScreen Is Nothing Then mainScreen = New main_control
        ShowScreen(mainScreen)
    End Sub

    Private Sub btn_screen_sky_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_screen_sky.Click
        If skyScreen Is Nothing Then skyScreen = New sky_control
        ShowScreen(skyScreen)
    End Sub

    Private Sub btn_screen_clouds_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_screen_clouds.Click
        If cloudsScreen Is Nothing Then cloudsScreen = New clouds_control
        ShowScreen(cloudsScreen)
    End Sub

    Private Sub btn_screen_water_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_screen_water.Click
        If waterScreen Is Nothing Then waterScreen = New water_control
        ShowScreen(waterScreen)
    End Sub

    Private Sub btn_screen_airports_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_screen_airports.Click
        If airportsScreen Is Nothing Then airportsScreen = New airports_control
        ShowScreen(airportsScreen)
    End Sub

    Private Sub btn_screen_roads_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_screen_roads.Click
        If roadsScreen Is Nothing Then roadsScreen = New highways_control
        ShowScreen(roadsScreen)
    End Sub

    Private Sub btn_screen_sounds_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_screen_sounds.Click
        If soundsScreen Is Nothing Then soundsScreen = New sounds_control
        ShowScreen(soundsScreen)
    End Sub

    Private Sub btn_screen_skyEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_screen_skyEdit.Click
        If skyEditScreen Is Nothing Then skyEditScreen = New sky_edit
        ShowScreen(skyEditScreen)
    End Sub

    Private Sub btn_screen_options_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_screen_options.Click
        If optionsScreen Is Nothing Then optionsScreen = New options_control
        ShowScreen(optionsScreen)
    End Sub

#End Region

#Region "Slideshow"

    Private Sub ShowSlide(ByVal transition As Hifisim.ImageTransitionControl.TransitionTypes)
        ' currImageArrayPosn must already be a valid index into mImageArray when this runs.
        pic_large.ImageA = FSXE_Data_Class.mImageArray(FSXE_Data_Class.currImageArrayPosn)
        pic_large.TransitionType = transition
        pic_large.Go()
    End Sub

    Private Sub btn_ss_previous_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_ss_previous.Click
        ' A manual step stops any running slideshow first and then shows the image without a
        ' transition.
        StopSlideshow()
        ' Adding Length before Mod keeps the result non-negative: at position 0 of 5 images, (0 -
        ' 1 + 5) Mod 5 = 4, the last image.
        FSXE_Data_Class.currImageArrayPosn = (FSXE_Data_Class.currImageArrayPosn - 1 + FSXE_Data_Class.mImageArray.Length) Mod FSXE_Data_Class.mImageArray.Length
        ShowSlide(Hifisim.ImageTransitionControl.TransitionTypes.None)
    End Sub

    Private Sub btn_ss_next_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_ss_next.Click
        StopSlideshow()
        ' Stepping past the end wraps to the start: at position 4 of 5 images, (4 + 1) Mod 5 = 0.
        FSXE_Data_Class.currImageArrayPosn = (FSXE_Data_Class.currImageArrayPosn + 1) Mod FSXE_Data_Class.mImageArray.Length
        ShowSlide(Hifisim.ImageTransitionControl.TransitionTypes.None)
    End Sub

    Private Sub btn_ss_play_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_ss_play.Click
        If FSXE_Data_Class.bSlideShowRunning Then
            StopSlideshow()
        Else
            FSXE_Data_Class.bSlideShowRunning = True
            btn_ss_play.Text = "Stop"
            ' Each tick of mTimer, whose interval is timerInterval seconds, advances one image
            ' with the transition held in transType.
            FSXE_Data_Class.mTimer.Start()
        End If
    End Sub

    Private Sub mTimer_Tick(ByVal sender As Object, ByVal e As EventArgs)
        ' This uses the same wrap-around as the Next button, so the slideshow cycles without end.
        FSXE_Data_Class.currImageArrayPosn = (FSXE_Data_Class.currImageArrayPosn + 1) Mod FSXE_Data_Class.mImageArray.Length
        ShowSlide(FSXE_Data_Class.transType)
    End Sub

    Friend Sub StopSlideshow()
        ' The timer is stopped and the flag cleared together, so btn_ss_play_Click reads the
        ' correct state on its next press.
        FSXE_Data_Class.mTimer.Stop()
        FSXE_Data_Class.bSlideShowRunning = False
        btn_ss_play.Text = "Play"
    End Sub

#End Region

#Region "Sound preview"

    Private Sub btn_sound_play_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_sound_play.Click
        FSXE_Data_Class.mSoundPlay.AsyncPlayPreview(FSXE_Data_Class.mSoundArray(FSXE_Data_Class.currSoundArrayPosn))
        ' Stop is enabled only after a preview starts; the Stop handler and
        ' FSXE_Engine.disableSoundPreviewButtons turn it off again.
        btn_sound_stop.Enabled = True
    End Sub

    Private Sub btn_sound_stop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_sound_stop.Click
        FSXE_Data_Class.mSoundPlay.AsyncPlayStop()
        btn_sound_stop.Enabled = False
    End Sub

#End Region

End Class
