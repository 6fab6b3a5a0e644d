''' <summary>
''' The main window: the saved sets, the screen area with a button per screen, the texture and
''' sound previews and the slideshow over the screenshots.
''' </summary>
Public Class FSXE_Main

    Friend skyScreen As sky_control
    Friend cloudsScreen As clouds_control
    Friend airportsScreen As airports_control
    Friend roadsScreen As highways_control
    Friend soundsScreen As sounds_control
    Friend skyEditScreen As sky_edit
    Private currentScreen As Control

    Public Sub New()
        InitializeComponent()
        AddHandler FSXE_Data_Class.mTimer.Tick, AddressOf mTimer_Tick
        btn_install.Enabled = FSXE_Data_Class.installConfigTrueCount > 0
    End Sub

    ''' <summary>
    ''' Lists the saved sets (the folders under FSXEAppData\sets) and selects CurrSelName.
    ''' </summary>
    Public Sub PopFavourites()
        FSXE_Data_Class.bMainLoading = True
        cbo_Favs.Items.Clear()
        For Each setFolder As String In IO.Directory.GetDirectories(FSXE_Data_Class.FSXEAppData & "\sets")
            cbo_Favs.Items.Add(IO.Path.GetFileName(setFolder.Replace("\"c, "/"c)))
        Next
        cbo_Favs.SelectedItem = FSXE_Data_Class.CurrSelName
        FSXE_Data_Class.bMainLoading = False
    End Sub

    Private Sub cbo_Favs_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbo_Favs.SelectedIndexChanged
        If FSXE_Data_Class.bMainLoading Or cbo_Favs.SelectedIndex < 0 Then Return
        FSXE_Data_Class.CurrSelName = cbo_Favs.SelectedItem.ToString
        FSXE_Texture_Set_Functions.PopCurrSetDetails()
        ReloadScreen()
    End Sub

#Region "Screens"

    Private Sub ShowScreen(ByVal screen As Control)
        pnl_screen.Controls.Clear()
        pnl_screen.Controls.Add(screen)
        currentScreen = screen
        If screen IsNot soundsScreen Then FSXE_Engine.HideGlobalControls(True, False, False)
        ReloadScreen()
    End Sub

    ''' <summary>
    ''' Runs the shown screen's routine again, so that it shows the loaded set.
    ''' </summary>
    Friend Sub ReloadScreen()
        If currentScreen Is Nothing Then Return
        If currentScreen Is skyScreen Then skyScreen.PopSelectedSky()
        If currentScreen Is cloudsScreen Then cloudsScreen.PopSelectedClouds()
        If currentScreen Is airportsScreen Then airportsScreen.PopSelectedAirport()
        If currentScreen Is roadsScreen Then roadsScreen.PopSelectedRoadAndRail()
        If currentScreen Is soundsScreen Then soundsScreen.PopSelectedLights()
        If currentScreen Is skyEditScreen Then skyEditScreen.PopSkyEdit()
    End Sub

    Private Sub btn_screen_sky_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_screen_sky.Click
        If skyScreen Is Nothing Then skyScreen = New sky_control
        ShowScreen(skyScreen)
    End Sub

    Private Sub btn_screen_clouds_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_screen_clouds.Click
        If cloudsScreen Is Nothing Then cloudsScreen = New clouds_control
        ShowScreen(cloudsScreen)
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

#End Region

#Region "Slideshow"

    Private Sub ShowSlide(ByVal transition As Hifisim.ImageTransitionControl.TransitionTypes)
        pic_large.ImageA = FSXE_Data_Class.mImageArray(FSXE_Data_Class.currImageArrayPosn)
        pic_large.TransitionType = transition
        pic_large.Go()
    End Sub

    Private Sub btn_ss_previous_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_ss_previous.Click
        StopSlideshow()
        FSXE_Data_Class.currImageArrayPosn = (FSXE_Data_Class.currImageArrayPosn - 1 + FSXE_Data_Class.mImageArray.Length) Mod FSXE_Data_Class.mImageArray.Length
        ShowSlide(Hifisim.ImageTransitionControl.TransitionTypes.None)
    End Sub

    Private Sub btn_ss_next_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_ss_next.Click
        StopSlideshow()
        FSXE_Data_Class.currImageArrayPosn = (FSXE_Data_Class.currImageArrayPosn + 1) Mod FSXE_Data_Class.mImageArray.Length
        ShowSlide(Hifisim.ImageTransitionControl.TransitionTypes.None)
    End Sub

    Private Sub btn_ss_play_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_ss_play.Click
        If FSXE_Data_Class.bSlideShowRunning Then
            StopSlideshow()
        Else
            FSXE_Data_Class.bSlideShowRunning = True
            btn_ss_play.Text = "Stop"
            FSXE_Data_Class.mTimer.Start()
        End If
    End Sub

    Private Sub mTimer_Tick(ByVal sender As Object, ByVal e As EventArgs)
        FSXE_Data_Class.currImageArrayPosn = (FSXE_Data_Class.currImageArrayPosn + 1) Mod FSXE_Data_Class.mImageArray.Length
        ShowSlide(FSXE_Data_Class.transType)
    End Sub

    Friend Sub StopSlideshow()
        FSXE_Data_Class.mTimer.Stop()
        FSXE_Data_Class.bSlideShowRunning = False
        btn_ss_play.Text = "Play"
    End Sub

#End Region

#Region "Sound preview"

    Private Sub btn_sound_play_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_sound_play.Click
        FSXE_Data_Class.mSoundPlay.AsyncPlayPreview(FSXE_Data_Class.mSoundArray(FSXE_Data_Class.currSoundArrayPosn))
        btn_sound_stop.Enabled = True
    End Sub

    Private Sub btn_sound_stop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_sound_stop.Click
        FSXE_Data_Class.mSoundPlay.AsyncPlayStop()
        btn_sound_stop.Enabled = False
    End Sub

#End Region

End Class
