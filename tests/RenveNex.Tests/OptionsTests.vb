Imports System.Xml

Public Class OptionsTests

    ''' <summary>
    ''' Opens the options screen through its button and hands it back as options_control.
    ''' </summary>
    Private Shared Function ShowOptions() As options_control
        Return ScreenTests.ShowScreen("btn_screen_options")
    End Function

    <Fact>
    Public Sub A_cleared_install_option_leaves_its_files_out_of_the_install()
        OnUi(Sub()
                 StartProgram()
                 Dim options As options_control = ShowOptions()
                 ' Opens the tab that holds the per-category install check boxes.
                 options.btn_AdvancedSaveTab.PerformClick()
                 Dim count As Integer = FSXE_Data_Class.installConfigTrueCount
                 ' Clearing one box turns InstallRail off and lowers the count of chosen options
                 ' by exactly one.
                 options.chk_Rail.Checked = False
                 Assert.False(FSXE_Install_Props.InstallRail)
                 Assert.Equal(count - 1, FSXE_Data_Class.installConfigTrueCount)
                 ' The simulator's railroad texture before the install, kept to show afterwards
                 ' that the install left it alone.
                 Dim original() As Byte = File.ReadAllBytes(Native(SimDir & "Scenery\World\Texture\railroadsu.bmp"))
                 FSXE_FullSetXml.CreateFullSet("Variant B", True)
                 FSXE_Data_Class.CurrSelName = "Variant B"
                 Install()
                 Assert.Equal("True", FSXE_Data_Class.fResult)
                 Assert.Equal(original, File.ReadAllBytes(Native(SimDir & "Scenery\World\Texture\railroadsu.bmp")))
                 ' A category that is still chosen is installed from Variant B.
                 Assert.Equal(File.ReadAllBytes(Native(FSXE_Data_Class.AppPath & "\Data\Road_And_Rail\Road\Variant B\hiway_1_lane_su.bmp")), File.ReadAllBytes(Native(SimDir & "Scenery\World\Texture\hiway_1_lane_su.bmp")))

                 ' With no option chosen the install button is disabled, and choosing all enables
                 ' it again.
                 options.btn_DeslectAll.PerformClick()
                 Assert.Equal(0, FSXE_Data_Class.installConfigTrueCount)
                 Assert.False(FSXE_Engine.mainForm.btn_install.Enabled)
                 options.btn_SelectAll.PerformClick()
                 Assert.True(FSXE_Engine.mainForm.btn_install.Enabled)
                 ' Restores the rail option so the shared setting does not carry into other tests.
                 options.chk_Rail.Checked = True
             End Sub)
    End Sub

    <Fact>
    Public Sub Create_backup_copies_the_simulator_files_and_restore_puts_them_back()
        OnUi(Sub()
                 StartProgram()
                 Dim options As options_control = ShowOptions()
                 Dim simFile As String = Native(SimDir & "Effects\texture\fx_flash.bmp")
                 Dim original() As Byte = File.ReadAllBytes(simFile)
                 ' The backup name uses day, month and year without zero padding.
                 Dim backupName As String = "backup-" & DateAndTime.Day(Now) & "-" & Month(Now) & "-" & Year(Now)
                 Answering(True, Sub() options.btn_create_backup.PerformClick())
                 ' The simulator folder Effects\texture is stored in the backup under the
                 ' lower-case name effects_texture.
                 Assert.Equal(original, File.ReadAllBytes(Native(FSXE_Data_Class.FSXEAppData & "\backups\" & backupName & "\effects_texture\fx_flash.bmp")))
                 Assert.Contains(backupName, options.cbo_backup.Items.Cast(Of String))

                 ' Changes the simulator file so the restore has something to put back.
                 File.WriteAllText(simFile, "changed")
                 options.cbo_backup.SelectedItem = backupName
                 Dim messages As List(Of String) = Answering(True, Sub() options.btn_restore_backup.PerformClick())
                 Assert.Contains(messages, Function(m) m.Contains("successfully restored"))
                 Assert.Equal(original, File.ReadAllBytes(simFile))
                 ' No message window may still be visible after the restore.
                 Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is FSXE_Msg AndAlso f.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Check_files_reports_a_missing_file_once_per_check()
        OnUi(Sub()
                 StartProgram()
                 Dim options As options_control = ShowOptions()
                 ' Deletes one library file from Variant B's railroad.
                 File.Delete(Native(FSXE_Data_Class.AppPath & "\Data\Road_And_Rail\Railroad\Variant B\railroadsu.bmp"))
                 ' Both runs must report 1, so the count starts over on each check instead of
                 ' adding up.
                 For check As Integer = 1 To 2
                     Dim messages As List(Of String) = Answering(True, Sub() options.btn_ValidateFiles.PerformClick())
                     Assert.Contains(messages, Function(m) m.Contains("There are 1 files missing"))
                 Next
                 ' A variation without its large screenshots folder counts as one more.
                 Directory.Delete(Native(FSXE_Data_Class.AppPath & "\Data\Road_And_Rail\Road\Variant B\screenshots\large"), True)
                 Assert.Contains(Answering(True, Sub() options.btn_ValidateFiles.PerformClick()), Function(m) m.Contains("There are 2 files missing"))
                 ' The check writes missingFileListLog.txt, which then appears in the log list.
                 Assert.Contains("missingFileListLog.txt", options.cbo_logs.Items.Cast(Of String))
             End Sub)
    End Sub

    <Fact>
    Public Sub View_log_starts_the_chosen_log()
        OnUi(Sub()
                 StartProgram()
                 ' Under Mono the shell starts a file only when it can be run, so the log chosen here
                 ' is a script that records that it was started.
                 Dim log As String = Native(FSXE_Data_Class.FSXEAppData & "\error_log.txt")
                 ' A shell script with Unix line ends; when run, it creates a marker file next to
                 ' itself.
                 File.WriteAllText(log, "#!/bin/sh" & vbLf & "echo started > """ & log & ".opened""" & vbLf)
                 ' Marks the log as executable and waits for chmod to finish before the view
                 ' button is pressed.
                 Process.Start("chmod", "+x """ & log & """").WaitForExit()
                 Dim options As options_control = ShowOptions()
                 options.cbo_logs.SelectedItem = "error_log.txt"
                 options.btn_viewLog.PerformClick()
                 ' The script runs in its own process, so the test polls for its marker.
                 Assert.True(WaitFor(Function() File.Exists(log & ".opened")))
             End Sub)
    End Sub

    ''' <summary>
    ''' Gives every "Variant B" entry of WxVariants.xml zero weather values, so that a weather file
    ''' of zeros weights Variant B only.
    ''' </summary>
    Private Shared Sub FavourVariantB()
        Dim variants As New XmlDocument
        variants.Load(FSXE_Data_Class.FSXEAppData & "\WxVariants.xml")
        For Each entry As XmlNode In variants.GetElementsByTagName("variant")
            ' entry("varName") is the entry's first child element with that name.
            If entry("varName").InnerText = "Variant B" Then
                For Each value As XmlNode In entry.ChildNodes
                    ' Every value except varName is set to 0, so the entry's name itself is kept.
                    If value.Name <> "varName" Then value.InnerText = "0"
                Next
            End If
        Next
        variants.Save(FSXE_Data_Class.FSXEAppData & "\WxVariants.xml")
    End Sub

    <Fact>
    Public Sub Weather_influenced_install_installs_the_variants_the_weather_favours()
        OnUi(Sub()
                 StartProgram()
                 Dim options As options_control = ShowOptions()
                 FavourVariantB()
                 ' Road highways' variants all score zero, so none of the previous texture's picks may leak in.
                 Dim variants As New XmlDocument
                 variants.Load(FSXE_Data_Class.FSXEAppData & "\WxVariants.xml")
                 ' Finds the Variant B entry anywhere below the Folder whose Name is Road_Hw.
                 Dim highwayB As XmlNode = variants.SelectSingleNode("//Folder[Name='Road_Hw']//variant[varName='Variant B']")
                 highwayB.ParentNode.RemoveChild(highwayB)
                 variants.Save(FSXE_Data_Class.FSXEAppData & "\WxVariants.xml")
                 Directory.CreateDirectory(FSXE_Data_Class.FSXAppData)
                 ' A weather file with skyscape mode on and every average set to zero, written
                 ' into FSXAppData.
                 File.WriteAllText(FSXE_Data_Class.FSXAppData & "asx-wx-info.dat", "[Weather]" & vbLf & "SkyscapeMode=True" & vbLf & "AvgCloudCover=0" & vbLf & "AvgAloftWindSpeed=0" & vbLf & "AvgSurfaceWindSpeed=0" & vbLf & "AvgSnowIntensity=0" & vbLf & "AvgRainIntensity=0" & vbLf & "AvgSurfaceVis=0" & vbLf)
                 ' Cleared so the wait below can tell when the install has stored a result.
                 FSXE_Data_Class.fResult = Nothing
                 Answering(True, Sub()
                                     options.btn_InstallWxInfluenced.PerformClick()
                                     ' The install runs on its own, so the wait happens inside the
                                     ' answering action, while any questions are still being
                                     ' answered.
                                     Assert.True(WaitFor(Function() FSXE_Data_Class.fResult IsNot Nothing))
                                 End Sub)
                 Assert.Equal("True", FSXE_Data_Class.fResult)
                 ' The install records the weather file's last write time.
                 Assert.Equal(File.GetLastWriteTime(FSXE_Data_Class.FSXAppData & "asx-wx-info.dat"), FSXE_Data_Class.ASXFileDate)
                 Assert.Equal("Variant B", FSXE_Texture_Set_Props.mRoads)
                 ' The recorded road path is the category's library folder, not the variant's
                 ' folder.
                 Assert.Equal(FSXE_Data_Class.AppPath & "\Data\Road_And_Rail\Road\", FSXE_Texture_Set_Props.mRoadsPath)
                 ' Skyscape mode keeps no variant of cirrus_few here, and every road highway variant scores zero.
                 Assert.Equal("X Graphics Default", FSXE_Texture_Set_Props.mCirrusFew)
                 Assert.Equal("X Graphics Default", FSXE_Texture_Set_Props.mRoadsHw)
                 ' The picks are saved into the current set's data.xml, and Variant B's road file
                 ' is copied into the simulator.
                 Assert.Contains("<variant>Variant B</variant>", File.ReadAllText(FSXE_Data_Class.FSXEAppData & "\sets\X Graphics Default\data.xml"))
                 Assert.Equal(File.ReadAllBytes(Native(FSXE_Data_Class.AppPath & "\Data\Road_And_Rail\Road\Variant B\hiway_1_lane_su.bmp")), File.ReadAllBytes(Native(SimDir & "Scenery\World\Texture\hiway_1_lane_su.bmp")))
             End Sub)
    End Sub

    <Fact>
    Public Sub Weather_values_editor_writes_the_edited_values_and_keeps_the_others()
        OnUi(Sub()
                 StartProgram()
                 ' A new railroad variant folder that WxVariants.xml does not list yet.
                 Directory.CreateDirectory(Native(FSXE_Data_Class.AppPath & "\Data\Road_And_Rail\Railroad\Variant C"))
                 Dim screen As Control = ScreenTests.ShowScreen("btn_screen_roads")
                 ScreenTests.ClickPicture(ScreenTests.Find(screen, "pic_rail"))
                 ' PerformClick below does not return while the editor is open, so a timer checks
                 ' every 50 ms for the dialog and fills it in.
                 Dim editor As New Timer With {.Interval = 50}
                 AddHandler editor.Tick, Sub()
                                             For Each dialog In Application.OpenForms.OfType(Of FSXE_Update_Wx_Influenced_Dialog).ToList
                                                 ' Stopped first so that later ticks do not act on
                                                 ' the same dialog again.
                                                 editor.Stop()
                                                 Assert.Equal("5", dialog.txt_AvgCloudCover.Text)
                                                 dialog.txt_AvgCloudCover.Text = "7"
                                                 dialog.txt_AvgRainIntensity.Text = "2"
                                                 dialog.btn_OK.PerformClick()
                                             Next
                                         End Sub
                 editor.Start()
                 FSXE_Engine.mainForm.btn_wxValues.PerformClick()
                 editor.Dispose()
                 ' Six values in the dialog's order, with cloud cover first and rain intensity
                 ' fifth. Fields left untouched keep 5.
                 Assert.Equal({7, 5, 5, 5, 2, 5}, FSXE_Wx_Influenced.popWxTextureArray("Road_And_Rail", "Railroad", "X Graphics Default", "WxVariants.xml"))
                 ' Another variant of the same category keeps its values.
                 Assert.Equal({5, 5, 5, 5, 5, 5}, FSXE_Wx_Influenced.popWxTextureArray("Road_And_Rail", "Railroad", "Variant B", "WxVariants.xml"))
                 ' A variant folder that the file did not list yet gets the default values.
                 Dim variants As New XmlDocument
                 variants.Load(FSXE_Data_Class.FSXEAppData & "\WxVariants.xml")
                 Assert.Equal("5", variants.SelectSingleNode("//Road_And_Rail//variant[varName='Variant C']/cloudVal").InnerText)
                 Assert.Equal({5, 5, 5, 5, 5, 5}, FSXE_Wx_Influenced.popWxTextureArray("Road_And_Rail", "Road", "X Graphics Default", "WxVariants.xml"))
             End Sub)
    End Sub

End Class
