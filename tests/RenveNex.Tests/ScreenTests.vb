Imports System.Reflection

Public Class ScreenTests

    ''' <summary>
    ''' Searches the whole control tree below parent; Single fails the test when the name is missing
    ''' or matches more than one control.
    ''' </summary>
    Friend Shared Function Find(ByVal parent As Control, ByVal name As String) As Control
        Return parent.Controls.Find(name, True).Single
    End Function

    ''' <summary>
    ''' Reads a shared property of FSXE_Texture_Set_Props by name through reflection, with Nothing
    ''' as the instance, so Theory rows can name the texture property as a string.
    ''' </summary>
    Friend Shared Function Prop(ByVal name As String) As String
        Return CStr(GetType(FSXE_Texture_Set_Props).GetProperty(name).GetValue(Nothing))
    End Function

    ''' <summary>
    ''' PictureBox has no PerformClick, so this invokes the protected Control.OnClick through
    ''' reflection, which raises Click as a mouse click would.
    ''' </summary>
    Friend Shared Sub ClickPicture(ByVal pic As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pic, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Shows the screen from its button on the main window and returns it.
    ''' </summary>
    Friend Shared Function ShowScreen(ByVal screenButton As String) As Control
        Dim button As Button = Find(FSXE_Engine.mainForm, screenButton)
        button.PerformClick()
        ' The screen is read back as the first control of pnl_screen, so this relies on the button
        ' putting its screen there.
        Return FSXE_Engine.mainForm.pnl_screen.Controls(0)
    End Function

    ''' <summary>
    ''' Next, previous and a variants menu pick change the texture's variant, thumbnail and label
    ''' and mark the set changed; a click on another thumbnail only previews.
    ''' </summary>
    Friend Shared Sub CheckTexture(ByVal screenButton As String, ByVal nextName As String, ByVal previousName As String, ByVal menuName As String, ByVal picName As String, ByVal propName As String, ByVal otherPicName As String)
        StartProgram()
        Dim screen As Control = ShowScreen(screenButton)
        Dim nextButton As Button = Find(screen, nextName), previousButton As Button = Find(screen, previousName)
        Dim pic As PictureBox = Find(screen, picName)
        Dim label As Label = FSXE_Engine.mainForm.lbl_selected_texture
        ' A fresh start loads the default set, the first of the two variants, so previous starts
        ' disabled and next enabled.
        Assert.False(previousButton.Enabled)
        Assert.True(nextButton.Enabled)
        Dim thumb As Image = pic.Image

        ' With only two variants, one next reaches Variant B, the last one: the property,
        ' thumbnail, main-window label and dirty flag all change, the buttons swap, and the
        ' thumbnail gets the Fixed3D border that marks the selected picture.
        nextButton.PerformClick()
        Assert.Equal("Variant B", Prop(propName))
        Assert.NotSame(thumb, pic.Image)
        Assert.EndsWith(": Variant B", label.Text)
        Assert.True(FSXE_Texture_Set_Props.IsDirty)
        Assert.False(nextButton.Enabled)
        Assert.True(previousButton.Enabled)
        Assert.Equal(BorderStyle.Fixed3D, pic.BorderStyle)

        previousButton.PerformClick()
        Assert.Equal("X Graphics Default", Prop(propName))
        Assert.False(previousButton.Enabled)

        CType(Find(screen, menuName), Button).PerformClick()
        ' The variants menu is kept in the screen's private mMenu field, read through reflection;
        ' its items must list the names in the same order as Variants.
        Dim menu As ContextMenuStrip = screen.GetType().GetField("mMenu", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(screen)
        Assert.Equal(Variants, menu.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        ' ToolStrip.OnItemClicked is protected, so it is invoked through reflection with the
        ' second item, Variant B, to raise ItemClicked as a user's pick would.
        GetType(ToolStrip).GetMethod("OnItemClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(menu, {New ToolStripItemClickedEventArgs(menu.Items(1))})
        menu.Close()
        Assert.Equal("Variant B", Prop(propName))
        Assert.EndsWith(": Variant B", label.Text)

        ' The flag is cleared first, so the check below can show that a preview click does not set
        ' it again.
        FSXE_Texture_Set_Props.IsDirty = False
        Dim other As PictureBox = Find(screen, otherPicName)
        ClickPicture(other)
        Assert.Equal("Variant B", Prop(propName))
        Assert.False(FSXE_Texture_Set_Props.IsDirty)
        ' Clicking another thumbnail only previews it: the label shows that texture's variant,
        ' still the default, while the texture under test keeps Variant B and the selection border
        ' moves to the clicked picture.
        Assert.EndsWith(": X Graphics Default", label.Text)
        Assert.Equal(BorderStyle.Fixed3D, other.BorderStyle)
        Assert.Equal(BorderStyle.None, pic.BorderStyle)
    End Sub

    ''' <summary>
    ''' Each row names a screen's button, and then one texture on that screen: its next, previous
    ''' and menu buttons, its thumbnail, the FSXE_Texture_Set_Props property it sets, and another
    ''' thumbnail on the same screen used for the preview step.
    ''' </summary>
    <Theory>
    <InlineData("btn_screen_sky", "btn_sky_dusk_next", "btn_sky_dusk_previous", "btn_sky_dusk_menu", "pic_SkyDusk", "mSkyDusk", "pic_SkyDawn")>
    <InlineData("btn_screen_clouds", "btn_CirrusSct_next", "btn_CirrusSct_Previous", "btn_CirrusSct_menu", "pic_CirrusSct", "mCirrusSct", "pic_CirrusFew")>
    <InlineData("btn_screen_water", "btn_waves_next", "btn_waves_Previous", "btn_waves_menu", "pic_waves", "mWaterWave", "pic_reflection")>
    <InlineData("btn_screen_airports", "btn_rwy12hw_next", "btn_rwy12hw_Previous", "btn_rwy12hw_menu", "pic_rwy12_hw", "mRwyAsphaltHw", "pic_rwy12")>
    <InlineData("btn_screen_roads", "btn_rail_next", "btn_rail_Previous", "btn_rail_menu", "pic_rail", "mRail", "pic_roads")>
    <InlineData("btn_screen_sounds", "btn_strobe_next", "btn_strobe_previous", "btn_strobe_menu", "pic_strobe", "mStrobe", "pic_halo")>
    Public Sub Screen_changes_a_textures_variant(ByVal screenButton As String, ByVal nextName As String, ByVal previousName As String, ByVal menuName As String, ByVal picName As String, ByVal propName As String, ByVal otherPicName As String)
        ' CheckTexture touches the forms, so it has to run on the host's UI thread through OnUi.
        OnUi(Sub() CheckTexture(screenButton, nextName, previousName, menuName, picName, propName, otherPicName))
    End Sub

    <Fact>
    Public Sub Water_tabs_switch_panels_and_mark_the_tropical_ocean_thumbnails()
        OnUi(Sub()
                 StartProgram()
                 Dim screen As Control = ShowScreen("btn_screen_water")
                 ' The water screen opens on the water panel; the second tab button swaps it for
                 ' the water-colour panel.
                 Assert.True(Find(screen, "pnl_water").Visible)
                 Assert.False(Find(screen, "pnl_waterColor").Visible)
                 CType(Find(screen, "btn_Water2Tab"), Button).PerformClick()
                 Assert.False(Find(screen, "pnl_water").Visible)
                 Assert.True(Find(screen, "pnl_waterColor").Visible)
                 ' Next on the medium tropical ocean texture selects Variant B, marks its
                 ' thumbnail and makes colorTropicalOceanMed the current WxTextureName.
                 CType(Find(screen, "btn_TropicalOceanMed_Next"), Button).PerformClick()
                 Assert.Equal("Variant B", FSXE_Texture_Set_Props.mWaterColorTropicalOceanMed)
                 Assert.Equal(BorderStyle.Fixed3D, CType(Find(screen, "pic_tropicalOceanMed"), PictureBox).BorderStyle)
                 Assert.Equal("colorTropicalOceanMed", FSXE_Data_Class.WxTextureName)
                 Assert.Equal("Variant B", FSXE_Engine.mainForm.lbl_texture_08.Text)
                 Assert.True(FSXE_Engine.mainForm.lbl_texture_10.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Screen_shown_again_shows_the_set_chosen_meanwhile()
        OnUi(Sub()
                 StartProgram()
                 FSXE_FullSetXml.CreateFullSet("Variant B", True)
                 FSXE_FullSetXml.CreateFullSet("X Graphics Default", False)
                 FSXE_Engine.mainForm.PopFavourites()
                 Dim screen As Control = ShowScreen("btn_screen_roads")
                 Assert.Equal("X Graphics Default", FSXE_Engine.mainForm.lbl_texture_03.Text)
                 ' Changing the favourite while the roads screen is shown must refresh it:
                 ' lbl_texture_03 follows the new set, and rail's previous button becomes enabled
                 ' because Variant B is not the first variant.
                 FSXE_Engine.mainForm.cbo_Favs.SelectedItem = "Variant B"
                 Assert.Equal("Variant B", FSXE_Engine.mainForm.lbl_texture_03.Text)
                 Assert.True(CType(Find(screen, "btn_rail_Previous"), Button).Enabled)
                 Assert.False(FSXE_Engine.mainForm.lbl_texture_04.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Sounds_tab_fills_the_sound_list_and_play_starts_the_preview()
        OnUi(Sub()
                 StartProgram()
                 Dim screen As Control = ShowScreen("btn_screen_sounds")
                 Assert.True(FSXE_Engine.mainForm.gb_texturePreview.Visible)
                 ' The sounds tab swaps the main window's texture preview group for its sound
                 ' preview group.
                 CType(Find(screen, "btn_SoundsTab"), Button).PerformClick()
                 Assert.True(FSXE_Engine.mainForm.gb_soundPreview.Visible)
                 Assert.False(FSXE_Engine.mainForm.gb_texturePreview.Visible)
                 ' Clicking the thunderstorm thumbnail puts that variant's preview.wav, under
                 ' mThunderstormPath, first in mSoundArray and enables play; play then creates the
                 ' sound player and stop releases it.
                 ClickPicture(Find(screen, "pic_thunderstorms"))
                 Assert.EndsWith("preview\preview.wav", FSXE_Data_Class.mSoundArray(0))
                 Assert.StartsWith(FSXE_Texture_Set_Props.mThunderstormPath, FSXE_Data_Class.mSoundArray(0))
                 Assert.True(FSXE_Engine.mainForm.btn_sound_play.Enabled)
                 FSXE_Engine.mainForm.btn_sound_play.PerformClick()
                 Assert.NotNull(FSXE_Data_Class.mSoundPlay.SoundPlayer)
                 Assert.True(FSXE_Engine.mainForm.btn_sound_stop.Enabled)
                 FSXE_Engine.mainForm.btn_sound_stop.PerformClick()
                 Assert.Null(FSXE_Data_Class.mSoundPlay.SoundPlayer)
             End Sub)
    End Sub

    <Fact>
    Public Sub Sky_edit_save_writes_recoloured_sky_textures()
        OnUi(Sub()
                 StartProgram()
                 Dim screen As Control = ShowScreen("btn_screen_skyEdit")
                 Dim result As PictureBox = Find(screen, "pic_result")
                 Dim preview As Image = result.Image
                 ' Moving the red slider redraws the preview straight away, so the result picture
                 ' holds a new Image object.
                 CType(Find(screen, "tkr_red"), HiFiSimControls.HiFiTrackBar).Value = 80
                 Assert.NotSame(preview, result.Image)
                 ' Saving writes the recoloured sky_noon_0.bmp to the Temp folder under the data
                 ' folder. Compared with the library original, rows 0 and 40 keep their colour,
                 ' while row 2 has more red (unless it was already at 255) and row 30 differs. So
                 ' the recolouring changes some rows of the image and not others.
                 CType(Find(screen, "btn_SaveSky"), Button).PerformClick()
                 Dim source As New Bitmap(Native(FSXE_Texture_Set_Props.mSkyDayPath & FSXE_Texture_Set_Props.mSkyDay & "\sky_noon_0.bmp"))
                 Dim saved As New Bitmap(Native(FSXE_Data_Class.FSXEAppData & "\Temp\sky_noon_0.bmp"))
                 Assert.Equal(source.GetPixel(5, 0).ToArgb, saved.GetPixel(5, 0).ToArgb)
                 Assert.Equal(source.GetPixel(5, 40).ToArgb, saved.GetPixel(5, 40).ToArgb)
                 Assert.True(saved.GetPixel(5, 2).R > source.GetPixel(5, 2).R Or source.GetPixel(5, 2).R = 255)
                 Assert.NotEqual(source.GetPixel(5, 30).ToArgb, saved.GetPixel(5, 30).ToArgb)
             End Sub)
    End Sub

End Class
