Imports System.Xml

Public Class StartTests

    <Fact>
    Public Sub Start_ends_at_the_refused_licence_and_closes_the_host()
        OnUi(Sub()
                 ' The engine is built without StartProgram; a fresh XDG_CONFIG_HOME makes it
                 ' create its data folder in a new temp folder, which the later StartsWith check
                 ' confirms.
                 Dim configHome As String = Path.Combine(Path.GetTempPath(), "renvenex-" & Guid.NewGuid().ToString("N"))
                 Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", configHome)
                 ' Clearing mainForm first lets the final check show that the refused start never
                 ' builds a main window.
                 FSXE_Engine.mainForm = Nothing
                 Dim closing As Boolean = False
                 Dim engine As FSXE_Engine = Nothing
                 ' Answering cancels the licence entry window and acknowledges every message box;
                 ' one of those messages must report the invalid key.
                 Dim messages As List(Of String) = Answering(True, Sub() engine = New FSXE_Engine(120))
                 Assert.Contains(messages, Function(m) m.Contains("license key is invalid"))
                 ' The handler is attached only after the constructor returns, so the closing has
                 ' to come later from the message loop, which WaitFor pumps for up to five
                 ' seconds.
                 AddHandler engine.FSXE_Closing, Sub() closing = True
                 Assert.True(WaitFor(Function() closing, 5))
                 Assert.Equal(1.25F, FSXE_Data_Class.autoScaleSize)
                 Assert.True(File.Exists(FSXE_Data_Class.FSXEAppData & "\config.xml"))
                 Assert.StartsWith(configHome, FSXE_Data_Class.FSXEAppData)
                 Assert.Null(FSXE_Engine.mainForm)
                 Assert.False(FSXE_Engine.mSplash.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Start_behind_the_licence_creates_the_data_files_and_shows_the_main_window()
        OnUi(Sub()
                 ' StartProgram runs the program's full start behind the licence on fresh temp
                 ' folders.
                 StartProgram()
                 Dim data As String = FSXE_Data_Class.FSXEAppData
                 Dim defaultSet As New XmlDocument
                 defaultSet.Load(data & "\sets\X Graphics Default\data.xml")
                 Dim categories = defaultSet.DocumentElement.ChildNodes.Cast(Of XmlNode).Select(Function(n) n.LocalName)
                 ' The default set's data.xml must list exactly these ten categories in this
                 ' order.
                 Assert.Equal({"Airports", "Lights", "Sounds", "Cirrus_Clouds", "Solid_Clouds", "Roads_And_Rail", "Sun_And_Moon", "Lightning_And_Flare", "Sky", "Water"}, categories)
                 Assert.True(File.Exists(data & "\backup.xml"))
                 Assert.True(File.Exists(data & "\WxVariants.xml"))
                 Assert.True(File.Exists(data & "\installConfig.xml"))
                 ' The initial backup must hold byte-for-byte copies of the simulator's files,
                 ' checked here on cumulus01.bmp.
                 Assert.Equal(File.ReadAllBytes(SimDir & "Texture\cumulus01.bmp"), File.ReadAllBytes(data & "\backups\initial_backup\texture\cumulus01.bmp"))
                 Assert.True(FSXE_Engine.mainForm.Visible)
                 ' After a fresh start the favourites hold only the default set, and its variants
                 ' are loaded, as mSun shows.
                 Assert.Equal({"X Graphics Default"}, FSXE_Engine.mainForm.cbo_Favs.Items.Cast(Of String))
                 Assert.Equal("X Graphics Default", FSXE_Texture_Set_Props.mSun)
                 Assert.False(FSXE_Engine.mSplash.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Start_with_settings_that_lack_keys_takes_their_defaults()
        OnUi(Sub()
                 ' The callback removes three keys from config.xml before it is saved and clears
                 ' CurrName; the start must still reach the main window, with ignoreSave off and a
                 ' 5000 ms slideshow interval.
                 StartProgram(Sub(config)
                                  For Each key As String In {"CurrInstalledSet", "IgnoreSave", "SlideshowInterval"}
                                      Dim setting As XmlNode = config.SelectSingleNode("/configuration/appSettings/add[@key='" & key & "']")
                                      setting.ParentNode.RemoveChild(setting)
                                  Next
                                  FSXE_Data_Class.CurrName = Nothing
                              End Sub)
                 Assert.True(FSXE_Engine.mainForm.Visible)
                 Assert.False(FSXE_Data_Class.ignoreSave)
                 Assert.Equal(5000, FSXE_Data_Class.mTimer.Interval)
             End Sub)
    End Sub

    <Fact>
    Public Sub Choosing_a_set_loads_its_variants()
        OnUi(Sub()
                 StartProgram()
                 FSXE_FullSetXml.CreateFullSet("Variant B", True)
                 FSXE_FullSetXml.CreateFullSet("X Graphics Default", False)
                 FSXE_Engine.mainForm.PopFavourites()
                 ' Selecting the set in the combo box sets CurrSelName and loads that set's
                 ' variants into the texture properties; two of them are sampled.
                 FSXE_Engine.mainForm.cbo_Favs.SelectedItem = "Variant B"
                 Assert.Equal("Variant B", FSXE_Data_Class.CurrSelName)
                 Assert.Equal("Variant B", FSXE_Texture_Set_Props.mWaterReflection)
                 Assert.Equal("Variant B", FSXE_Texture_Set_Props.mRwyAsphalt)
             End Sub)
    End Sub

    <Fact>
    Public Sub FullSetXml_writes_a_set_that_loads_back_and_UpdateSetXmls_keeps_each_sets_variants()
        OnUi(Sub()
                 StartProgram()
                 FSXE_FullSetXml.CreateFullSet("Variant B", True)
                 FSXE_Texture_Set_Props.mSun = "changed in memory"
                 FSXE_Data_Class.CurrSelName = "Variant B"
                 ' PopCurrSetDetails reloads the properties from the XML of the set named in
                 ' CurrSelName, overwriting the in-memory change, and builds each path under
                 ' AppPath's Data folder.
                 FSXE_Texture_Set_Functions.PopCurrSetDetails()
                 Assert.Equal("Variant B", FSXE_Texture_Set_Props.mSun)
                 Assert.Equal(FSXE_Data_Class.AppPath & "\Data\Sun_And_Moon\Sun\", FSXE_Texture_Set_Props.mSunPath)

                 FSXE_Data_Class.CurrSelName = "X Graphics Default"
                 ' UpdateSetXmls must leave CurrSelName as it found it; reloading each set
                 ' afterwards shows that every set file still names its own variants.
                 FSXE_FullSetXml.UpdateSetXmls()
                 Assert.Equal("X Graphics Default", FSXE_Data_Class.CurrSelName)
                 For Each setName As String In {"Variant B", "X Graphics Default"}
                     FSXE_Data_Class.CurrSelName = setName
                     FSXE_Texture_Set_Functions.PopCurrSetDetails()
                     Assert.Equal(setName, FSXE_Texture_Set_Props.mWaterWave)
                     Assert.Equal(setName, FSXE_Texture_Set_Props.mCumulus)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub Slideshow_steps_through_the_screenshots_and_is_off_for_one_image()
        OnUi(Sub()
                 StartProgram()
                 Dim main As FSXE_Main = FSXE_Engine.mainForm
                 ' The image array and position are set by hand, so the slideshow runs on three
                 ' small images instead of screenshots.
                 FSXE_Data_Class.mImageArray = {SmallImage("a"), SmallImage("b"), SmallImage("c")}
                 FSXE_Data_Class.currImageArrayPosn = 0
                 ' With more than one image, disableSSButtons enables next, previous and play.
                 FSXE_Engine.disableSSButtons()
                 Assert.True(main.btn_ss_next.Enabled And main.btn_ss_previous.Enabled And main.btn_ss_play.Enabled)
                 main.btn_ss_next.PerformClick()
                 Assert.Equal(1, FSXE_Data_Class.currImageArrayPosn)
                 Assert.Same(FSXE_Data_Class.mImageArray(1), main.pic_large.Image)
                 main.btn_ss_previous.PerformClick()
                 ' Two previous clicks from position 1 go to 0 and then wrap to the last image, 2.
                 main.btn_ss_previous.PerformClick()
                 Assert.Equal(2, FSXE_Data_Class.currImageArrayPosn)
                 FSXE_Data_Class.mTimer.Interval = 3000
                 main.btn_ss_play.PerformClick()
                 ' With a 3000 ms interval, play's first tick moves on from 2 and wraps to 0
                 ' within WaitFor's default 30 seconds; the picture gets up to two more seconds to
                 ' show image 0.
                 Assert.True(WaitFor(Function() FSXE_Data_Class.currImageArrayPosn <> 2))
                 Assert.Equal(0, FSXE_Data_Class.currImageArrayPosn)
                 Assert.True(WaitFor(Function() main.pic_large.Image Is FSXE_Data_Class.mImageArray(0), 2))
                 ' A second click on play stops the timer.
                 main.btn_ss_play.PerformClick()
                 Assert.False(FSXE_Data_Class.mTimer.Enabled)
                 FSXE_Data_Class.mImageArray = {SmallImage("a")}
                 ' With a single image the buttons are all disabled and the slideshow is marked as
                 ' not running.
                 FSXE_Engine.disableSSButtons()
                 Assert.False(FSXE_Data_Class.bSlideShowRunning)
                 Assert.False(main.btn_ss_next.Enabled Or main.btn_ss_previous.Enabled Or main.btn_ss_play.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub ImageTransitionControl_shows_the_new_image_at_once_or_when_the_sequence_ends()
        OnUi(Sub()
                 Dim form As New Form
                 ' The control is tested on its own form: the first Go shows ImageA at once, and
                 ' for Fade and BarnDoor, Go leaves the old image showing and swaps to ImageA when
                 ' the sequence ends, within five seconds.
                 Dim control As New Hifisim.ImageTransitionControl With {.Size = New Size(64, 64)}
                 form.Controls.Add(control)
                 form.Show()
                 Dim first As Bitmap = SmallImage("first"), second As Bitmap = SmallImage("second")
                 control.ImageA = first
                 control.Go()
                 Assert.Same(first, control.Image)
                 For Each transition In {Hifisim.ImageTransitionControl.TransitionTypes.Fade, Hifisim.ImageTransitionControl.TransitionTypes.BarnDoor}
                     control.TransitionType = transition
                     ' ImageA alternates between the two bitmaps, so each transition has a
                     ' different image to move to.
                     control.ImageA = If(control.Image Is first, second, first)
                     Dim shown As Image = control.Image
                     control.Go()
                     Assert.Same(shown, control.Image)
                     Assert.True(WaitFor(Function() control.Image Is control.ImageA, 5))
                 Next
                 form.Close()
             End Sub)
    End Sub

End Class
