Imports Microsoft.Win32

''' <summary>
''' Starts the program: data folders, splash and licence check, then (behind the licence) the
''' start-up checks and the main window. The members the screens share are here too.
''' </summary>
Public Class FSXE_Engine

    Public Shared mainForm As FSXE_Main
    Public Shared mSplash As FSXESplash

    ''' <summary>
    ''' Raised when the program closes; the host form closes itself on it.
    ''' </summary>
    Public Event FSXE_Closing()

    Public Sub New(ByVal DPIX As Single)

        FSXE_Data_Class.currDPIValue = DPIX
        FSXE_Data_Class.autoScaleSize = DPIX / 96
        FSXE_Data_Class.AppPath = Application.StartupPath
        FSXE_Data_Class.FSXEAppData = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\RenveNex"
        IO.Directory.CreateDirectory(FSXE_Data_Class.FSXEAppData)
        ' Backups and their file list are kept in the data folder.
        FSXE_Data_Class.FSXEBackupAppData = FSXE_Data_Class.FSXEAppData
        Registry.CurrentUser.CreateSubKey("Software\HiFi\RenveNex").Close()
        If Not IO.File.Exists(FSXE_Data_Class.FSXEAppData & "\config.xml") Then
            IO.File.Copy(FSXE_Data_Class.AppPath & "\config.xml", FSXE_Data_Class.FSXEAppData & "\config.xml")
        End If

        mSplash = New FSXESplash
        mSplash.Show()
        mSplash.Refresh()

        If License.Verify() Then
            StartBehindLicence()
        Else
            mSplash.Close()
            ' The host attaches its handler only after New returns, so the event is raised from
            ' the message loop.
            Dim closeTimer As New Timer With {.Interval = 1}
            AddHandler closeTimer.Tick, Sub()
                                            closeTimer.Stop()
                                            RaiseEvent FSXE_Closing()
                                        End Sub
            closeTimer.Start()
        End If

    End Sub

    ''' <summary>
    ''' For the tests, which begin behind the licence.
    ''' </summary>
    Friend Sub New()
    End Sub

    ''' <summary>
    ''' Everything after a valid licence: settings, start-up checks, the selected set and the main
    ''' window.
    ''' </summary>
    Friend Sub StartBehindLicence()

        FSXE_Startup_Checks.PopAppSettings()
        FSXE_Startup_Checks.StartupChecks()
        If FSXE_Data_Class.bASXFileValid Then FSXE_Wx_Influenced.GetWeatherData()

        FSXE_Data_Class.mTimer = New Timer With {.Interval = FSXE_Data_Class.timerInterval * 1000}

        FSXE_Data_Class.CurrSelName = FSXE_Data_Class.CurrName
        FSXE_Texture_Set_Functions.PopCurrSetDetails()

        mainForm = New FSXE_Main
        AddHandler mainForm.FormClosed, Sub() RaiseEvent FSXE_Closing()
        mainForm.PopFavourites()
        mainForm.Show()

        mSplash.Close()

    End Sub

    ''' <summary>
    ''' Stops a running slideshow; its buttons are enabled only when there is more than one image.
    ''' </summary>
    Public Shared Sub disableSSButtons()
        mainForm.StopSlideshow()
        Dim several As Boolean = FSXE_Data_Class.mImageArray IsNot Nothing AndAlso FSXE_Data_Class.mImageArray.Length > 1
        mainForm.btn_ss_previous.Enabled = several
        mainForm.btn_ss_next.Enabled = several
        mainForm.btn_ss_play.Enabled = several
    End Sub

    ''' <summary>
    ''' Stops a preview that is playing; play is enabled only when the preview file exists.
    ''' </summary>
    Public Shared Sub disableSoundPreviewButtons()
        If FSXE_Data_Class.mSoundPlay IsNot Nothing Then FSXE_Data_Class.mSoundPlay.AsyncPlayStop()
        mainForm.btn_sound_stop.Enabled = False
        mainForm.btn_sound_play.Enabled = FSXE_Data_Class.mSoundArray IsNot Nothing AndAlso IO.File.Exists(FSXE_Data_Class.mSoundArray(FSXE_Data_Class.currSoundArrayPosn))
    End Sub

    ''' <summary>
    ''' Shows lbl_texture_01 up to lbl_texture_(count) and hides the rest.
    ''' </summary>
    Public Shared Sub HideTextureTypeLabels(ByVal count As Integer)
        For i As Integer = 1 To 12
            TextureTypeLabel(i).Visible = i <= count
        Next
    End Sub

    ''' <summary>
    ''' The main window's label lbl_texture_(number).
    ''' </summary>
    Public Shared Function TextureTypeLabel(ByVal number As Integer) As Label
        Return mainForm.Controls.Find("lbl_texture_" & number.ToString("00"), True)(0)
    End Function

    Public Shared Sub HideGlobalControls(ByVal textures As Boolean, ByVal sounds As Boolean, ByVal third As Boolean)
        mainForm.gb_texturePreview.Visible = textures
        mainForm.gb_soundPreview.Visible = sounds
    End Sub

End Class
