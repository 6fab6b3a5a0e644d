Imports System.Xml

Public Class MainWindowTests

    ''' <summary>
    ''' Reads one variant file from the program's library folder
    ''' AppPath\Data\&lt;folder&gt;\&lt;variant&gt;, so it can be compared with the copy an install
    ''' made.
    ''' </summary>
    Private Shared Function LibraryFile(ByVal folder As String, ByVal variantName As String, ByVal fileName As String) As Byte()
        Return File.ReadAllBytes(Native(FSXE_Data_Class.AppPath & "\Data\" & folder & "\" & variantName & "\" & fileName))
    End Function

    ''' <summary>
    ''' With cloudOutput 1, cumulus01 is compressed: 74 + 87376 bytes for levels 256 down to 4. With
    ''' cloudOutput 0 it is 32-bit down to 1×1: 74 + 4 × 87381 = 349598, with compression field 0.
    ''' </summary>
    <Theory>
    <InlineData(1, &H35545844, 87450)>
    <InlineData(0, 0, 349598)>
    Public Sub Install_copies_the_sets_files_builds_cumulus01_and_records_the_installed_set(ByVal cloudOutput As Integer, ByVal compression As Integer, ByVal length As Integer)
        OnUi(Sub()
                 StartProgram()
                 FSXE_FullSetXml.CreateFullSet("Variant B", True)
                 FSXE_Engine.mainForm.PopFavourites()
                 ' The set selected in the list is the one Install puts in place.
                 FSXE_Engine.mainForm.cbo_Favs.SelectedItem = "Variant B"
                 FSXE_Data_Class.cloudOutput = cloudOutput
                 Install()
                 ' A successful install leaves the string "True" in fResult, and CurrName names
                 ' the installed set.
                 Assert.Equal("True", FSXE_Data_Class.fResult)
                 Assert.Equal("Variant B", FSXE_Data_Class.CurrName)
                 Assert.Equal(LibraryFile("Road_And_Rail\Road", "Variant B", "hiway_1_lane_su.bmp"), File.ReadAllBytes(Native(SimDir & "Scenery\World\Texture\hiway_1_lane_su.bmp")))
                 Assert.Equal(LibraryFile("Lightning_And_Flare\Flare", "Variant B", "flare3.bmp"), File.ReadAllBytes(Native(SimDir & "Texture\flare3.bmp")))
                 Dim cloud() As Byte = File.ReadAllBytes(Native(SimDir & "Texture\cumulus01.bmp"))
                 Assert.Equal(length, cloud.Length)
                 ' Offset 18 is the bitmap width, which is 256 in both modes.
                 Assert.Equal(256, BitConverter.ToInt32(cloud, 18))
                 Assert.Equal(compression, BitConverter.ToInt32(cloud, 30))
             End Sub)
    End Sub

    <Fact>
    Public Sub Install_with_a_file_missing_from_the_library_reports_the_error()
        OnUi(Sub()
                 StartProgram()
                 ' Removes from the library a file that the default variant needs.
                 File.Delete(Native(FSXE_Data_Class.AppPath & "\Data\Road_And_Rail\Railroad\X Graphics Default\railroadsu.bmp"))
                 ' A marker value, so the test can show that a failed install leaves CurrName
                 ' unchanged.
                 FSXE_Data_Class.CurrName = "none"
                 Dim messages As List(Of String) = Install()
                 Assert.NotEqual("True", FSXE_Data_Class.fResult)
                 ' One of the messages must name the missing file.
                 Assert.Contains(messages, Function(m) m.Contains("railroadsu.bmp"))
                 Assert.Equal("none", FSXE_Data_Class.CurrName)
             End Sub)
    End Sub

    <Fact>
    Public Sub After_an_install_the_simulator_is_started_and_the_program_closes_when_set()
        OnUi(Sub()
                 StartProgram()
                 ' When run, this fsx.exe appends to fsx_started.txt beside itself, so that file's
                 ' appearance shows the simulator was started.
                 File.Copy(Path.Combine(Application.StartupPath, "fsx.exe"), Native(SimDir & "fsx.exe"))
                 FSXE_Data_Class.bLaunchFSXAfterThemeInstall = True
                 FSXE_Data_Class.bCloseOnFSXLaunch = True
                 Try
                     Install()
                     ' The started process runs on its own, so the test polls until the file
                     ' appears.
                     Assert.True(WaitFor(Function() File.Exists(Native(SimDir & "fsx_started.txt"))))
                     Assert.False(FSXE_Engine.mainForm.Visible)
                 Finally
                     FSXE_Data_Class.bLaunchFSXAfterThemeInstall = False
                     FSXE_Data_Class.bCloseOnFSXLaunch = False
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub Save_save_as_and_delete_change_the_sets_and_the_list()
        OnUi(Sub()
                 StartProgram()
                 Dim main As FSXE_Main = FSXE_Engine.mainForm
                 FSXE_Texture_Set_Props.mSun = "Variant B"
                 FSXE_Texture_Set_Props.IsDirty = True
                 ' Saving writes the current picks into the set's data.xml and clears IsDirty.
                 main.btn_save.PerformClick()
                 Assert.False(FSXE_Texture_Set_Props.IsDirty)
                 Assert.Contains("<variant>Variant B</variant>", File.ReadAllText(FSXE_Data_Class.FSXEAppData & "\sets\X Graphics Default\data.xml"))

                 ' An empty name creates no set, so the list keeps its single entry.
                 Answering(True, Sub() main.btn_saveAs.PerformClick(), "")
                 Assert.Equal(1, main.cbo_Favs.Items.Count)

                 ' A real name creates sets\Mine\data.xml and selects the new set.
                 Answering(True, Sub() main.btn_saveAs.PerformClick(), "Mine")
                 Assert.True(File.Exists(FSXE_Data_Class.FSXEAppData & "\sets\Mine\data.xml"))
                 Assert.Equal("Mine", main.cbo_Favs.SelectedItem)
                 Assert.Equal("Mine", FSXE_Data_Class.CurrSelName)

                 ' Answering no keeps the folder. Answering yes deletes it, and the selection
                 ' falls back to the default set.
                 Answering(False, Sub() main.btn_delete.PerformClick())
                 Assert.True(Directory.Exists(FSXE_Data_Class.FSXEAppData & "\sets\Mine"))
                 Answering(True, Sub() main.btn_delete.PerformClick())
                 Assert.False(Directory.Exists(FSXE_Data_Class.FSXEAppData & "\sets\Mine"))
                 Assert.Equal({"X Graphics Default"}, main.cbo_Favs.Items.Cast(Of String))
                 Assert.Equal("X Graphics Default", FSXE_Data_Class.CurrSelName)
             End Sub)
    End Sub

    <Fact>
    Public Sub Unsaved_changes_are_saved_when_the_user_says_yes_before_another_set_loads()
        OnUi(Sub()
                 StartProgram()
                 FSXE_FullSetXml.CreateFullSet("Variant B", True)
                 FSXE_FullSetXml.CreateFullSet("X Graphics Default", False)
                 FSXE_Engine.mainForm.PopFavourites()
                 FSXE_Texture_Set_Props.mMoon = "Variant B"
                 FSXE_Texture_Set_Props.IsDirty = True
                 ' Changing the selection with unsaved changes asks exactly once. Answering yes
                 ' saves the current set before Variant B loads, and mMoon then holds the loaded
                 ' set's value.
                 Dim asked As List(Of String) = Answering(True, Sub() FSXE_Engine.mainForm.cbo_Favs.SelectedItem = "Variant B")
                 Assert.Single(asked)
                 Assert.Contains("<variant>Variant B</variant>", File.ReadAllText(FSXE_Data_Class.FSXEAppData & "\sets\X Graphics Default\data.xml"))
                 Assert.Equal("Variant B", FSXE_Texture_Set_Props.mMoon)
             End Sub)
    End Sub

    <Fact>
    Public Sub Randomize_picks_existing_variants_and_marks_the_set_changed()
        OnUi(Sub()
                 StartProgram()
                 ' After randomizing, the set is marked changed and each sampled pick must be a
                 ' name from Variants.
                 FSXE_Engine.mainForm.btn_randomize.PerformClick()
                 Assert.True(FSXE_Texture_Set_Props.IsDirty)
                 For Each picked As String In {FSXE_Texture_Set_Props.mSun, FSXE_Texture_Set_Props.mWaterWave, FSXE_Texture_Set_Props.mRwyAsphalt, FSXE_Texture_Set_Props.mThunderstorm, FSXE_Texture_Set_Props.mRoads}
                     Assert.Contains(picked, Variants)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub Settings_written_at_close_are_read_back()
        OnUi(Sub()
                 StartProgram()
                 FSXE_Data_Class.transType = Hifisim.ImageTransitionControl.TransitionTypes.Spin
                 FSXE_Data_Class.timerInterval = 7
                 FSXE_Data_Class.cloudSize = 512
                 FSXE_Data_Class.ignoreSave = True
                 FSXE_Data_Class.CurrName = "Installed"
                 ' Closing the form writes the settings. The overwrites that follow make sure
                 ' PopAppSettings has to read the saved values back.
                 FSXE_Engine.mainForm.Close()
                 FSXE_Data_Class.transType = Hifisim.ImageTransitionControl.TransitionTypes.None
                 FSXE_Data_Class.timerInterval = 0
                 FSXE_Data_Class.cloudSize = 0
                 FSXE_Data_Class.ignoreSave = False
                 FSXE_Data_Class.CurrName = Nothing
                 FSXE_Startup_Checks.PopAppSettings()
                 Assert.Equal(Hifisim.ImageTransitionControl.TransitionTypes.Spin, FSXE_Data_Class.transType)
                 Assert.Equal(7, FSXE_Data_Class.timerInterval)
                 Assert.Equal(512, FSXE_Data_Class.cloudSize)
                 Assert.True(FSXE_Data_Class.ignoreSave)
                 Assert.Equal("Installed", FSXE_Data_Class.CurrName)
                 ' FSXPath comes back as well, equal to the simulator folder these tests use.
                 Assert.Equal(SimDir, FSXE_Data_Class.FSXPath)
                 ' ignoreSave is shared, so it is cleared to keep later tests from skipping saves.
                 FSXE_Data_Class.ignoreSave = False
             End Sub)
    End Sub

End Class
