' Lets the user browse and choose variations for six categories on two tab panels: three light
' textures (runway, strobe and landing lights) and three weather sound sets (cockpit
' precipitation, external precipitation and thunderstorms). The constructor loads each category's
' name list once from getDirNames. PopSelectedLights then reads the current choices from
' FSXE_Texture_Set_Props, finds their positions in those lists and fills thumbnails, menus and
' labels. Next, previous and menu clicks move a per-category index and call TextureController,
' which writes the chosen name back and refreshes the thumbnail, screenshots and sound list.
' Thumbnail clicks call PicBoxController, which only changes the category shown; the categories
' are numbered 0 to 5 in that order, and FSXE_Data_Class and FSXE_Engine carry state to the main
' form.
Imports FSImaging


''' <summary>
''' User control with two panels, pnl_lights and pnl_sounds. Each panel holds a thumbnail picture
''' box per category plus menu, previous and next buttons. Only one panel is visible at a time, and
''' btn_LightsTab and btn_SoundsTab switch between them.
''' </summary>
Public Class sounds_control
    ''' <summary>
    ''' Variation names per category, filled once by GetTexturesCount. A position in one of these
    ''' arrays is what the matching SelectedIndex field below refers to.
    ''' </summary>
    Private haloDirs() As String
    Private strobeDirs() As String
    Private spotDirs() As String
    Private cockpitPrecipDirs() As String
    Private externalPrecipDirs() As String
    Private thunderstormDirs() As String

    ''' <summary>
    ''' Zero-based position of the current variation in the matching Dirs array. The next and
    ''' previous handlers change it, the menu handler sets it, and TextureController reads it to
    ''' pick the name.
    ''' </summary>
    Private currHaloSelectedIndex As Integer
    Private currStrobeSelectedIndex As Integer
    Private currSpotSelectedIndex As Integer
    Private currCockpitPrecipSelectedIndex As Integer
    Private currExternalPrecipSelectedIndex As Integer
    Private currThunderstormSelectedIndex As Integer

    ''' <summary>
    ''' Length of the matching Dirs array, or 0 when getDirNames returned Nothing. The menus loop up
    ''' to these counts, and the Enable...Buttons routines compare the index against them.
    ''' </summary>
    Private haloCount As Integer
    Private strobeCount As Integer
    Private spotCount As Integer
    Private cockpitPrecipCount As Integer
    Private externalPrecipCount As Integer
    Private thunderstormCount As Integer

    ''' <summary>
    ''' Name of the variation currently chosen in each category. PopSelectedLights fills these from
    ''' FSXE_Texture_Set_Props, and TextureController updates them. They feed both the main form
    ''' labels and the screenshot and sound lookups.
    ''' </summary>
    Private currHalo As String
    Private currStrobe As String
    Private currSpot As String
    Private currCockpitPrecip As String
    Private currExternalPrecip As String
    Private currThunderstorm As String

    Private currHaloSS As String
    Private currStrobeSS As String
    Private currSpotSS As String
    Private currCockpitPrecipSS As String
    Private currExternalPrecipSS As String
    Private currThunderstormSS As String

    ''' <summary>
    ''' True only while the constructor runs. While it is True, TextureController does not set
    ''' IsDirty and menu_ItemClicked ignores clicks.
    ''' </summary>
    Private bLoading As Boolean = True
    ''' <summary>
    ''' One context menu is shared by all six menu buttons. mMenuCategory records which button
    ''' filled it last, so menu_ItemClicked knows which category the clicked text belongs to.
    ''' </summary>
    Private mMenu As New ContextMenuStrip
    Private mMenuCategory As String

    ''' <summary>
    ''' Constructor. The name lists are loaded before anything else, and the control starts on the
    ''' Lights tab. Selection state is left for PopSelectedLights to fill.
    ''' </summary>
    Sub New()
        InitializeComponent()
        'control level changes
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        ' Double buffering with user painting reduces flicker when the thumbnails and borders are
        ' redrawn.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.UpdateStyles()

        ' Must run first. The Dirs arrays and counts it fills are read by GetSelectedIndices, the
        ' button enabling routines and the menus.
        GetTexturesCount()
        EnableTabButtons(0)
        EnablePanels(0)
        ' Creates the shared sound player that the main form uses to preview the sound variations.
        FSXE_Data_Class.mSoundPlay = New FSXE_Sound

        ' From here on, selection changes mark the texture set dirty and menu clicks are
        ' processed.
        bLoading = False

    End Sub
    ''' <summary>
    ''' Builds a fresh shared tooltip on every call. Disposing the previous one first keeps repeated
    ''' PopSelectedLights calls from stacking tooltip components on the same controls.
    ''' </summary>
    Private Sub setTooltips()
        If (FSXE_Data_Class.mTooltip IsNot Nothing) Then
            FSXE_Data_Class.mTooltip.Dispose()
        End If

        FSXE_Data_Class.mTooltip = New ToolTip
        FSXE_Data_Class.mTooltip.AutoPopDelay = 5000
        FSXE_Data_Class.mTooltip.InitialDelay = 500
        FSXE_Data_Class.mTooltip.ReshowDelay = 500
        FSXE_Data_Class.mTooltip.ShowAlways = False

        FSXE_Data_Class.mTooltip.ShowAlways = True
        ' The tooltip stays inactive while the texts are assigned and is switched on again once
        ' all controls are registered.
        FSXE_Data_Class.mTooltip.Active = False
        FSXE_Data_Class.mTooltip.SetToolTip(btn_halo_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_halo_previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_halo_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_halo, "Click to select Runway Lights")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_strobe_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_strobe_previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_strobe_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_strobe, "Click to select Aircraft Strobe")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_spot_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_spot_previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_spot_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_spot, "Click to select Landing Lights")

        FSXE_Data_Class.mTooltip.SetToolTip(btn_cockpitPrecip_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_cockpitPrecip_Previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_cockpitPrecip_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_cockpitPrecip, "Click to select Cockpit Precipitation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_externalPrecip_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_externalPrecip_Previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_externalPrecip_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_externalPrecip, "Click to select External Precipitation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_thunderstorms_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_thunderstorms_Previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_thunderstorms_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_thunderstorms, "Click to select Thunderstorms")

        FSXE_Data_Class.mTooltip.SetToolTip(btn_LightsTab, "Click to select the Lights textures tabstrip")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_SoundsTab, "Click to select the Weather Sounds tabstrip")

        FSXE_Data_Class.mTooltip.Active = True
        FSXE_Data_Class.mTooltip.ShowAlways = False
        FSXE_Data_Class.mTooltip.ShowAlways = True

    End Sub
    ''' <summary>
    ''' Copies all six current names to the main form's summary labels and sets matching tooltips.
    ''' It runs after every selection change, so the main form always lists the full set, not only
    ''' the category being edited.
    ''' </summary>
    Private Sub WriteCurrSelectedLabels()
        FSXE_Engine.mainForm.lbl_texture_01.Text = currHalo
        FSXE_Engine.mainForm.lbl_texture_02.Text = currStrobe
        FSXE_Engine.mainForm.lbl_texture_03.Text = currSpot
        FSXE_Engine.mainForm.lbl_texture_04.Text = currCockpitPrecip
        FSXE_Engine.mainForm.lbl_texture_05.Text = currExternalPrecip
        FSXE_Engine.mainForm.lbl_texture_06.Text = currThunderstorm
        FSXE_Engine.HideTextureTypeLabels(6)

        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_01, "Runway Lights: " & currHalo)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_02, "Aircraft Strobe: " & currStrobe)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_03, "Landing Lights: " & currSpot)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_04, "Cockpit Precipitation: " & currCockpitPrecip)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_05, "External Precipitation: " & currExternalPrecip)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_06, "Thunderstorms: " & currThunderstorm)

    End Sub
    ''' <summary>
    ''' Reports one category's current choice to the main form and to FSXE_Data_Class. Light
    ''' categories go to lbl_selected_texture with category "Lights", and sound categories go to
    ''' lbl_selected_sound with "Sounds". The display label is then mapped to the short name used by
    ''' getDirNames. For example, ("Landing Lights", "v2", False) sets the category to Lights, the
    ''' texture name to "spot" and the variation to "v2".
    ''' </summary>
    Private Sub WriteCurrSelTexture(ByVal textureType As String, ByVal value As String, ByVal isSound As Boolean)
        Dim txt As String

        txt = textureType & ": " & value
        If Not isSound Then
            FSXE_Data_Class.WxTextureCat = "Lights"
            FSXE_Engine.mainForm.lbl_selected_texture.Text = txt
        Else
            FSXE_Data_Class.WxTextureCat = "Sounds"
            FSXE_Engine.mainForm.lbl_selected_sound.Text = txt
        End If
        ' The labels must match the callers' strings exactly. The thunderstorm callers pass the
        ' singular "Thunderstorm". A label not listed here leaves WxTextureName at its previous
        ' value.
        Select Case textureType
            Case "Runway Lights"
                FSXE_Data_Class.WxTextureName = "halo"
            Case "Aircraft Strobe"
                FSXE_Data_Class.WxTextureName = "strobe"
            Case "Landing Lights"
                FSXE_Data_Class.WxTextureName = "spot"
            Case "Cockpit Precipitation"
                FSXE_Data_Class.WxTextureName = "precip_cockpit"
            Case "External Precipitation"
                FSXE_Data_Class.WxTextureName = "precip_external"
            Case "Thunderstorm"
                FSXE_Data_Class.WxTextureName = "thunderstorm"
        End Select
        FSXE_Data_Class.WxTextureVariation = value


    End Sub
    ''' <summary>
    ''' Prepares the shared context menu. Removing the handler before adding it keeps exactly one
    ''' ItemClicked subscription when PopSelectedLights runs more than once, because removing a
    ''' handler that is not attached has no effect.
    ''' </summary>
    Private Sub setupMenuDefaults()
        Dim customFont = New Font("verdana", 8, FontStyle.Bold)

        RemoveHandler mMenu.ItemClicked, AddressOf Me.menu_ItemClicked
        AddHandler mMenu.ItemClicked, AddressOf Me.menu_ItemClicked

        mMenu.BackColor = Color.LightSteelBlue
        mMenu.ForeColor = Color.White
        ' AutoSize is off so that the Height the menu handlers assign, at most 200, takes effect.
        mMenu.AutoSize = False
        mMenu.Font = customFont

    End Sub
    ''' <summary>
    ''' Public entry point that loads the current texture set into the control. The order matters.
    ''' The names are read first, because GetSelectedIndices and the thumbnails depend on them. The
    ''' runway lights category is then shown as the active one, with its screenshots, selected label
    ''' and highlighted thumbnail. Finally, the previous, next and menu buttons of all six
    ''' categories are enabled to match their indices.
    ''' </summary>
    Public Sub PopSelectedLights()
        currHalo = FSXE_Texture_Set_Props.mHalo
        currStrobe = FSXE_Texture_Set_Props.mStrobe
        currSpot = FSXE_Texture_Set_Props.mSpot
        currCockpitPrecip = FSXE_Texture_Set_Props.mCockpitPrecip
        currExternalPrecip = FSXE_Texture_Set_Props.mExternalPrecip
        currThunderstorm = FSXE_Texture_Set_Props.mThunderstorm
        GetSelectedIndices()
        setupMenuDefaults()
        setTooltips()
        ShowCurrTextures()
        GetScreenShots(currHalo, FSXE_Texture_Set_Props.mHaloPath)
        WriteCurrSelTexture("Runway Lights", currHalo, False)
        WriteCurrSelectedLabels()

        PictureboxMousePointer("pic_halo")
        EnableHaloButtons()
        EnableStrobeButtons()
        EnableSpotButtons()
        EnableCockpitPrecipButtons()
        EnableExternalPrecipButtons()
        EnableThunderstormButtons()
        FSXE_Engine.disableSSButtons()
    End Sub
    ''' <summary>
    ''' Finds the position of each current name in its Dirs array. The stored name is trimmed before
    ''' the comparison. If a name appears more than once, the last match wins. If there is no match,
    ''' the index keeps whatever value it held before.
    ''' </summary>
    Private Sub GetSelectedIndices()
        For i As Integer = 0 To haloDirs.Length - 1
            If haloDirs(i) = FSXE_Texture_Set_Props.mHalo.Trim Then
                currHaloSelectedIndex = i
            End If
        Next
        For i As Integer = 0 To strobeDirs.Length - 1
            If strobeDirs(i) = FSXE_Texture_Set_Props.mStrobe.Trim Then
                currStrobeSelectedIndex = i
            End If
        Next
        For i As Integer = 0 To spotDirs.Length - 1
            If spotDirs(i) = FSXE_Texture_Set_Props.mSpot.Trim Then
                currSpotSelectedIndex = i
            End If
        Next
        For i As Integer = 0 To cockpitPrecipDirs.Length - 1
            If cockpitPrecipDirs(i) = FSXE_Texture_Set_Props.mCockpitPrecip.Trim Then
                currCockpitPrecipSelectedIndex = i
            End If
        Next
        For i As Integer = 0 To externalPrecipDirs.Length - 1
            If externalPrecipDirs(i) = FSXE_Texture_Set_Props.mExternalPrecip.Trim Then
                currExternalPrecipSelectedIndex = i
            End If
        Next
        For i As Integer = 0 To thunderstormDirs.Length - 1
            If thunderstormDirs(i) = FSXE_Texture_Set_Props.mThunderstorm.Trim Then
                currThunderstormSelectedIndex = i
            End If
        Next
    End Sub
    ''' <summary>
    ''' Loads the six name lists, with light categories under "Lights" and sound categories under
    ''' "Sounds". The count is set to 0 when a list comes back as Nothing, so menus for that
    ''' category show no items and its next button stays disabled.
    ''' </summary>
    Private Sub GetTexturesCount()

        haloDirs = FSXE_Texture_Set_Functions.getDirNames("halo", "Lights")
        If haloDirs IsNot Nothing Then
            haloCount = haloDirs.Length
        Else
            haloCount = 0
        End If

        strobeDirs = FSXE_Texture_Set_Functions.getDirNames("strobe", "Lights")
        If strobeDirs IsNot Nothing Then
            strobeCount = strobeDirs.Length
        Else
            strobeCount = 0
        End If

        spotDirs = FSXE_Texture_Set_Functions.getDirNames("spot", "Lights")
        If spotDirs IsNot Nothing Then
            spotCount = spotDirs.Length
        Else
            spotCount = 0
        End If

        cockpitPrecipDirs = FSXE_Texture_Set_Functions.getDirNames("precip_cockpit", "Sounds")
        If cockpitPrecipDirs IsNot Nothing Then
            cockpitPrecipCount = cockpitPrecipDirs.Length
        Else
            cockpitPrecipCount = 0
        End If

        externalPrecipDirs = FSXE_Texture_Set_Functions.getDirNames("precip_external", "Sounds")
        If externalPrecipDirs IsNot Nothing Then
            externalPrecipCount = externalPrecipDirs.Length
        Else
            externalPrecipCount = 0
        End If

        thunderstormDirs = FSXE_Texture_Set_Functions.getDirNames("thunderstorm", "Sounds")
        If thunderstormDirs IsNot Nothing Then
            thunderstormCount = thunderstormDirs.Length
        Else
            thunderstormCount = 0
        End If
    End Sub
    ''' <summary>
    ''' Replaces the shared screenshot array with the images for one variation and shows the first
    ''' image in both large picture boxes. Element 0 is read directly, so the returned array is
    ''' expected to hold at least one image. The position is reset to 0 so later paging starts from
    ''' the image now on screen.
    ''' </summary>
    Private Sub GetScreenShots(ByVal value As String, ByVal path As String)

        FSXE_Data_Class.mImageArray = Nothing
        FSXE_Data_Class.mImageArray = FSXE_Texture_Set_Functions.GetTextureScreenShots(value, path)
        FSXE_Engine.mainForm.pic_largeSounds.Image = FSXE_Data_Class.mImageArray(0)
        FSXE_Engine.mainForm.pic_large.ImageA = FSXE_Data_Class.mImageArray(0)
        ' With no transition, the new image replaces the old one at once when Go runs.
        FSXE_Engine.mainForm.pic_large.TransitionType = Global.RenveNex.Hifisim.ImageTransitionControl.TransitionTypes.None
        FSXE_Engine.mainForm.pic_large.Go()
        FSXE_Data_Class.currImageArrayPosn = 0

    End Sub
    ''' <summary>
    ''' Replaces the shared list of sound file names for one sound variation. The next step limits
    ''' the play position to the new list.
    ''' </summary>
    Private Sub GetWavFiles(ByVal value As String, ByVal path As String)

        FSXE_Data_Class.mSoundArray = Nothing
        FSXE_Data_Class.mSoundArray = FSXE_Texture_Set_Functions.GetSoundFileNames(value, path)
        ' The play position is kept while it is below the new list length. For example, a
        ' position of 4 with 2 new files is reset to 0. PicBoxController resets it to 0 anyway, so
        ' this only matters when the variation changes.
        If FSXE_Data_Class.mSoundArray.Length <= FSXE_Data_Class.currSoundArrayPosn Then
            FSXE_Data_Class.currSoundArrayPosn = 0
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds the six-slot thumbnail array. New Image(5) gives upper bound 5, which is six
    ''' elements, and slots 0 to 5 follow the category numbering used by TextureController. Each
    ''' thumbnail is also shown in its picture box.
    ''' </summary>
    Private Sub ShowCurrTextures()
        FSXE_Data_Class.mThumbsArray = New Image(5) {}
        FSXE_Data_Class.mThumbsArray(0) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mHaloPath, FSXE_Texture_Set_Props.mHalo)
        FSXE_Data_Class.mThumbsArray(1) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mStrobePath, FSXE_Texture_Set_Props.mStrobe)
        FSXE_Data_Class.mThumbsArray(2) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSpotPath, FSXE_Texture_Set_Props.mSpot)
        FSXE_Data_Class.mThumbsArray(3) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mCockpitPrecipPath, FSXE_Texture_Set_Props.mCockpitPrecip)
        FSXE_Data_Class.mThumbsArray(4) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mExternalPrecipPath, FSXE_Texture_Set_Props.mExternalPrecip)
        FSXE_Data_Class.mThumbsArray(5) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mThunderstormPath, FSXE_Texture_Set_Props.mThunderstorm)


        pic_halo.Image = FSXE_Data_Class.mThumbsArray(0)
        pic_strobe.Image = FSXE_Data_Class.mThumbsArray(1)
        pic_spot.Image = FSXE_Data_Class.mThumbsArray(2)
        pic_cockpitPrecip.Image = FSXE_Data_Class.mThumbsArray(3)
        pic_externalPrecip.Image = FSXE_Data_Class.mThumbsArray(4)
        pic_thunderstorms.Image = FSXE_Data_Class.mThumbsArray(5)

    End Sub
    ''' <summary>
    ''' Applies a new selection after a handler has changed the category's index. The steps are:
    ''' read the name at that index, store it in FSXE_Texture_Set_Props, reload that category's
    ''' thumbnail slot and screenshots, re-check the buttons and report the choice. The index must
    ''' already lie within the Dirs array. The button enabling rules and getIndexFromText keep it
    ''' there for the handlers in this class.
    ''' </summary>
    Private Sub TextureController(ByVal index As Integer)
        Select Case index
            Case 0
                currHalo = haloDirs(currHaloSelectedIndex)
                FSXE_Texture_Set_Props.mHalo = currHalo
                FSXE_Data_Class.mThumbsArray(0) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mHaloPath, FSXE_Texture_Set_Props.mHalo)
                pic_halo.Image = FSXE_Data_Class.mThumbsArray(0)
                GetScreenShots(currHalo, FSXE_Texture_Set_Props.mHaloPath)
                EnableHaloButtons()
                WriteCurrSelTexture("Runway Lights", currHalo, False)
                FSXE_Engine.disableSSButtons()
            Case 1
                currStrobe = strobeDirs(currStrobeSelectedIndex)
                FSXE_Texture_Set_Props.mStrobe = currStrobe
                FSXE_Data_Class.mThumbsArray(1) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mStrobePath, FSXE_Texture_Set_Props.mStrobe)
                pic_strobe.Image = FSXE_Data_Class.mThumbsArray(1)
                GetScreenShots(currStrobe, FSXE_Texture_Set_Props.mStrobePath)
                EnableStrobeButtons()
                WriteCurrSelTexture("Aircraft Strobe", currStrobe, False)
                FSXE_Engine.disableSSButtons()
            Case 2
                currSpot = spotDirs(currSpotSelectedIndex)
                FSXE_Texture_Set_Props.mSpot = currSpot
                FSXE_Data_Class.mThumbsArray(2) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSpotPath, FSXE_Texture_Set_Props.mSpot)
                pic_spot.Image = FSXE_Data_Class.mThumbsArray(2)
                GetScreenShots(currSpot, FSXE_Texture_Set_Props.mSpotPath)
                EnableSpotButtons()
                WriteCurrSelTexture("Landing Lights", currSpot, False)
                FSXE_Engine.disableSSButtons()
            ' Sound categories also reload the sound file list and set currSoundType to 0, 1 or 2
            ' (cockpit, external, thunderstorm). They disable the sound preview buttons instead of
            ' the screenshot buttons. The play position is not forced to 0 here, so GetWavFiles
            ' keeps it when it is still within the new list.
            Case 3
                currCockpitPrecip = cockpitPrecipDirs(currCockpitPrecipSelectedIndex)
                FSXE_Texture_Set_Props.mCockpitPrecip = currCockpitPrecip
                FSXE_Data_Class.mThumbsArray(3) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mCockpitPrecipPath, FSXE_Texture_Set_Props.mCockpitPrecip)
                pic_cockpitPrecip.Image = FSXE_Data_Class.mThumbsArray(3)
                GetWavFiles(currCockpitPrecip, FSXE_Texture_Set_Props.mCockpitPrecipPath)
                GetScreenShots(currCockpitPrecip, FSXE_Texture_Set_Props.mCockpitPrecipPath)
                EnableCockpitPrecipButtons()
                WriteCurrSelTexture("Cockpit Precipitation", currCockpitPrecip, True)
                FSXE_Data_Class.currSoundType = 0
                FSXE_Engine.disableSoundPreviewButtons()
            Case 4
                currExternalPrecip = externalPrecipDirs(currExternalPrecipSelectedIndex)
                FSXE_Texture_Set_Props.mExternalPrecip = currExternalPrecip
                FSXE_Data_Class.mThumbsArray(4) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mExternalPrecipPath, FSXE_Texture_Set_Props.mExternalPrecip)
                pic_externalPrecip.Image = FSXE_Data_Class.mThumbsArray(4)
                GetWavFiles(currExternalPrecip, FSXE_Texture_Set_Props.mExternalPrecipPath)
                GetScreenShots(currExternalPrecip, FSXE_Texture_Set_Props.mExternalPrecipPath)
                EnableExternalPrecipButtons()
                WriteCurrSelTexture("External Precipitation", currExternalPrecip, True)
                FSXE_Data_Class.currSoundType = 1
                FSXE_Engine.disableSoundPreviewButtons()
            Case 5
                currThunderstorm = thunderstormDirs(currThunderstormSelectedIndex)
                FSXE_Texture_Set_Props.mThunderstorm = currThunderstorm
                FSXE_Data_Class.mThumbsArray(5) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mThunderstormPath, FSXE_Texture_Set_Props.mThunderstorm)
                pic_thunderstorms.Image = FSXE_Data_Class.mThumbsArray(5)
                GetWavFiles(currThunderstorm, FSXE_Texture_Set_Props.mThunderstormPath)
                GetScreenShots(currThunderstorm, FSXE_Texture_Set_Props.mThunderstormPath)
                EnableThunderstormButtons()
                WriteCurrSelTexture("Thunderstorm", currThunderstorm, True)
                FSXE_Data_Class.currSoundType = 2
                FSXE_Engine.disableSoundPreviewButtons()
        End Select
        ' Only user changes made after construction mark the texture set as modified.
        If Not bLoading Then
            FSXE_Texture_Set_Props.IsDirty = True
        End If
        ' Refreshes all six summary labels, because the name of one category has just changed.
        WriteCurrSelectedLabels()

    End Sub
    ''' <summary>
    ''' Makes a category the active one without changing its selection. It reloads that category's
    ''' screenshots, and for sound categories its sound list, then re-checks the buttons, reports
    ''' the choice and highlights the thumbnail. Unlike TextureController, it leaves IsDirty
    ''' untouched. Sound categories restart playback from the first file.
    ''' </summary>
    Private Sub PicBoxController(ByVal index As Integer, ByVal PicBoxName As String)
        Select Case index
            Case 0
                GetScreenShots(currHalo, FSXE_Texture_Set_Props.mHaloPath)
                EnableHaloButtons()
                WriteCurrSelTexture("Runway Lights", currHalo, False)
                FSXE_Engine.disableSSButtons()
            Case 1
                GetScreenShots(currStrobe, FSXE_Texture_Set_Props.mStrobePath)
                EnableStrobeButtons()
                WriteCurrSelTexture("Aircraft Strobe", currStrobe, False)
                FSXE_Engine.disableSSButtons()

            Case 2
                GetScreenShots(currSpot, FSXE_Texture_Set_Props.mSpotPath)
                EnableSpotButtons()
                WriteCurrSelTexture("Landing Lights", currSpot, False)
                FSXE_Engine.disableSSButtons()
            Case 3
                GetWavFiles(currCockpitPrecip, FSXE_Texture_Set_Props.mCockpitPrecipPath)
                GetScreenShots(currCockpitPrecip, FSXE_Texture_Set_Props.mCockpitPrecipPath)
                EnableCockpitPrecipButtons()
                WriteCurrSelTexture("Cockpit Precipitation", currCockpitPrecip, True)
                FSXE_Data_Class.currSoundArrayPosn = 0
                FSXE_Data_Class.currSoundType = 0
                FSXE_Engine.disableSoundPreviewButtons()
            Case 4
                GetWavFiles(currExternalPrecip, FSXE_Texture_Set_Props.mExternalPrecipPath)
                GetScreenShots(currExternalPrecip, FSXE_Texture_Set_Props.mExternalPrecipPath)
                EnableExternalPrecipButtons()
                WriteCurrSelTexture("External Precipitation", currExternalPrecip, True)
                FSXE_Data_Class.currSoundArrayPosn = 0
                FSXE_Data_Class.currSoundType = 1
                FSXE_Engine.disableSoundPreviewButtons()
            Case 5
                GetWavFiles(currThunderstorm, FSXE_Texture_Set_Props.mThunderstormPath)
                GetScreenShots(currThunderstorm, FSXE_Texture_Set_Props.mThunderstormPath)
                EnableThunderstormButtons()
                WriteCurrSelTexture("Thunderstorm", currThunderstorm, True)
                FSXE_Data_Class.currSoundArrayPosn = 0
                FSXE_Data_Class.currSoundType = 2
                FSXE_Engine.disableSoundPreviewButtons()
        End Select
        PictureboxMousePointer(PicBoxName)

    End Sub
    ''' <summary>
    ''' Disables the button of the tab that is already shown, so only the other tab can be clicked.
    ''' Index 0 is Lights and 1 is Sounds, and IIf's Object result is converted to Boolean on
    ''' assignment.
    ''' </summary>
    Private Sub EnableTabButtons(ByVal index As Integer)

        btn_LightsTab.Enabled = IIf(index = 0, False, True)
        btn_SoundsTab.Enabled = IIf(index = 1, False, True)

    End Sub
    ''' <summary>
    ''' Shows exactly one panel for index 0 or 1. It also passes a different flag set to
    ''' HideGlobalControls for the Lights tab than for any other index.
    ''' </summary>
    Private Sub EnablePanels(ByVal index As Integer)

        pnl_lights.Visible = IIf(index = 0, True, False)
        pnl_sounds.Visible = IIf(index = 1, True, False)
        If index = 0 Then
            FSXE_Engine.HideGlobalControls(True, False, False)
        Else
            FSXE_Engine.HideGlobalControls(False, True, False)
        End If

    End Sub
    ''' <summary>
    ''' Marks the named thumbnail as active with a sunken border and the default cursor. Every other
    ''' thumbnail gets no border and a hand cursor to show it can be clicked. Only picture boxes
    ''' directly inside a panel that is itself a direct child of this control are visited.
    ''' </summary>
    Private Sub PictureboxMousePointer(ByVal picBoxName As String)
        For Each cTL As Control In Me.Controls
            If TypeOf cTL Is Panel Then
                For Each ctrl As Control In cTL.Controls
                    If TypeOf ctrl Is PictureBox Then
                        Dim pic As PictureBox = ctrl
                        If pic.Name = picBoxName.Trim Then
                            pic.BorderStyle = BorderStyle.Fixed3D
                            pic.Cursor = Cursors.Default
                        Else
                            pic.BorderStyle = BorderStyle.None
                            pic.Cursor = Cursors.Hand
                        End If
                    End If
                Next
            End If

        Next

    End Sub
    ''' <summary>
    ''' Returns the position of the category's stored name in its Dirs array. The search uses the
    ''' FSXE_Texture_Set_Props value, not itemValue. menu_ItemClicked stores the clicked text there
    ''' just before calling this function. If no entry matches, or the category is unknown, the
    ''' function ends without Return and gives the Integer default 0.
    ''' </summary>
    Private Function getIndexFromText(ByVal category As String, ByVal itemValue As String) As Integer

        Select Case category
            Case "Halo"
                For i As Integer = 0 To haloDirs.Length - 1
                    If haloDirs(i) = FSXE_Texture_Set_Props.mHalo.Trim Then
                        Return i
                    End If
                Next
            Case "Strobe"
                For i As Integer = 0 To strobeDirs.Length - 1
                    If strobeDirs(i) = FSXE_Texture_Set_Props.mStrobe.Trim Then
                        Return i
                    End If
                Next
            Case "Spot"
                For i As Integer = 0 To spotDirs.Length - 1
                    If spotDirs(i) = FSXE_Texture_Set_Props.mSpot.Trim Then
                        Return i
                    End If
                Next
            Case "CockpitPrecip"
                For i As Integer = 0 To cockpitPrecipDirs.Length - 1
                    If cockpitPrecipDirs(i) = FSXE_Texture_Set_Props.mCockpitPrecip.Trim Then
                        Return i
                    End If
                Next
            Case "ExternalPrecip"
                For i As Integer = 0 To externalPrecipDirs.Length - 1
                    If externalPrecipDirs(i) = FSXE_Texture_Set_Props.mExternalPrecip.Trim Then
                        Return i
                    End If
                Next
            Case "Thunderstorms"
                For i As Integer = 0 To thunderstormDirs.Length - 1
                    If thunderstormDirs(i) = FSXE_Texture_Set_Props.mThunderstorm.Trim Then
                        Return i
                    End If
                Next
        End Select

    End Function
    ''' <summary>
    ''' Enables next while a later entry exists and previous while an earlier one exists. With
    ''' spotCount 3, index 0 gives next on (1 &lt; 3) and previous off (1 &gt; 1 is false). Index 2
    ''' gives next off (3 &lt; 3 is false) and previous on. The menu button is always enabled. The
    ''' other five Enable routines apply the same rule to their own index and count.
    ''' </summary>
    Private Sub EnableSpotButtons()
        If (currSpotSelectedIndex + 1) < spotCount Then
            btn_spot_next.Enabled = True
        Else
            btn_spot_next.Enabled = False
        End If
        If (currSpotSelectedIndex + 1) > 1 Then
            btn_spot_previous.Enabled = True
        Else
            btn_spot_previous.Enabled = False
        End If
        btn_spot_menu.Enabled = True
    End Sub
    ''' <summary>
    ''' Same rule as EnableSpotButtons, using the runway lights index and haloCount.
    ''' </summary>
    Private Sub EnableHaloButtons()
        If (currHaloSelectedIndex + 1) < haloCount Then
            btn_halo_next.Enabled = True
        Else
            btn_halo_next.Enabled = False
        End If
        If (currHaloSelectedIndex + 1) > 1 Then
            btn_halo_previous.Enabled = True
        Else
            btn_halo_previous.Enabled = False
        End If
        btn_halo_menu.Enabled = True
    End Sub
    ''' <summary>
    ''' Same rule as EnableSpotButtons, using the strobe index and strobeCount.
    ''' </summary>
    Private Sub EnableStrobeButtons()
        If (currStrobeSelectedIndex + 1) < strobeCount Then
            btn_strobe_next.Enabled = True
        Else
            btn_strobe_next.Enabled = False
        End If
        If (currStrobeSelectedIndex + 1) > 1 Then
            btn_strobe_previous.Enabled = True
        Else
            btn_strobe_previous.Enabled = False
        End If
        btn_strobe_menu.Enabled = True
    End Sub
    ''' <summary>
    ''' Same rule as EnableSpotButtons, using the cockpit precipitation index and count.
    ''' </summary>
    Private Sub EnableCockpitPrecipButtons()
        If (currCockpitPrecipSelectedIndex + 1) < cockpitPrecipCount Then
            btn_cockpitPrecip_next.Enabled = True
        Else
            btn_cockpitPrecip_next.Enabled = False
        End If
        If (currCockpitPrecipSelectedIndex + 1) > 1 Then
            btn_cockpitPrecip_Previous.Enabled = True
        Else
            btn_cockpitPrecip_Previous.Enabled = False
        End If
        btn_cockpitPrecip_menu.Enabled = True
    End Sub
    ''' <summary>
    ''' Same rule as EnableSpotButtons, using the external precipitation index and count.
    ''' </summary>
    Private Sub EnableExternalPrecipButtons()
        If (currExternalPrecipSelectedIndex + 1) < externalPrecipCount Then
            btn_externalPrecip_next.Enabled = True
        Else
            btn_externalPrecip_next.Enabled = False
        End If
        If (currExternalPrecipSelectedIndex + 1) > 1 Then
            btn_externalPrecip_Previous.Enabled = True
        Else
            btn_externalPrecip_Previous.Enabled = False
        End If
        btn_externalPrecip_menu.Enabled = True
    End Sub
    ''' <summary>
    ''' Same rule as EnableSpotButtons, using the thunderstorm index and count.
    ''' </summary>
    Private Sub EnableThunderstormButtons()
        If (currThunderstormSelectedIndex + 1) < thunderstormCount Then
            btn_thunderstorms_next.Enabled = True
        Else
            btn_thunderstorms_next.Enabled = False
        End If
        If (currThunderstormSelectedIndex + 1) > 1 Then
            btn_thunderstorms_Previous.Enabled = True
        Else
            btn_thunderstorms_Previous.Enabled = False
        End If
        btn_thunderstorms_menu.Enabled = True
    End Sub
    ''' <summary>
    ''' The thumbnail clicks pass their category number and their own control name, which
    ''' PictureboxMousePointer matches against pic.Name.
    ''' </summary>
    Private Sub pic_strobe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_strobe.Click
        PicBoxController(1, "pic_strobe")

    End Sub
    Private Sub pic_halo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_halo.Click
        PicBoxController(0, "pic_halo")

    End Sub
    Private Sub pic_spot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_spot.Click
        PicBoxController(2, "pic_spot")

    End Sub
    Private Sub pic_cockpitPrecip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_cockpitPrecip.Click
        PicBoxController(3, "pic_cockpitPrecip")

    End Sub
    Private Sub pic_externalPrecip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_externalPrecip.Click
        PicBoxController(4, "pic_externalPrecip")

    End Sub
    Private Sub pic_thunderstorms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_thunderstorms.Click
        PicBoxController(5, "pic_thunderstorms")

    End Sub
    ''' <summary>
    ''' The next and previous handlers step the index by one before TextureController reads it. The
    ''' button enabling rules disable next at the last entry and previous at the first, so a step
    ''' stays within the array.
    ''' </summary>
    Private Sub btn_halo_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_halo_next.Click
        currHaloSelectedIndex += 1
        TextureController(0)
        PictureboxMousePointer("pic_halo")

    End Sub
    Private Sub btn_halo_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_halo_previous.Click
        currHaloSelectedIndex -= 1
        TextureController(0)
        PictureboxMousePointer("pic_halo")

    End Sub
    Private Sub btn_strobe_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_strobe_next.Click
        currStrobeSelectedIndex += 1
        TextureController(1)
        PictureboxMousePointer("pic_strobe")

    End Sub
    Private Sub btn_strobe_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_strobe_previous.Click
        currStrobeSelectedIndex -= 1
        TextureController(1)
        PictureboxMousePointer("pic_strobe")

    End Sub
    Private Sub btn_spot_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_spot_next.Click
        currSpotSelectedIndex += 1
        TextureController(2)
        PictureboxMousePointer("pic_spot")

    End Sub
    Private Sub btn_spot_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_spot_previous.Click
        currSpotSelectedIndex -= 1
        TextureController(2)
        PictureboxMousePointer("pic_spot")

    End Sub
    Private Sub btn_cockpitPrecip_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cockpitPrecip_Previous.Click
        currCockpitPrecipSelectedIndex -= 1
        TextureController(3)
        PictureboxMousePointer("pic_cockpitPrecip")

    End Sub
    Private Sub btn_cockpitPrecip_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cockpitPrecip_next.Click
        currCockpitPrecipSelectedIndex += 1
        TextureController(3)
        PictureboxMousePointer("pic_cockpitPrecip")

    End Sub
    Private Sub btn_externalPrecip_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_externalPrecip_Previous.Click
        currExternalPrecipSelectedIndex -= 1
        TextureController(4)
        PictureboxMousePointer("pic_externalPrecip")

    End Sub
    Private Sub btn_externalPrecip_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_externalPrecip_next.Click
        currExternalPrecipSelectedIndex += 1
        TextureController(4)
        PictureboxMousePointer("pic_externalPrecip")

    End Sub
    Private Sub btn_thunderstorms_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_thunderstorms_Previous.Click
        currThunderstormSelectedIndex -= 1
        TextureController(5)
        PictureboxMousePointer("pic_thunderstorms")

    End Sub
    Private Sub btn_thunderstorms_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_thunderstorms_next.Click
        currThunderstormSelectedIndex += 1
        TextureController(5)
        PictureboxMousePointer("pic_thunderstorms")

    End Sub
    ''' <summary>
    ''' Switching tabs also activates the first category of that tab: runway lights here, and
    ''' cockpit precipitation for the Sounds tab.
    ''' </summary>
    Private Sub btn_LightsTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LightsTab.Click
        EnableTabButtons(0)
        EnablePanels(0)
        PicBoxController(0, "pic_halo")
    End Sub
    Private Sub btn_SoundsTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SoundsTab.Click
        EnableTabButtons(1)
        EnablePanels(1)
        PicBoxController(3, "pic_cockpitPrecip")
    End Sub
    ''' <summary>
    ''' Fills the shared menu with every runway light variation and opens it 40 pixels left of the
    ''' button and 30 below it. The height is the menu's preferred height capped at 200. For
    ''' example, a preferred height of 340 gives 200, and 120 stays 120.
    ''' </summary>
    Private Sub btn_halo_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_halo_menu.Click
        Cursor.Current = Cursors.WaitCursor
        Dim x As Integer = btn_halo_menu.Location.X - 40
        Dim y As Integer = btn_halo_menu.Location.Y + 30

        ' Must be set before the menu opens, because menu_ItemClicked uses it to route the clicked
        ' text.
        mMenuCategory = "Halo"
        mMenu.Items.Clear()
        For i As Integer = 0 To haloCount - 1
            mMenu.Items.Add(haloDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If
        mMenu.Show(Me, x, y)

    End Sub
    ''' <summary>
    ''' Same menu setup as the runway lights menu, filled with the strobe variations.
    ''' </summary>
    Private Sub btn_strobe_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_strobe_menu.Click
        Cursor.Current = Cursors.WaitCursor
        Dim x As Integer = btn_strobe_menu.Location.X - 40
        Dim y As Integer = btn_strobe_menu.Location.Y + 30

        mMenuCategory = "Strobe"
        mMenu.Items.Clear()
        For i As Integer = 0 To strobeCount - 1
            mMenu.Items.Add(strobeDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If
        mMenu.Show(Me, x, y)

    End Sub
    Private Sub btn_spot_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_spot_menu.Click
        Cursor.Current = Cursors.WaitCursor
        Dim x As Integer = btn_spot_menu.Location.X - 40
        Dim y As Integer = btn_spot_menu.Location.Y + 30

        mMenuCategory = "Spot"
        mMenu.Items.Clear()
        For i As Integer = 0 To spotCount - 1
            mMenu.Items.Add(spotDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If
        ' The spot and thunderstorm buttons sit at the right edge, so the 250-wide menu is pulled
        ' left. Button X 620 gives x 580; 580 + 250 exceeds the panel Right of 707, so x becomes
        ' 457.
        If (x + 250) > pnl_lights.Right Then
            x = pnl_lights.Right - 250
        End If

        mMenu.Show(Me, x, y)

    End Sub
    ''' <summary>
    ''' Same menu setup as the runway lights menu, filled with the cockpit precipitation variations.
    ''' </summary>
    Private Sub btn_cockpitPrecip_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cockpitPrecip_menu.Click
        Cursor.Current = Cursors.WaitCursor
        Dim x As Integer = btn_cockpitPrecip_menu.Location.X - 40
        Dim y As Integer = btn_cockpitPrecip_menu.Location.Y + 30

        mMenuCategory = "CockpitPrecip"
        mMenu.Items.Clear()
        For i As Integer = 0 To cockpitPrecipCount - 1
            mMenu.Items.Add(cockpitPrecipDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If
        mMenu.Show(Me, x, y)

    End Sub
    ''' <summary>
    ''' Same menu setup as the runway lights menu, filled with the external precipitation
    ''' variations.
    ''' </summary>
    Private Sub btn_externalPrecip_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_externalPrecip_menu.Click
        Cursor.Current = Cursors.WaitCursor
        Dim x As Integer = btn_externalPrecip_menu.Location.X - 40
        Dim y As Integer = btn_externalPrecip_menu.Location.Y + 30

        mMenuCategory = "ExternalPrecip"
        mMenu.Items.Clear()
        For i As Integer = 0 To externalPrecipCount - 1
            mMenu.Items.Add(externalPrecipDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If
        mMenu.Show(Me, x, y)

    End Sub
    ''' <summary>
    ''' Same menu setup as the runway lights menu, filled with the thunderstorm variations.
    ''' </summary>
    Private Sub btn_thunderstorms_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_thunderstorms_menu.Click
        Cursor.Current = Cursors.WaitCursor
        Dim x As Integer = btn_thunderstorms_menu.Location.X - 40
        Dim y As Integer = btn_thunderstorms_menu.Location.Y + 30

        mMenuCategory = "Thunderstorms"
        mMenu.Items.Clear()
        For i As Integer = 0 To thunderstormCount - 1
            mMenu.Items.Add(thunderstormDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If
        ' Pulls the 250-wide menu left so its right edge does not pass the right edge of the
        ' Sounds panel.
        If (x + 250) > pnl_sounds.Right Then
            x = pnl_sounds.Right - 250
        End If

        mMenu.Show(Me, x, y)

    End Sub
    ''' <summary>
    ''' Handles a choice from the shared menu for the category stored in mMenuCategory. The trimmed
    ''' text is written to FSXE_Texture_Set_Props first, because getIndexFromText looks the position
    ''' up from that stored value. The index is set next, and TextureController then reloads
    ''' everything from it. Finally, the category's thumbnail is highlighted as active.
    ''' </summary>
    Private Sub menu_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        If Not bLoading Then
            Dim x As Integer
            Select Case mMenuCategory
                Case "Halo"
                    FSXE_Texture_Set_Props.mHalo = e.ClickedItem.Text.Trim
                    x = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currHaloSelectedIndex = x
                    TextureController(0)
                    PictureboxMousePointer("pic_halo")
                Case "Strobe"
                    FSXE_Texture_Set_Props.mStrobe = e.ClickedItem.Text.Trim
                    x = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currStrobeSelectedIndex = x
                    TextureController(1)
                    PictureboxMousePointer("pic_strobe")
                Case "Spot"
                    FSXE_Texture_Set_Props.mSpot = e.ClickedItem.Text.Trim
                    x = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currSpotSelectedIndex = x
                    TextureController(2)
                    PictureboxMousePointer("pic_spot")
                Case "CockpitPrecip"
                    FSXE_Texture_Set_Props.mCockpitPrecip = e.ClickedItem.Text.Trim
                    x = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currCockpitPrecipSelectedIndex = x
                    TextureController(3)
                    PictureboxMousePointer("pic_cockpitPrecip")
                Case "ExternalPrecip"
                    FSXE_Texture_Set_Props.mExternalPrecip = e.ClickedItem.Text.Trim
                    x = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currExternalPrecipSelectedIndex = x
                    TextureController(4)
                    PictureboxMousePointer("pic_externalPrecip")
                Case "Thunderstorms"
                    FSXE_Texture_Set_Props.mThunderstorm = e.ClickedItem.Text.Trim
                    x = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currThunderstormSelectedIndex = x
                    TextureController(5)
                    PictureboxMousePointer("pic_thunderstorms")
            End Select
        End If
    End Sub

End Class
