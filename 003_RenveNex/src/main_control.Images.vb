' Fills the control's picture boxes and labels with the thumbnails and names of the current
' texture set, switches between four tab panels, picks a random favourite and starts an XML
' backup. Each Load*Images method reads pairs of shared values from FSXE_Texture_Set_Props, a path
' and a texture name. It passes both to FSXE_Texture_Set_Functions.getThumbImage for the picture
' box and shows the name in the matching label, so those properties must be set before the methods
' run. The tab buttons share one index from 0 to 3, which EnableTabButtons and EnablePanels both
' use to keep the active button disabled and only its panel visible.
Partial Public Class main_control
    Inherits System.Windows.Forms.UserControl

#Region "PopulateImages"
    ''' <summary>
    ''' Each slot is filled as a pair: the thumbnail comes from the path and name together, and the
    ''' label repeats just the name, so the picture and caption of a slot come from the same two
    ''' properties.
    ''' </summary>
    Private Sub LoadCloudImages()
        Me.picCirrus.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mCirrusFewPath, FSXE_Texture_Set_Props.mCirrusFew)
        Me.lbl_cirrus.Text = FSXE_Texture_Set_Props.mCirrusFew
        Me.picCumulus.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mCumulusPath, FSXE_Texture_Set_Props.mCumulus)
        Me.lbl_cumulus.Text = FSXE_Texture_Set_Props.mCumulus
        Me.picStratus.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mStratusPath, FSXE_Texture_Set_Props.mStratus)
        Me.lbl_stratus.Text = FSXE_Texture_Set_Props.mStratus
        Me.picWispy.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mWispyPath, FSXE_Texture_Set_Props.mWispy)
        Me.lbl_wispy.Text = FSXE_Texture_Set_Props.mWispy
    End Sub
    ''' <summary>
    ''' Sky textures are grouped by time of day, and every slot uses the same path-plus-name lookup.
    ''' A new slot therefore needs its own property pair in FSXE_Texture_Set_Props, plus a picture
    ''' box and a label here.
    ''' </summary>
    Private Sub LoadSkyImages()
        Me.picSkyDawn.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSkyDawnPath, FSXE_Texture_Set_Props.mSkyDawn)
        Me.lbl_skyDawn.Text = FSXE_Texture_Set_Props.mSkyDawn
        Me.picSkyDay.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSkyDayPath, FSXE_Texture_Set_Props.mSkyDay)
        Me.lbl_skyDay.Text = FSXE_Texture_Set_Props.mSkyDay
        Me.picSkyDusk.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSkyDuskPath, FSXE_Texture_Set_Props.mSkyDusk)
        Me.lbl_skyDusk.Text = FSXE_Texture_Set_Props.mSkyDusk
        Me.picSkyNight.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSkyNightPath, FSXE_Texture_Set_Props.mSkyNight)
        Me.lbl_skyNight.Text = FSXE_Texture_Set_Props.mSkyNight
    End Sub
    ''' <summary>
    ''' The sun and moon slots are independent of each other, so the order of these two assignments
    ''' has no effect.
    ''' </summary>
    Private Sub LoadSunImages()
        Me.picSun.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSunPath, FSXE_Texture_Set_Props.mSun)
        Me.lbl_sun.Text = FSXE_Texture_Set_Props.mSun
        Me.picMoon.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mMoonPath, FSXE_Texture_Set_Props.mMoon)
        Me.lbl_moon.Text = FSXE_Texture_Set_Props.mMoon
    End Sub
    ''' <summary>
    ''' The lightning and flare slots follow the same pattern, each reading its own path and name
    ''' properties.
    ''' </summary>
    Private Sub LoadLightningImages()
        Me.picLightning.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mLightningPath, FSXE_Texture_Set_Props.mLightning)
        Me.lbl_lightning.Text = FSXE_Texture_Set_Props.mLightning
        Me.picFlare.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mFlarePath, FSXE_Texture_Set_Props.mFlare)
        Me.lbl_flare.Text = FSXE_Texture_Set_Props.mFlare
    End Sub
    ''' <summary>
    ''' Water has the most slots: one wave texture, eight colour slots (inland blue and brown, plus
    ''' ocean and tropical ocean at low, med and high) and the reflection, ten in all.
    ''' </summary>
    Private Sub LoadWaterImages()
        Me.picWaves.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mWaterWavePath, FSXE_Texture_Set_Props.mWaterWave)
        Me.lbl_Waves.Text = FSXE_Texture_Set_Props.mWaterWave

        Me.picInlandBlue.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mWaterColorInlandBluePath, FSXE_Texture_Set_Props.mWaterColorInlandBlue)
        Me.lbl_InlandBlue.Text = FSXE_Texture_Set_Props.mWaterColorInlandBlue

        Me.picInlandBrown.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mWaterColorInlandBrownPath, FSXE_Texture_Set_Props.mWaterColorInlandBrown)
        Me.lbl_InlandBrown.Text = FSXE_Texture_Set_Props.mWaterColorInlandBrown

        Me.picOceanLow.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mWaterColorOceanLowPath, FSXE_Texture_Set_Props.mWaterColorOceanLow)
        Me.lbl_OceanLow.Text = FSXE_Texture_Set_Props.mWaterColorOceanLow

        Me.picOceanMed.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mWaterColorOceanMedPath, FSXE_Texture_Set_Props.mWaterColorOceanMed)
        Me.lbl_OceanMed.Text = FSXE_Texture_Set_Props.mWaterColorOceanMed

        Me.picOceanHigh.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mWaterColorOceanHighPath, FSXE_Texture_Set_Props.mWaterColorOceanHigh)
        Me.lbl_OceanHigh.Text = FSXE_Texture_Set_Props.mWaterColorOceanHigh

        Me.picTropicalOceanLow.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mWaterColorTropicalOceanLowPath, FSXE_Texture_Set_Props.mWaterColorTropicalOceanLow)
        Me.lbl_TropicalOceanLow.Text = FSXE_Texture_Set_Props.mWaterColorTropicalOceanLow

        Me.picTropicalOceanMed.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mWaterColorTropicalOceanMedPath, FSXE_Texture_Set_Props.mWaterColorTropicalOceanMed)
        Me.lbl_TropicalOceanMed.Text = FSXE_Texture_Set_Props.mWaterColorTropicalOceanMed

        Me.picTropicalOceanHigh.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mWaterColorTropicalOceanHighPath, FSXE_Texture_Set_Props.mWaterColorTropicalOceanHigh)
        Me.lbl_TropicalOceanHigh.Text = FSXE_Texture_Set_Props.mWaterColorTropicalOceanHigh

        Me.picReflection.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mWaterReflectionPath, FSXE_Texture_Set_Props.mWaterReflection)
        Me.lbl_Reflection.Text = FSXE_Texture_Set_Props.mWaterReflection
    End Sub
    ''' <summary>
    ''' The road, highway and rail slots are filled the same way, one property pair each.
    ''' </summary>
    Private Sub LoadRoadsImages()
        Me.picRoad.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mRoadsPath, FSXE_Texture_Set_Props.mRoads)
        Me.lbl_roads.Text = FSXE_Texture_Set_Props.mRoads

        Me.picRoadHw.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mRoadsHwPath, FSXE_Texture_Set_Props.mRoadsHw)
        Me.lbl_roadsHw.Text = FSXE_Texture_Set_Props.mRoadsHw

        Me.picRail.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mRailPath, FSXE_Texture_Set_Props.mRail)
        Me.lbl_rail.Text = FSXE_Texture_Set_Props.mRail
    End Sub
    Private Sub LoadLightsImages()
        Me.picHalo.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mHaloPath, FSXE_Texture_Set_Props.mHalo)
        Me.lbl_halo.Text = FSXE_Texture_Set_Props.mHalo

        Me.picStrobe.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mStrobePath, FSXE_Texture_Set_Props.mStrobe)
        Me.lbl_strobe.Text = FSXE_Texture_Set_Props.mStrobe

        Me.picSpotlight.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mSpotPath, FSXE_Texture_Set_Props.mSpot)
        Me.lbl_spot.Text = FSXE_Texture_Set_Props.mSpot
    End Sub
    ''' <summary>
    ''' Although these are sound settings, they go through the same getThumbImage call as the visual
    ''' textures, so each one still needs a path and a name property.
    ''' </summary>
    Private Sub LoadSoundsImages()
        Me.picCockpitPrecip.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mCockpitPrecipPath, FSXE_Texture_Set_Props.mCockpitPrecip)
        Me.lbl_cockpitPrecip.Text = FSXE_Texture_Set_Props.mCockpitPrecip

        Me.picExternalPrecip.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mExternalPrecipPath, FSXE_Texture_Set_Props.mExternalPrecip)
        Me.lbl_externalPrecip.Text = FSXE_Texture_Set_Props.mExternalPrecip

        Me.picThunderstorm.Image = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mThunderstormPath, FSXE_Texture_Set_Props.mThunderstorm)
        Me.lbl_thunderstorms.Text = FSXE_Texture_Set_Props.mThunderstorm
    End Sub
#End Region
    '<summary>Enables and disables the tab buttons. </summary>
    Private Sub EnableTabButtons(ByVal index As Integer)
        ' Only the button whose index is passed is disabled, so the current tab cannot be clicked
        ' again. Any index outside 0 to 3 leaves all four buttons enabled.
        Me.btn_SkyTab.Enabled = IIf(index = 0, False, True)
        Me.btn_WaterTab.Enabled = IIf(index = 1, False, True)
        Me.btn_RoadsTab.Enabled = IIf(index = 2, False, True)
        Me.btn_OtherTab.Enabled = IIf(index = 3, False, True)
    End Sub
    '<summary>Enables and disables the panels that keep the screen organized. </summary>
    Private Sub EnablePanels(ByVal index As Integer)
        ' An index from 0 to 3 shows exactly one panel and hides the rest, and any other index
        ' hides all four. Index 2 shows pnl_miscTab, the panel paired with the roads button.
        Me.pnl_skyTab.Visible = IIf(index = 0, True, False)
        Me.pnl_waterTab.Visible = IIf(index = 1, True, False)
        Me.pnl_miscTab.Visible = IIf(index = 2, True, False)
        Me.pnl_otherTab.Visible = IIf(index = 3, True, False)
    End Sub
    ''' <summary>
    ''' Chooses a different favourite at random from cbo_Favs on the main form and records it as
    ''' FSXE_Data_Class.NewName.
    ''' </summary>
    Private Sub btn_random_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_random.Click
        Dim rand As New Random
        Dim minimum As Integer = 0
        Dim maximum As Integer = FSXE_Engine.mainForm.cbo_Favs.Items.Count
        ' An empty favourites list has nothing to pick from, and Next(0, 0) would return 0, which
        ' is not a valid index, so the click does nothing.
        If maximum = 0 Then Return
        ' The upper bound of Next is exclusive, so with 3 favourites rndval is 0, 1 or 2.
        Dim rndval As Integer = rand.Next(minimum, maximum)

        ' Draws again until the value differs from the current selection. For example, with 3
        ' items and index 1 selected, a draw of 1 repeats until 0 or 2 comes up. The maximum > 1
        ' test stops an endless loop when the only item is already selected, and with no selection
        ' (-1) the first draw is kept.
        While rndval = FSXE_Engine.mainForm.cbo_Favs.SelectedIndex AndAlso maximum > 1
            rndval = rand.Next(minimum, maximum)
        End While

        ' Setting SelectedIndex first means the next line reads the item just chosen. The change
        ' also fires the combo box's SelectedIndexChanged event whenever the index actually
        ' changes.
        FSXE_Engine.mainForm.cbo_Favs.SelectedIndex = rndval
        ' The item object itself is stored as the new name; for a list of strings, that is the
        ' favourite's text.
        FSXE_Data_Class.NewName = FSXE_Engine.mainForm.cbo_Favs.Items(FSXE_Engine.mainForm.cbo_Favs.SelectedIndex)
    End Sub
    Private Sub btn_create_backup_xml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_create_backup_xml.Click
        ' Backup creation is left entirely to FSXE_Backup.CreateXML, and this control passes it no
        ' arguments.
        FSXE_Backup.CreateXML()
    End Sub
#Region "Tab Buttons"
    Private Sub btn_SkyTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SkyTab.Click
        ' Each tab handler passes the same index to both helpers, so the disabled button and the
        ' visible panel always match. Sky is index 0.
        EnableTabButtons(0)
        EnablePanels(0)
    End Sub
    Private Sub btn_RoadsTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_RoadsTab.Click
        ' Roads uses index 2, which shows pnl_miscTab.
        EnableTabButtons(2)
        EnablePanels(2)
    End Sub
    Private Sub btn_WaterTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_WaterTab.Click
        ' Water is index 1, which shows pnl_waterTab and disables only the water button.
        EnableTabButtons(1)
        EnablePanels(1)
    End Sub
    Private Sub btn_OtherTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OtherTab.Click
        ' Other is index 3, which shows pnl_otherTab.
        EnableTabButtons(3)
        EnablePanels(3)
    End Sub
#End Region
End Class
