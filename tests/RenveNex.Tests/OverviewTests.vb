''' <summary>
''' Checks the main screen that fills the main window after start. Choosing a favourite in the main
''' window's combo box refreshes the screen's per-texture labels and wave thumbnail, and leaves the
''' installed-set label alone. The four tab buttons each show their own panel. The random button
''' switches to a different favourite on each click. Each test runs on the UI thread through OnUi
''' after StartProgram builds a fresh environment, and adds a second set, Variant B, through
''' CreateFullSet before picking it.
''' </summary>
Public Class OverviewTests

    <Fact>
    Public Sub Overview_shows_the_installed_set_and_the_loaded_sets_thumbnails()
        OnUi(Sub()
                 StartProgram()
                 FSXE_FullSetXml.CreateFullSet("Variant B", True)
                 Dim screen As main_control = FSXE_Engine.mainForm.pnl_screen.Controls(0)
                 Assert.Same(FSXE_Engine.mainForm.mainScreen, screen)
                 Assert.Equal("Current Installed Set: X Graphics Default", screen.lbl_CurrSet.Text)
                 Dim before As Image = screen.picWaves.Image
                 ' The item has to be in the list before SelectedItem can select it; that
                 ' selection change is what the label and thumbnail checks below depend on.
                 FSXE_Engine.mainForm.cbo_Favs.Items.Add("Variant B")
                 FSXE_Engine.mainForm.cbo_Favs.SelectedItem = "Variant B"
                 For Each name As String In {"lbl_cirrus", "lbl_skyNight", "lbl_flare", "lbl_Waves", "lbl_TropicalOceanHigh", "lbl_aptclutter", "lbl_rail", "lbl_halo", "lbl_thunderstorms"}
                     Assert.Equal("Variant B", ScreenTests.Find(screen, name).Text)
                 Next
                 Assert.NotSame(before, screen.picWaves.Image)
                 ' Loading a set only changes what is shown; the installed-set label still names
                 ' the default set.
                 Assert.Equal("Current Installed Set: X Graphics Default", screen.lbl_CurrSet.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Tab_buttons_show_one_panel_each()
        OnUi(Sub()
                 StartProgram()
                 Dim screen As main_control = FSXE_Engine.mainForm.mainScreen
                 Dim panels() As Panel = {screen.pnl_skyTab, screen.pnl_waterTab, screen.pnl_miscTab, screen.pnl_otherTab}
                 Dim tabs() As Button = {screen.btn_SkyTab, screen.btn_WaterTab, screen.btn_RoadsTab, screen.btn_OtherTab}
                 ' The order 1, 2, 3, 0 shows every tab once, ending on the first after it has
                 ' been hidden; after each click only the clicked tab's panel is visible and only
                 ' its button is disabled, with the roads button paired to pnl_miscTab.
                 For Each shown As Integer In {1, 2, 3, 0}
                     tabs(shown).PerformClick()
                     For i As Integer = 0 To 3
                         Assert.Equal(i = shown, panels(i).Visible)
                         Assert.Equal(i <> shown, tabs(i).Enabled)
                     Next
                 Next
                 Assert.False(screen.btn_create_backup_xml.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Random_button_loads_another_favourite()
        OnUi(Sub()
                 StartProgram()
                 Dim screen As main_control = FSXE_Engine.mainForm.mainScreen
                 screen.btn_random.PerformClick()
                 ' With only the default set among the favourites, the random button has no other
                 ' set to pick, so the selection stays on it.
                 Assert.Equal("X Graphics Default", FSXE_Data_Class.CurrSelName)
                 FSXE_FullSetXml.CreateFullSet("Variant B", True)
                 FSXE_FullSetXml.CreateFullSet("X Graphics Default", False)
                 ' PopFavourites refills the combo box, so both sets become candidates for the
                 ' random pick.
                 FSXE_Engine.mainForm.PopFavourites()
                 For i As Integer = 1 To 3
                     Dim before As String = FSXE_Data_Class.CurrSelName
                     screen.btn_random.PerformClick()
                     ' With exactly two favourites, each click must switch to the other one; the
                     ' sets here use the variant of their own name, so mSkyDay and its label must
                     ' then equal the loaded set's name.
                     Assert.NotEqual(before, FSXE_Data_Class.CurrSelName)
                     Assert.Equal(FSXE_Data_Class.CurrSelName, FSXE_Texture_Set_Props.mSkyDay)
                     Assert.Equal(FSXE_Data_Class.CurrSelName, screen.lbl_skyDay.Text)
                 Next
             End Sub)
    End Sub

End Class
