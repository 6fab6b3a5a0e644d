Partial Public Class water_control
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Per texture code (0 waves, 1 inland blue, 2 inland brown, 3 to 5 ocean low/med/high, 6 to 8
    ''' tropical ocean low/med/high, 9 reflection): the folder under Data\Water, the name shown, the
    ''' key of the variants menu, the thumbnail and the buttons.
    ''' </summary>
    Private ReadOnly folderNames() As String = {"wave", "colorInlandBlue", "colorInlandBrown", "colorOceanLow", "colorOceanMed", "colorOceanHigh", "colorTropicalOceanLow", "colorTropicalOceanMed", "colorTropicalOceanHigh", "reflection"}
    Private ReadOnly textureNames() As String = {"Waves", "Inland Blue", "Inland Brown", "Ocean Low", "Ocean Medium", "Ocean High", "Tropical Ocean Low", "Tropical Ocean Med", "Tropical Ocean High", "Reflection"}
    Private ReadOnly menuKeys() As String = {"Waves", "InlandBlue", "InlandBrown", "OceanLow", "OceanMed", "OceanHigh", "TropicalOceanLow", "TropicalOceanMed", "TropicalOceanHigh", "Reflection"}
    Private pictures() As PictureBox
    Private nextButtons() As HiFiSimControls.HiFiButton
    Private previousButtons() As HiFiSimControls.HiFiButton
    Private menuButtons() As HiFiSimControls.HiFiButton

#Region " Initialisation "

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Double buffering and user painting draw the control off screen first, which keeps the
        ' many thumbnails and buttons from flickering when they repaint.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.UpdateStyles()

        ' TextureController sets IsDirty only while bLoading is False, so the flag is raised for
        ' the whole of construction.
        bLoading = True
        mMenu = New ContextMenuStrip
        ' Every per-texture array here follows the texture code order of folderNames. Each lookup
        ' by index relies on that order, and so does pic_Click, which finds a texture by the
        ' position of the clicked picture. The arrays are built after InitializeComponent because
        ' the controls exist only from that point.
        pictures = {pic_waves, pic_inlandBlue, pic_inlandBrown, pic_oceanLow, pic_oceanMed, pic_oceanHigh, pic_tropicalOceanLow, pic_tropicalOceanMed, pic_tropicalOceanHigh, pic_reflection}
        nextButtons = {btn_waves_next, btn_inlandBlue_Next, btn_inlandBrown_Next, btn_oceanLow_Next, btn_oceanMed_Next, btn_oceanHigh_Next, btn_TropicalOceanLow_Next, btn_TropicalOceanMed_Next, btn_TropicalOceanHigh_Next, btn_reflection_next}
        previousButtons = {btn_waves_Previous, btn_inlandBlue_Previous, btn_inlandBrown_Previous, btn_oceanLow_Previous, btn_oceanMed_Previous, btn_oceanHigh_Previous, btn_TropicalOceanLow_Previous, btn_TropicalOceanMed_Previous, btn_TropicalOceanHigh_Previous, btn_reflection_Previous}
        menuButtons = {btn_waves_menu, btn_inlandBlue_Menu, btn_inlandBrown_Menu, btn_oceanLow_Menu, btn_oceanMed_Menu, btn_oceanHigh_Menu, btn_TropicalOceanLow_Menu, btn_TropicalOceanMed_Menu, btn_TropicalOceanHigh_Menu, btn_reflection_menu}

        ' The variant lists must be loaded before any call to TextureDirs, SelectedIndex lookups
        ' or button enabling. The control then opens on the first tab: the Water1 tab button is
        ' disabled and pnl_water is the panel shown.
        GetTexturesCount()
        EnableTabButtons(0)
        EnablePanels(0)

        bLoading = False

    End Sub

#End Region

#Region "Public Method"

    'show the thumbs and labels of the currently selected water textures
    Public Sub PopSelectedWater()

        ' Copies the committed choices into the curr fields, which CurrentTexture, the labels and
        ' the preview read from.
        currWave = FSXE_Texture_Set_Props.mWaterWave
        currColorInlandBlue = FSXE_Texture_Set_Props.mWaterColorInlandBlue
        currColorInlandBrown = FSXE_Texture_Set_Props.mWaterColorInlandBrown
        currColorOceanLow = FSXE_Texture_Set_Props.mWaterColorOceanLow
        currColorOceanMed = FSXE_Texture_Set_Props.mWaterColorOceanMed
        currColorOceanHigh = FSXE_Texture_Set_Props.mWaterColorOceanHigh
        currColorTropicalOceanLow = FSXE_Texture_Set_Props.mWaterColorTropicalOceanLow
        currColorTropicalOceanMed = FSXE_Texture_Set_Props.mWaterColorTropicalOceanMed
        currColorTropicalOceanHigh = FSXE_Texture_Set_Props.mWaterColorTropicalOceanHigh
        currReflection = FSXE_Texture_Set_Props.mWaterReflection

        ' Selected indices must be set before the button loop below, because EnableTextureButtons
        ' compares each index with the length of its list.
        GetSelectedIndices()
        setupMenuDefaults()
        setTooltips()
        ShowCurrTextures()
        ' Waves is the texture shown at first, so the preview, the selected label and the sunken
        ' picture border all start on index 0.
        GetScreenShots(currWave, FSXE_Texture_Set_Props.mWaterWavePath)
        WriteCurrSelTexture(0)
        WriteCurrSelectedLabels()
        PictureboxMousePointer("pic_waves")
        For index As Integer = 0 To 9
            EnableTextureButtons(index)
        Next
        FSXE_Engine.disableSSButtons()

    End Sub

#End Region

#Region "Private Methods"

    Private Sub GetTexturesCount()
        ' The first argument names the variant folder and matches the folderNames entry at the
        ' same position. The second argument is the category.
        waveDirs = FSXE_Texture_Set_Functions.getDirNames("wave", "Water")
        colorInlandBlueDirs = FSXE_Texture_Set_Functions.getDirNames("colorInlandBlue", "Water")
        colorInlandBrownDirs = FSXE_Texture_Set_Functions.getDirNames("colorInlandBrown", "Water")
        colorOceanLowDirs = FSXE_Texture_Set_Functions.getDirNames("colorOceanLow", "Water")
        colorOceanMedDirs = FSXE_Texture_Set_Functions.getDirNames("colorOceanMed", "Water")
        colorOceanHighDirs = FSXE_Texture_Set_Functions.getDirNames("colorOceanHigh", "Water")
        colorTropicalOceanLowDirs = FSXE_Texture_Set_Functions.getDirNames("colorTropicalOceanLow", "Water")
        colorTropicalOceanMedDirs = FSXE_Texture_Set_Functions.getDirNames("colorTropicalOceanMed", "Water")
        colorTropicalOceanHighDirs = FSXE_Texture_Set_Functions.getDirNames("colorTropicalOceanHigh", "Water")
        reflectionDirs = FSXE_Texture_Set_Functions.getDirNames("reflection", "Water")
        ' getDirNames always returns at least the default variant.
        waveCount = waveDirs.Length
        colorInlandBlueCount = colorInlandBlueDirs.Length
        colorInlandBrownCount = colorInlandBrownDirs.Length
        colorOceanLowCount = colorOceanLowDirs.Length
        colorOceanMedCount = colorOceanMedDirs.Length
        colorOceanHighCount = colorOceanHighDirs.Length
        colorTropicalOceanLowCount = colorTropicalOceanLowDirs.Length
        colorTropicalOceanMedCount = colorTropicalOceanMedDirs.Length
        colorTropicalOceanHighCount = colorTropicalOceanHighDirs.Length
        reflectionCount = reflectionDirs.Length
    End Sub

    Private Sub GetSelectedIndices()
        ' Finds where each texture's stored variant sits in its list. getIndexFromText ignores its
        ' second argument, so Nothing is passed.
        For index As Integer = 0 To 9
            SetSelectedIndex(index, getIndexFromText(menuKeys(index), Nothing))
        Next
    End Sub

    Private Function TextureDirs(ByVal index As Integer) As String()
        ' A new ten-element array is built on each call, so it reflects the fields as they are at
        ' that moment. An index outside 0 to 9 throws IndexOutOfRangeException. SelectedIndex,
        ' CurrentTexture, TexturePath and TextureProp work the same way.
        Return {waveDirs, colorInlandBlueDirs, colorInlandBrownDirs, colorOceanLowDirs, colorOceanMedDirs, colorOceanHighDirs, colorTropicalOceanLowDirs, colorTropicalOceanMedDirs, colorTropicalOceanHighDirs, reflectionDirs}(index)
    End Function

    Private Function SelectedIndex(ByVal index As Integer) As Integer
        Return {currWaveSelectedIndex, currColorInlandBlueSelectedIndex, currColorInlandBrownSelectedIndex, currColorOceanLowSelectedIndex, currColorOceanMedSelectedIndex, currColorOceanHighSelectedIndex, currColorTropicalOceanLowSelectedIndex, currColorTropicalOceanMedSelectedIndex, currColorTropicalOceanHighSelectedIndex, currReflectionSelectedIndex}(index)
    End Function

    ''' <summary>
    ''' SelectedIndex returns copies of the integer fields, so writing into that array would change
    ''' nothing. Writes go through this Select instead, and an index outside 0 to 9 is silently
    ''' ignored.
    ''' </summary>
    Private Sub SetSelectedIndex(ByVal index As Integer, ByVal value As Integer)
        Select Case index
            Case 0 : currWaveSelectedIndex = value
            Case 1 : currColorInlandBlueSelectedIndex = value
            Case 2 : currColorInlandBrownSelectedIndex = value
            Case 3 : currColorOceanLowSelectedIndex = value
            Case 4 : currColorOceanMedSelectedIndex = value
            Case 5 : currColorOceanHighSelectedIndex = value
            Case 6 : currColorTropicalOceanLowSelectedIndex = value
            Case 7 : currColorTropicalOceanMedSelectedIndex = value
            Case 8 : currColorTropicalOceanHighSelectedIndex = value
            Case 9 : currReflectionSelectedIndex = value
        End Select
    End Sub

    Private Function CurrentTexture(ByVal index As Integer) As String
        Return {currWave, currColorInlandBlue, currColorInlandBrown, currColorOceanLow, currColorOceanMed, currColorOceanHigh, currColorTropicalOceanLow, currColorTropicalOceanMed, currColorTropicalOceanHigh, currReflection}(index)
    End Function

    Private Function TexturePath(ByVal index As Integer) As String
        Return {mWaterWavePath, mWaterColorInlandBluePath, mWaterColorInlandBrownPath, mWaterColorOceanLowPath, mWaterColorOceanMedPath, mWaterColorOceanHighPath, mWaterColorTropicalOceanLowPath, mWaterColorTropicalOceanMedPath, mWaterColorTropicalOceanHighPath, mWaterReflectionPath}(index)
    End Function

    Private Function TextureProp(ByVal index As Integer) As String
        Return {mWaterWave, mWaterColorInlandBlue, mWaterColorInlandBrown, mWaterColorOceanLow, mWaterColorOceanMed, mWaterColorOceanHigh, mWaterColorTropicalOceanLow, mWaterColorTropicalOceanMed, mWaterColorTropicalOceanHigh, mWaterReflection}(index)
    End Function

    Private Sub ShowCurrTextures()
        FSXE_Data_Class.mThumbsArray = New Image(9) {}
        For index As Integer = 0 To 9
            FSXE_Data_Class.mThumbsArray(index) = FSXE_Texture_Set_Functions.getThumbImage(TexturePath(index), TextureProp(index))
            pictures(index).Image = FSXE_Data_Class.mThumbsArray(index)
        Next
    End Sub

    Private Sub GetScreenShots(ByVal value As String, ByVal path As String)
        ' The preview shows element 0 with no transition effect, so the returned array needs at
        ' least one entry. The position is reset to 0 so that stepping through screenshots starts
        ' from the first one.
        FSXE_Data_Class.mImageArray = Nothing
        FSXE_Data_Class.mImageArray = FSXE_Texture_Set_Functions.GetTextureScreenShots(value, path)
        FSXE_Engine.mainForm.pic_large.ImageA = FSXE_Data_Class.mImageArray(0)
        FSXE_Engine.mainForm.pic_large.TransitionType = RenveNex.Hifisim.ImageTransitionControl.TransitionTypes.None
        FSXE_Engine.mainForm.pic_large.Go()
        FSXE_Data_Class.currImageArrayPosn = 0
    End Sub

    ''' <summary>
    ''' Commits the variant at the texture's selected index to FSXE_Texture_Set_Props, then refreshes
    ''' its thumbnail, preview, buttons and labels.
    ''' </summary>
    Private Sub TextureController(ByVal index As Integer)
        ' The caller has already moved the selected index. For example, if the waves index goes
        ' from 1 to 2, the value here is waveDirs(2). No range check is made at this point;
        ' EnableTextureButtons disables Next at the last variant and Previous at 0, which keeps
        ' the index inside the list.
        Dim value As String = TextureDirs(index)(SelectedIndex(index))
        Select Case index
            Case 0 : currWave = value : FSXE_Texture_Set_Props.mWaterWave = value
            Case 1 : currColorInlandBlue = value : FSXE_Texture_Set_Props.mWaterColorInlandBlue = value
            Case 2 : currColorInlandBrown = value : FSXE_Texture_Set_Props.mWaterColorInlandBrown = value
            Case 3 : currColorOceanLow = value : FSXE_Texture_Set_Props.mWaterColorOceanLow = value
            Case 4 : currColorOceanMed = value : FSXE_Texture_Set_Props.mWaterColorOceanMed = value
            Case 5 : currColorOceanHigh = value : FSXE_Texture_Set_Props.mWaterColorOceanHigh = value
            Case 6 : currColorTropicalOceanLow = value : FSXE_Texture_Set_Props.mWaterColorTropicalOceanLow = value
            Case 7 : currColorTropicalOceanMed = value : FSXE_Texture_Set_Props.mWaterColorTropicalOceanMed = value
            Case 8 : currColorTropicalOceanHigh = value : FSXE_Texture_Set_Props.mWaterColorTropicalOceanHigh = value
            Case 9 : currReflection = value : FSXE_Texture_Set_Props.mWaterReflection = value
        End Select
        ' Only this texture's slot is refreshed; the other nine thumbnails are left as they are.
        FSXE_Data_Class.mThumbsArray(index) = FSXE_Texture_Set_Functions.getThumbImage(TexturePath(index), value)
        pictures(index).Image = FSXE_Data_Class.mThumbsArray(index)
        GetScreenShots(value, TexturePath(index))
        EnableTextureButtons(index)
        WriteCurrSelTexture(index)
        ' Only changes made while the control is not loading count as unsaved edits.
        If Not bLoading Then FSXE_Texture_Set_Props.IsDirty = True
        FSXE_Engine.disableSSButtons()
        WriteCurrSelectedLabels()
    End Sub

    ''' <summary>
    ''' Previews a texture's screenshots without changing its variant.
    ''' </summary>
    Private Sub PicBoxController(ByVal index As Integer, ByVal PicBoxName As String)
        ' Uses the committed variant, not the selected index. It changes no property and leaves
        ' IsDirty alone.
        GetScreenShots(CurrentTexture(index), TexturePath(index))
        EnableTextureButtons(index)
        WriteCurrSelTexture(index)
        FSXE_Engine.disableSSButtons()
        PictureboxMousePointer(PicBoxName)
    End Sub

    Private Sub WriteCurrSelTexture(ByVal index As Integer)
        ' For index 3 the label reads "Ocean Low: " followed by the variant, and WxTextureName
        ' becomes "colorOceanLow".
        FSXE_Engine.mainForm.lbl_selected_texture.Text = textureNames(index) & ": " & CurrentTexture(index)
        'write to WX class
        FSXE_Data_Class.WxTextureCat = "Water"
        FSXE_Data_Class.WxTextureName = folderNames(index)
        FSXE_Data_Class.WxTextureVariation = CurrentTexture(index)
    End Sub

    Private Sub WriteCurrSelectedLabels()
        For index As Integer = 0 To 9
            ' The labels are numbered from 1, so texture 0 goes to TextureTypeLabel(1) and texture
            ' 9 to TextureTypeLabel(10).
            Dim label As Label = FSXE_Engine.TextureTypeLabel(index + 1)
            label.Text = CurrentTexture(index)
            FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(label, textureNames(index) & ": " & CurrentTexture(index))
        Next
        FSXE_Engine.HideTextureTypeLabels(10)
    End Sub

    Private Sub setupMenuDefaults()
        Dim tFont As System.Drawing.Font = New Font("verdana", 8, FontStyle.Bold)
        ' This runs on every PopSelectedWater. Removing the handler before adding it keeps one
        ' attachment instead of a growing number of duplicate ItemClicked calls. RemoveHandler on
        ' a handler that is not attached does nothing.
        RemoveHandler mMenu.ItemClicked, AddressOf menu_ItemClicked
        AddHandler mMenu.ItemClicked, AddressOf menu_ItemClicked
        mMenu.LayoutStyle = ToolStripLayoutStyle.Table
        mMenu.BackColor = Color.LightSteelBlue
        mMenu.ForeColor = Color.White
        mMenu.AutoSize = False
        mMenu.Font = tFont
    End Sub

    Private Sub setTooltips()
        ' The shared tooltip is rebuilt on each PopSelectedWater, so the old one is disposed
        ' first. It stays inactive while its texts are set and is switched on at the end.
        If Not FSXE_Data_Class.mTooltip Is Nothing Then FSXE_Data_Class.mTooltip.Dispose()
        FSXE_Data_Class.mTooltip = New ToolTip
        FSXE_Data_Class.mTooltip.AutoPopDelay = 5000
        FSXE_Data_Class.mTooltip.InitialDelay = 500
        FSXE_Data_Class.mTooltip.ReshowDelay = 500
        FSXE_Data_Class.mTooltip.ShowAlways = True
        FSXE_Data_Class.mTooltip.Active = False
        For index As Integer = 0 To 9
            FSXE_Data_Class.mTooltip.SetToolTip(menuButtons(index), "Click to view texture variations list")
            FSXE_Data_Class.mTooltip.SetToolTip(previousButtons(index), "Click to view previous variation")
            FSXE_Data_Class.mTooltip.SetToolTip(nextButtons(index), "Click to view next variation")
            FSXE_Data_Class.mTooltip.SetToolTip(pictures(index), "Click to select " & textureNames(index))
        Next
        FSXE_Data_Class.mTooltip.SetToolTip(btn_Water1Tab, "Click to select the Water textures tabstrip")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_Water2Tab, "Click to select the Water Colour textures tabstrip")
        FSXE_Data_Class.mTooltip.Active = True
    End Sub

    Private Sub EnableTabButtons(ByVal index As Integer)
        ' The button of the tab already shown is disabled. Index 0 is the Water tab and index 1 is
        ' the Water Colour tab.
        btn_Water1Tab.Enabled = index <> 0
        btn_Water2Tab.Enabled = index <> 1
    End Sub

    Private Sub EnablePanels(ByVal index As Integer)
        ' Exactly one panel is visible for 0 or 1; any other value hides both.
        pnl_water.Visible = index = 0
        pnl_waterColor.Visible = index = 1
    End Sub

    ''' <summary>
    ''' The selected picture gets a sunken border and the normal cursor; the others a hand cursor.
    ''' </summary>
    Private Sub PictureboxMousePointer(ByVal picBoxName As String)
        For Each pic As PictureBox In pictures
            ' The argument is trimmed but the picture name is not. A name that matches no picture
            ' leaves every picture borderless with a hand cursor.
            If pic.Name = picBoxName.Trim Then
                pic.BorderStyle = BorderStyle.Fixed3D
                pic.Cursor = Cursors.Default
            Else
                pic.BorderStyle = BorderStyle.None
                pic.Cursor = Cursors.Hand
            End If
        Next
    End Sub

    ''' <summary>
    ''' The position of the texture's current variant in its list, or 0 when it is not there.
    ''' </summary>
    Private Function getIndexFromText(ByVal category As String, ByVal itemValue As String) As Integer
        ' The category must be one of menuKeys. Otherwise IndexOf gives -1 and TextureDirs(-1)
        ' throws.
        Dim index As Integer = Array.IndexOf(menuKeys, category)
        ' A variant found third in its list gives 2. A variant not in the list gives -1, which
        ' Math.Max turns into 0, the first entry.
        Return Math.Max(0, Array.IndexOf(TextureDirs(index), TextureProp(index).Trim))
    End Function

#End Region

#Region "Enable Buttons"

    Private Sub EnableTextureButtons(ByVal index As Integer)
        ' With three variants and index 2, Next is disabled (3 < 3 is false) and Previous is
        ' enabled. With one variant both are disabled. The menu button is always enabled.
        nextButtons(index).Enabled = SelectedIndex(index) + 1 < TextureDirs(index).Length
        previousButtons(index).Enabled = SelectedIndex(index) > 0
        menuButtons(index).Enabled = True
    End Sub

#End Region

#Region "Form Events"

    Private Sub btn_waves_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_waves_next.Click
        ' The index is moved first, and TextureController then reads the variant at the new
        ' position.
        currWaveSelectedIndex += 1
        TextureController(0)
        PictureboxMousePointer("pic_waves")
    End Sub

    Private Sub pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_waves.Click, pic_inlandBlue.Click, pic_inlandBrown.Click, pic_oceanLow.Click, pic_oceanMed.Click, pic_oceanHigh.Click, pic_tropicalOceanLow.Click, pic_tropicalOceanMed.Click, pic_tropicalOceanHigh.Click, pic_reflection.Click
        ' The texture is found by the sender's position in pictures. A picture missing from that
        ' array gives -1, and CurrentTexture would then throw.
        PicBoxController(Array.IndexOf(pictures, sender), CType(sender, PictureBox).Name)
    End Sub

#End Region

End Class
