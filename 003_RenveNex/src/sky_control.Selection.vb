' Part of a user control that lets the user choose one variation for each of eight weather
' textures: sky dawn, day, dusk and night, then sun, moon, lightning and flare. PopSelectedSky is
' the entry point: it copies the texture set's current names into the control's curr* fields,
' finds each name's position in its variation array, sets up the menu and tooltips, loads every
' thumbnail, and shows the dawn screenshots and labels. TextureController applies a newly chosen
' variation. PicBoxController only re-shows a texture that is already chosen and highlights its
' picture box. Every switch uses the same index order, 0 for dawn through 7 for flare, which is
' also the slot order of mThumbsArray and of the main form's texture labels. State is shared
' through FSXE_Data_Class, FSXE_Texture_Set_Props and FSXE_Engine.mainForm, and the *Dirs arrays
' read by GetSelectedIndices must already be filled, for example by GetTexturesCount, before
' PopSelectedSky runs.
Imports RenveNex.RenveNexHCI
Imports System.Windows.Forms
Imports FSImaging.ImageHelperNS
Imports System.Drawing.Drawing2D

Partial Public Class sky_control
    Inherits System.Windows.Forms.UserControl


#Region "Private Methods"

    'set up the tooltips for the select buttons and texture pictures
    Private Sub setTooltips()

        'to quickly remove all tooltips
        If Not FSXE_Data_Class.mTooltip Is Nothing Then
            ' Disposing the previous ToolTip drops every text it held, so a repeat call starts
            ' from a fresh component instead of layering a second tooltip over the same controls.
            FSXE_Data_Class.mTooltip.Dispose()
        End If

        FSXE_Data_Class.mTooltip = New ToolTip
        ' The delays are in milliseconds: a tip appears after half a second over a control, stays
        ' up for five seconds, and takes another half second to appear when the pointer moves to a
        ' different control.
        FSXE_Data_Class.mTooltip.AutoPopDelay = 5000
        FSXE_Data_Class.mTooltip.InitialDelay = 500
        FSXE_Data_Class.mTooltip.ReshowDelay = 500
        FSXE_Data_Class.mTooltip.ShowAlways = False

        'force all tooltips to display
        FSXE_Data_Class.mTooltip.ShowAlways = True
        ' The tooltip is deactivated while the texts are registered and is turned back on only
        ' after all of them are set.
        FSXE_Data_Class.mTooltip.Active = False

        'this panel
        FSXE_Data_Class.mTooltip.SetToolTip(btn_sky_dawn_menu, "Click to view texture variations list")
        ' Each of the eight textures gets the same three button tips for menu, previous and next,
        ' plus a picture-box tip naming the texture, so a texture added to the control needs its
        ' own four lines here.
        FSXE_Data_Class.mTooltip.SetToolTip(btn_sky_dawn_previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_sky_dawn_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_SkyDawn, "Click to select Sky Dawn")

        FSXE_Data_Class.mTooltip.SetToolTip(btn_sky_day_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_sky_day_previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_sky_day_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_SkyDay, "Click to select Sky Day")

        FSXE_Data_Class.mTooltip.SetToolTip(btn_sky_dusk_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_sky_dusk_previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_sky_dusk_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_SkyDusk, "Click to select Sky Dusk")

        FSXE_Data_Class.mTooltip.SetToolTip(btn_sky_night_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_sky_night_previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_sky_night_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_SkyNight, "Click to select Sky Night")

        FSXE_Data_Class.mTooltip.SetToolTip(btn_sun_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_sun_previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_sun_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_sun, "Click to select Sun")

        FSXE_Data_Class.mTooltip.SetToolTip(btn_moon_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_moon_previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_moon_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_moon, "Click to select Moon")

        FSXE_Data_Class.mTooltip.SetToolTip(btn_lightning_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_lightning_previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_lightning_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_lightning, "Click to select Lightning")

        FSXE_Data_Class.mTooltip.SetToolTip(btn_flare_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_flare_previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_flare_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_flare, "Click to select Flare")

        ' These two buttons switch between the sky panel and the sun, moon, lightning and flare
        ' panel, as EnablePanels and EnableTabButtons do for index 0 and 1.
        FSXE_Data_Class.mTooltip.SetToolTip(btn_SkyTab, "Click to select the Sky textures tabstrip")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_SunMoonTab, "Click to select the Sun/Moon/Lightning textures tabstrip")

        'implement the changes
        FSXE_Data_Class.mTooltip.Active = True
        ' ShowAlways is switched off and on again after reactivation, which leaves the tooltip
        ' active with ShowAlways set, so tips also appear when the hosting form is not the active
        ' window.
        FSXE_Data_Class.mTooltip.ShowAlways = False
        FSXE_Data_Class.mTooltip.ShowAlways = True

    End Sub

    'write these 'current selection' labels in the stand-alone model while selecting textures
    Private Sub WriteCurrSelectedLabels()

        ' Labels 01 to 08 follow the same order as TextureController's index: dawn, day, dusk,
        ' night, sun, moon, lightning, flare.
        FSXE_Engine.mainForm.lbl_texture_01.Text = currSkyDawn
        FSXE_Engine.mainForm.lbl_texture_02.Text = currSkyDay
        FSXE_Engine.mainForm.lbl_texture_03.Text = currSkyDusk
        FSXE_Engine.mainForm.lbl_texture_04.Text = currSkyNight
        FSXE_Engine.mainForm.lbl_texture_05.Text = currSun
        FSXE_Engine.mainForm.lbl_texture_06.Text = currMoon
        FSXE_Engine.mainForm.lbl_texture_07.Text = currLightning
        FSXE_Engine.mainForm.lbl_texture_08.Text = currFlare

        'force txt of array to display
        FSXE_Engine.HideTextureTypeLabels(8)

        'the tooltip will override the text property...so put the labels exactly the same for now
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_01, "Sky Dawn: " & currSkyDawn)
        ' Each tooltip adds the texture type before the variation name, for example "Sky Day: "
        ' followed by the day variation, so hovering a label shows which of the eight slots it
        ' belongs to.
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_02, "Sky Day: " & currSkyDay)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_03, "Sky Dusk: " & currSkyDusk)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_04, "Sky Night: " & currSkyNight)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_05, "Sun: " & currSun)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_06, "Moon: " & currMoon)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_07, "Lightning: " & currLightning)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_08, "Flare: " & currFlare)

    End Sub

    'write the currently selected texture to the label
    Private Sub WriteCurrSelTexture(ByVal textureType As String, ByVal value As String)

        'set label
        Dim label As String = textureType & ": " & value
        ' For a textureType of "Sky Dusk" and a value of "v2", the label reads "Sky Dusk: v2".
        FSXE_Engine.mainForm.lbl_selected_texture.Text = label

        'set custom WxTexture props in the Data class for Trash Catchers and Mixers
        If InStr(textureType, "Sky", CompareMethod.Text) Then
            ' InStr returns a position, and any nonzero position counts as True. With
            ' CompareMethod.Text the match ignores case, so every type containing "sky" goes to
            ' the Sky category.
            FSXE_Data_Class.WxTextureCat = "Sky"

        Else
            ' Sun and Moon share one category and Lightning and Flare another. These strings are
            ' the same category names GetTexturesCount passes to getDirNames. A type matching none
            ' of these cases leaves WxTextureCat at its previous value.
            Select Case textureType
                Case Is = "Sun"
                    FSXE_Data_Class.WxTextureCat = "Sun_And_Moon"

                Case Is = "Moon"
                    FSXE_Data_Class.WxTextureCat = "Sun_And_Moon"

                Case Is = "Lightning"
                    FSXE_Data_Class.WxTextureCat = "Lightning_And_Flare"

                Case Is = "Flare"
                    FSXE_Data_Class.WxTextureCat = "Lightning_And_Flare"
            End Select
        End If

        ' Sky types are mapped from the display form, for example "Sky Dawn", to the underscore
        ' form "sky_dawn" that GetTexturesCount passes to getDirNames. The other four display
        ' names already equal their names there, so Case Else passes them through unchanged.
        Select Case textureType
            Case Is = "Sky Dawn"
                FSXE_Data_Class.WxTextureName = "sky_dawn"

            Case Is = "Sky Day"
                FSXE_Data_Class.WxTextureName = "sky_day"

            Case Is = "Sky Dusk"
                FSXE_Data_Class.WxTextureName = "sky_dusk"

            Case Is = "Sky Night"
                FSXE_Data_Class.WxTextureName = "sky_night"

            Case Else
                FSXE_Data_Class.WxTextureName = textureType
        End Select

        ' The variation is stored last, so after the call WxTextureCat, WxTextureName and
        ' WxTextureVariation together describe the texture whose label was just written.
        FSXE_Data_Class.WxTextureVariation = value

    End Sub

    'set up the Menu item defaults
    Private Sub setupMenuDefaults()

        'font
        Dim mFont As New Font("verdana", 8, FontStyle.Bold)

        'register with the item click event
        RemoveHandler mMenu.ItemClicked, AddressOf menu_ItemClicked
        ' Removing the handler before adding it keeps exactly one subscription, even though
        ' PopSelectedSky runs this on every call. Without the removal, menu_ItemClicked would fire
        ' once for each earlier call.
        AddHandler mMenu.ItemClicked, AddressOf menu_ItemClicked

        'menu properties
        mMenu.BackColor = Color.LightSteelBlue
        mMenu.ForeColor = Color.White
        ' With AutoSize off, the menu keeps the size it is given instead of resizing to fit its
        ' items.
        mMenu.AutoSize = False
        mMenu.Font = mFont

    End Sub

    'find the index of each currently selected texture in its array of variations
    Private Sub GetSelectedIndices()

        ' Each loop scans the whole array with no early exit, so if a name occurs twice the last
        ' match wins. If the current name is not found, the index field keeps whatever value it
        ' had before. Only the stored set name is trimmed, not the array entries.
        Dim i As Integer

        ' Example: if skyDawnDirs is {"a", "b", "c"} and mSkyDawn is "b ", the trimmed name
        ' matches at i = 1, so currSkyDawnSelectedIndex becomes 1.
        For i = 0 To skyDawnDirs.Length - 1
            If skyDawnDirs(i) = FSXE_Texture_Set_Props.mSkyDawn.Trim Then
                currSkyDawnSelectedIndex = i
            End If
        Next i

        For i = 0 To skyDayDirs.Length - 1
            If skyDayDirs(i) = FSXE_Texture_Set_Props.mSkyDay.Trim Then
                currSkyDaySelectedIndex = i
            End If
        Next i

        For i = 0 To skyDuskDirs.Length - 1
            If skyDuskDirs(i) = FSXE_Texture_Set_Props.mSkyDusk.Trim Then
                currSkyDuskSelectedIndex = i
            End If
        Next i

        For i = 0 To skyNightDirs.Length - 1
            If skyNightDirs(i) = FSXE_Texture_Set_Props.mSkyNight.Trim Then
                currSkyNightSelectedIndex = i
            End If
        Next i

        For i = 0 To sunDirs.Length - 1
            If sunDirs(i) = FSXE_Texture_Set_Props.mSun.Trim Then
                currSunSelectedIndex = i
            End If
        Next i

        For i = 0 To moonDirs.Length - 1
            If moonDirs(i) = FSXE_Texture_Set_Props.mMoon.Trim Then
                currMoonSelectedIndex = i
            End If
        Next i

        For i = 0 To lightningDirs.Length - 1
            If lightningDirs(i) = FSXE_Texture_Set_Props.mLightning.Trim Then
                currLightningSelectedIndex = i
            End If
        Next i

        For i = 0 To flareDirs.Length - 1
            If flareDirs(i) = FSXE_Texture_Set_Props.mFlare.Trim Then
                currFlareSelectedIndex = i
            End If
        Next i

    End Sub

    'populate the arrays of variations and their counts for each texture
    Private Sub GetTexturesCount()

        'if there's at least 1 alternate dir then (re)assign the global arrays
        skyDawnDirs = FSXE_Texture_Set_Functions.getDirNames("sky_dawn", "Sky")
        ' The array field is reassigned whatever getDirNames returns. A Nothing result sets the
        ' count to 0 and leaves the field as Nothing, while an array sets the count to its length.
        If Not skyDawnDirs Is Nothing Then
            skyDawnCount = skyDawnDirs.Length
        Else
            skyDawnCount = 0
        End If

        skyDayDirs = FSXE_Texture_Set_Functions.getDirNames("sky_day", "Sky")
        If Not skyDayDirs Is Nothing Then
            skyDayCount = skyDayDirs.Length
        Else
            skyDayCount = 0
        End If

        skyDuskDirs = FSXE_Texture_Set_Functions.getDirNames("sky_dusk", "Sky")
        If Not skyDuskDirs Is Nothing Then
            skyDuskCount = skyDuskDirs.Length
        Else
            skyDuskCount = 0
        End If

        skyNightDirs = FSXE_Texture_Set_Functions.getDirNames("sky_night", "Sky")
        If Not skyNightDirs Is Nothing Then
            skyNightCount = skyNightDirs.Length
        Else
            skyNightCount = 0
        End If

        '--------------------------------------------------------------------------------------------

        sunDirs = FSXE_Texture_Set_Functions.getDirNames("Sun", "Sun_And_Moon")
        ' The second group uses mixed-case texture names and combined category names, the same
        ' pairs WriteCurrSelTexture produces for WxTextureName and WxTextureCat.
        If Not sunDirs Is Nothing Then
            sunCount = sunDirs.Length
        Else
            sunCount = 0
        End If

        moonDirs = FSXE_Texture_Set_Functions.getDirNames("Moon", "Sun_And_Moon")
        If Not moonDirs Is Nothing Then
            moonCount = moonDirs.Length
        Else
            moonCount = 0
        End If

        lightningDirs = FSXE_Texture_Set_Functions.getDirNames("Lightning", "Lightning_And_Flare")
        If Not lightningDirs Is Nothing Then
            lightningCount = lightningDirs.Length
        Else
            lightningCount = 0
        End If

        flareDirs = FSXE_Texture_Set_Functions.getDirNames("Flare", "Lightning_And_Flare")
        If Not flareDirs Is Nothing Then
            flareCount = flareDirs.Length
        Else
            flareCount = 0
        End If

    End Sub

    'various calls for each of the textures
    Private Sub GetScreenShots(ByVal value As String, ByVal path As String)

        'Show a larger photo of each texture in a slideshow
        FSXE_Data_Class.mImageArray = Nothing
        ' The array is cleared first and then replaced by the screenshots found for this variation
        ' under the given path. Element 0 is shown straight away, so the result needs at least one
        ' image.
        FSXE_Data_Class.mImageArray = FSXE_Texture_Set_Functions.GetTextureScreenShots(value, path)

        'show the textures in the pic box via the transition class
        FSXE_Engine.mainForm.pic_large.ImageA = FSXE_Data_Class.mImageArray(0)
        ' With TransitionType None, Go() shows the first screenshot at once instead of animating
        ' from the image that was displayed before.
        FSXE_Engine.mainForm.pic_large.TransitionType = RenveNex.Hifisim.ImageTransitionControl.TransitionTypes.None
        FSXE_Engine.mainForm.pic_large.Go()
        FSXE_Data_Class.currImageArrayPosn = 0 'initial array position of slideshow

    End Sub

    'the two arrays are used in the texture Sets
    Private Sub ShowCurrTextures()

        ' ReDim without Preserve discards the previous eight thumbnails. Slots 0 to 7 follow
        ' TextureController's index order, and TextureController later replaces single slots in
        ' place, so this must run before any of those updates.
        ReDim FSXE_Data_Class.mThumbsArray(7)

        '------------------------------------------------------------------------------------------------------
        FSXE_Data_Class.mThumbsArray(0) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSkyDawnPath, FSXE_Texture_Set_Props.mSkyDawn)
        FSXE_Data_Class.mThumbsArray(1) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSkyDayPath, FSXE_Texture_Set_Props.mSkyDay)
        FSXE_Data_Class.mThumbsArray(2) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSkyDuskPath, FSXE_Texture_Set_Props.mSkyDusk)
        FSXE_Data_Class.mThumbsArray(3) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSkyNightPath, FSXE_Texture_Set_Props.mSkyNight)
        FSXE_Data_Class.mThumbsArray(4) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSunPath, FSXE_Texture_Set_Props.mSun)
        FSXE_Data_Class.mThumbsArray(5) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mMoonPath, FSXE_Texture_Set_Props.mMoon)
        FSXE_Data_Class.mThumbsArray(6) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mLightningPath, FSXE_Texture_Set_Props.mLightning)
        FSXE_Data_Class.mThumbsArray(7) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mFlarePath, FSXE_Texture_Set_Props.mFlare)

        'set the image of each PicBox
        pic_SkyDawn.Image = FSXE_Data_Class.mThumbsArray(0)
        ' Each picture box takes the image from its matching slot, so the array and the boxes show
        ' the same thumbnails.
        pic_SkyDay.Image = FSXE_Data_Class.mThumbsArray(1)
        pic_SkyDusk.Image = FSXE_Data_Class.mThumbsArray(2)
        pic_SkyNight.Image = FSXE_Data_Class.mThumbsArray(3)

        pic_sun.Image = FSXE_Data_Class.mThumbsArray(4)
        pic_moon.Image = FSXE_Data_Class.mThumbsArray(5)
        pic_lightning.Image = FSXE_Data_Class.mThumbsArray(6)
        pic_flare.Image = FSXE_Data_Class.mThumbsArray(7)

    End Sub

    ''' <summary>
    ''' Applies the variation at the current selected index for texture number index, where 0 is
    ''' dawn and 7 is flare. The caller must first move the matching curr*SelectedIndex, and that
    ''' index must lie inside the texture's *Dirs array. Each case stores the name both in the
    ''' control field and in FSXE_Texture_Set_Props, so ShowCurrTextures, GetSelectedIndices and the
    ''' label writers all see the same choice. An index outside 0 to 7 skips the Select but still
    ''' runs the dirty flag, the screenshot-button reset and the label refresh.
    ''' </summary>
    Private Sub TextureController(ByVal index As Integer)

        Select Case index
            Case Is = 0   'sky Dawn
                ' Example: if skyDawnDirs holds three names and currSkyDawnSelectedIndex has moved
                ' from 0 to 1, the second name becomes the dawn selection and its thumbnail
                ' replaces slot 0.
                currSkyDawn = skyDawnDirs(currSkyDawnSelectedIndex)
                FSXE_Texture_Set_Props.mSkyDawn = currSkyDawn

                'set the image
                FSXE_Data_Class.mThumbsArray(0) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSkyDawnPath, FSXE_Texture_Set_Props.mSkyDawn)
                ' The path stays the same and only the variation name changes, so the thumbnail is
                ' reloaded from the new name before it is assigned to the picture box.
                pic_SkyDawn.Image = FSXE_Data_Class.mThumbsArray(0)

                'param values set elsewhere
                GetScreenShots(currSkyDawn, FSXE_Texture_Set_Props.mSkyDawnPath)
                EnableSkyDawnButtons()
                ' WriteCurrSelTexture comes last in each case, so the shared Wx* properties
                ' describe the texture whose screenshots were just loaded.
                WriteCurrSelTexture("Sky Dawn", currSkyDawn)

            Case Is = 1    'sky day
                currSkyDay = skyDayDirs(currSkyDaySelectedIndex)
                FSXE_Texture_Set_Props.mSkyDay = currSkyDay

                'set the image
                FSXE_Data_Class.mThumbsArray(1) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSkyDayPath, FSXE_Texture_Set_Props.mSkyDay)
                pic_SkyDay.Image = FSXE_Data_Class.mThumbsArray(1)

                'param values set elsewhere
                GetScreenShots(currSkyDay, FSXE_Texture_Set_Props.mSkyDayPath)
                EnableSkyDayButtons()
                WriteCurrSelTexture("Sky Day", currSkyDay)

            Case Is = 2    'sky dusk
                currSkyDusk = skyDuskDirs(currSkyDuskSelectedIndex)
                FSXE_Texture_Set_Props.mSkyDusk = currSkyDusk

                'set the image
                FSXE_Data_Class.mThumbsArray(2) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSkyDuskPath, FSXE_Texture_Set_Props.mSkyDusk)
                pic_SkyDusk.Image = FSXE_Data_Class.mThumbsArray(2)

                'param values set elsewhere
                GetScreenShots(currSkyDusk, FSXE_Texture_Set_Props.mSkyDuskPath)
                EnableSkyDuskButtons()
                WriteCurrSelTexture("Sky Dusk", currSkyDusk)

            Case Is = 3    'sky night
                currSkyNight = skyNightDirs(currSkyNightSelectedIndex)
                FSXE_Texture_Set_Props.mSkyNight = currSkyNight

                'set the image
                FSXE_Data_Class.mThumbsArray(3) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSkyNightPath, FSXE_Texture_Set_Props.mSkyNight)
                pic_SkyNight.Image = FSXE_Data_Class.mThumbsArray(3)

                'param values set elsewhere
                GetScreenShots(currSkyNight, FSXE_Texture_Set_Props.mSkyNightPath)
                EnableSkyNightButtons()
                WriteCurrSelTexture("Sky Night", currSkyNight)

            Case Is = 4   'Sun
                currSun = sunDirs(currSunSelectedIndex)
                FSXE_Texture_Set_Props.mSun = currSun

                'set the image
                FSXE_Data_Class.mThumbsArray(4) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSunPath, FSXE_Texture_Set_Props.mSun)
                pic_sun.Image = FSXE_Data_Class.mThumbsArray(4)

                'param values set elsewhere
                GetScreenShots(currSun, FSXE_Texture_Set_Props.mSunPath)
                EnableSunButtons()
                WriteCurrSelTexture("Sun", currSun)

            Case Is = 5    'Moon
                currMoon = moonDirs(currMoonSelectedIndex)
                FSXE_Texture_Set_Props.mMoon = currMoon

                'set the image
                FSXE_Data_Class.mThumbsArray(5) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mMoonPath, FSXE_Texture_Set_Props.mMoon)
                pic_moon.Image = FSXE_Data_Class.mThumbsArray(5)

                'param values set elsewhere
                GetScreenShots(currMoon, FSXE_Texture_Set_Props.mMoonPath)
                EnableMoonButtons()
                WriteCurrSelTexture("Moon", currMoon)

            Case Is = 6    'Lightning
                currLightning = lightningDirs(currLightningSelectedIndex)
                FSXE_Texture_Set_Props.mLightning = currLightning

                'set the image
                FSXE_Data_Class.mThumbsArray(6) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mLightningPath, FSXE_Texture_Set_Props.mLightning)
                pic_lightning.Image = FSXE_Data_Class.mThumbsArray(6)

                'param values set elsewhere
                GetScreenShots(currLightning, FSXE_Texture_Set_Props.mLightningPath)
                EnableLightningButtons()
                WriteCurrSelTexture("Lightning", currLightning)

            Case Is = 7    'Flare
                currFlare = flareDirs(currFlareSelectedIndex)
                FSXE_Texture_Set_Props.mFlare = currFlare

                'set the image
                FSXE_Data_Class.mThumbsArray(7) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mFlarePath, FSXE_Texture_Set_Props.mFlare)
                pic_flare.Image = FSXE_Data_Class.mThumbsArray(7)

                'param values set elsewhere
                GetScreenShots(currFlare, FSXE_Texture_Set_Props.mFlarePath)
                EnableFlareButtons()
                WriteCurrSelTexture("Flare", currFlare)
        End Select

        'flag the current dirty state if we selected a texture instead of loading it
        If Not bLoading Then
            ' the current set has been modified and is dirty
            FSXE_Texture_Set_Props.IsDirty = True
        End If

        'init the Screen Shot buttons
        FSXE_Engine.disableSSButtons()

        'write the selected labels' current cell content
        WriteCurrSelectedLabels()

    End Sub

    ''' <summary>
    ''' Unlike TextureController, this changes no selection and leaves thumbnails and the dirty flag
    ''' alone. It reloads screenshots and labels for the texture already chosen at slot index and
    ''' then highlights PicBoxName, which must equal the picture box's Name, for example "pic_moon"
    ''' for index 5.
    ''' </summary>
    Private Sub PicBoxController(ByVal index As Integer, ByVal PicBoxName As String)

        Select Case index

            Case Is = 0    'sky Dawn

                GetScreenShots(currSkyDawn, FSXE_Texture_Set_Props.mSkyDawnPath)
                EnableSkyDawnButtons()
                WriteCurrSelTexture("Sky Dawn", currSkyDawn)

            Case Is = 1    'sky day

                GetScreenShots(currSkyDay, FSXE_Texture_Set_Props.mSkyDayPath)
                EnableSkyDayButtons()
                WriteCurrSelTexture("Sky Day", currSkyDay)

            Case Is = 2    'sky dusk

                GetScreenShots(currSkyDusk, FSXE_Texture_Set_Props.mSkyDuskPath)
                EnableSkyDuskButtons()
                WriteCurrSelTexture("Sky Dusk", currSkyDusk)

            Case Is = 3    'sky night

                GetScreenShots(currSkyNight, FSXE_Texture_Set_Props.mSkyNightPath)
                EnableSkyNightButtons()
                WriteCurrSelTexture("Sky Night", currSkyNight)

            Case Is = 4    'Sun

                GetScreenShots(currSun, FSXE_Texture_Set_Props.mSunPath)
                EnableSunButtons()
                WriteCurrSelTexture("Sun", currSun)

            Case Is = 5    'Moon

                GetScreenShots(currMoon, FSXE_Texture_Set_Props.mMoonPath)
                EnableMoonButtons()
                WriteCurrSelTexture("Moon", currMoon)

            Case Is = 6   'Lightning

                GetScreenShots(currLightning, FSXE_Texture_Set_Props.mLightningPath)
                EnableLightningButtons()
                WriteCurrSelTexture("Lightning", currLightning)

            Case Is = 7     'Flare

                GetScreenShots(currFlare, FSXE_Texture_Set_Props.mFlarePath)
                EnableFlareButtons()
                WriteCurrSelTexture("Flare", currFlare)

        End Select

        'init the Screen Shot buttons
        FSXE_Engine.disableSSButtons()

        'put a highlighted border on the currently selected PicBox only
        PictureboxMousePointer(PicBoxName)

    End Sub

    ''' <summary>
    ''' The button for the tab already shown is disabled and the other is enabled: index 0 disables
    ''' btn_SkyTab and enables btn_SunMoonTab. Any value other than 0 or 1 enables both.
    ''' </summary>
    Private Sub EnableTabButtons(ByVal index As Integer)

        btn_SkyTab.Enabled = IIf(index = 0, False, True)
        btn_SunMoonTab.Enabled = IIf(index = 1, False, True)

    End Sub

    ''' <summary>
    ''' Index 0 shows only pnl_sky and index 1 shows only pnl_sunmoon. Any other value hides both
    ''' panels.
    ''' </summary>
    Private Sub EnablePanels(ByVal index As Integer)

        pnl_sky.Visible = IIf(index = 0, True, False)
        pnl_sunmoon.Visible = IIf(index = 1, True, False)

    End Sub

    ''' <summary>
    ''' Visits only picture boxes that sit directly inside a Panel that is itself a direct child of
    ''' this control; deeper nesting is not searched. The name comparison is case-sensitive against
    ''' the trimmed argument, and if nothing matches, every box is reset to the unselected look.
    ''' </summary>
    Private Sub PictureboxMousePointer(ByVal picBoxName As String)

        'display the selected texture's picture
        For Each ctl As Control In MyBase.Controls

            If TypeOf ctl Is Panel Then
                For Each ctl2 As Control In ctl.Controls

                    If TypeOf ctl2 Is PictureBox Then
                        With CType(ctl2, PictureBox)

                            'only highlight the current picturebox
                            If .Name = picBoxName.Trim Then
                                ' The selected box gets a sunken border and the default cursor to
                                ' show it is already chosen, while every other box shows a hand
                                ' cursor to invite a click.
                                .BorderStyle = BorderStyle.Fixed3D
                                .Cursor = Cursors.Default

                            Else
                                .BorderStyle = BorderStyle.None
                                .Cursor = Cursors.Hand
                            End If
                        End With
                    End If
                Next ctl2
            End If
        Next ctl

    End Sub

#End Region

#Region "Public Method"
    
    'show various labels/thumbs for the currently selected skyset
    Public Sub PopSelectedSky()

        'set globals
        currSun = FSXE_Texture_Set_Props.mSun
        ' The order matters: the curr* fields must be set before the labels are written, and
        ' ShowCurrTextures must size mThumbsArray before TextureController replaces single slots
        ' in it. Dawn is presented as the initial selection, matching the "pic_SkyDawn" highlight
        ' below.
        currMoon = FSXE_Texture_Set_Props.mMoon
        currSkyDawn = FSXE_Texture_Set_Props.mSkyDawn
        currSkyDay = FSXE_Texture_Set_Props.mSkyDay
        currSkyDusk = FSXE_Texture_Set_Props.mSkyDusk
        currSkyNight = FSXE_Texture_Set_Props.mSkyNight
        currLightning = FSXE_Texture_Set_Props.mLightning
        currFlare = FSXE_Texture_Set_Props.mFlare

        'get the index of the currently selected texture for iterating through the arrays
        GetSelectedIndices()

        'ensure toolbox buttons have been added to the menu strip
        setupMenuDefaults()

        'set up tooltips for buttons
        setTooltips()

        'populate the two (2) info arrays
        ShowCurrTextures()

        'Show a larger photo of each texture in a slideshow
        GetScreenShots(currSkyDawn, FSXE_Texture_Set_Props.mSkyDawnPath)

        'set label
        WriteCurrSelTexture("Sky Dawn", currSkyDawn)

        'write the selected labels' current cell content
        WriteCurrSelectedLabels()

        'init the selected PicBox mousePointer
        PictureboxMousePointer("pic_SkyDawn")

        'enable the buttons of each texture
        EnableSkyDawnButtons()
        ' All eight button groups are refreshed here, whereas TextureController and
        ' PicBoxController each refresh only the group of the one texture they handle.
        EnableSkyDayButtons()
        EnableSkyDuskButtons()
        EnableSkyNightButtons()
        EnableSunButtons()
        EnableMoonButtons()
        EnableLightningButtons()
        EnableFlareButtons()

        'init the Screen Shot buttons
        FSXE_Engine.disableSSButtons()

    End Sub

#End Region

End Class
