' Loads and shows the chosen variation for each of seven cloud texture types (four cirrus levels,
' stratus, wispy, cumulus) and keeps the shared selection state in step with the controls.
' PopSelectedClouds copies the stored selection from FSXE_Texture_Set_Props into the curr* fields
' and finds each one's position in its directory list. It then fills the thumbnails, tooltips,
' main-form labels and large preview. TextureController commits a new variation for one type,
' while PicBoxController only previews the type already chosen; both use the same 0–6 type order
' as mThumbsArray and the picture boxes. Shared state lives in FSXE_Data_Class (active category,
' name, variation, image arrays, tooltip) and on FSXE_Engine.mainForm.
Partial Public Class clouds_control
    Inherits System.Windows.Forms.UserControl

#Region "Class Variables"

#End Region

#Region "Public Methods"

    ''' <summary>
    ''' Expects the *Dirs arrays to be set, since GetSelectedIndices reads their lengths. The curr*
    ''' fields are copied first because every later step reads them. The display ends on Cirrus Few:
    ''' its screenshots load, it becomes the active texture in FSXE_Data_Class, and its picture box
    ''' gets the sunken border.
    ''' </summary>
    Public Sub PopSelectedClouds()

        currCirrusFew = FSXE_Texture_Set_Props.mCirrusFew
        currCirrusSct = FSXE_Texture_Set_Props.mCirrusSct
        currCirrusBkn = FSXE_Texture_Set_Props.mCirrusBkn
        currCirrusOvc = FSXE_Texture_Set_Props.mCirrusOvc
        currStratus = FSXE_Texture_Set_Props.mStratus
        currWispy = FSXE_Texture_Set_Props.mWispy
        currCumulus = FSXE_Texture_Set_Props.mCumulus

        ' Sets each *DirSelectedIndex to the position of the stored variation in its list, so
        ' TextureController starts from the stored choice.
        GetSelectedIndices()
        ' Each call replaces the ItemClicked handler on mMenu, so only one stays attached. mMenu
        ' must already exist.
        setupMenuDefaults()
        setTooltips()
        ShowCurrTextures()

        GetScreenShots(currCirrusFew, FSXE_Texture_Set_Props.mCirrusFewPath)
        WriteCurrSelTexture("CirrusFew", currCirrusFew)
        WriteCurrSelectedLabels()
        PictureboxMousePointer("pic_CirrusFew")

        EnableCirrusFewButtons()
        EnableCirrusSctButtons()
        EnableCirrusBknButtons()
        EnableCirrusOvcButtons()
        EnableStratusButtons()
        EnableWispyButtons()
        EnableCumulusButtons()

        FSXE_Engine.disableSSButtons()

    End Sub

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Rebuilds the shared tooltip from scratch. The previous instance is disposed so repeated
    ''' calls to PopSelectedClouds do not leave an old ToolTip attached to these controls. Delays
    ''' are in milliseconds: a tip appears after 0.5 s and stays up for 5 s.
    ''' </summary>
    Private Sub setTooltips()

        If FSXE_Data_Class.mTooltip IsNot Nothing Then
            FSXE_Data_Class.mTooltip.Dispose()
        End If
        FSXE_Data_Class.mTooltip = New ToolTip

        With FSXE_Data_Class.mTooltip
            .AutoPopDelay = 5000
            .InitialDelay = 500
            .ReshowDelay = 500
            .ShowAlways = False
            .ShowAlways = True
        End With

        ' Kept inactive while the 30 tips below are assigned, and switched back on once they are
        ' all set.
        FSXE_Data_Class.mTooltip.Active = False

        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_CirrusFew_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_CirrusFew_Previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_CirrusFew_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.pic_CirrusFew, "Click to select Cirrus Few")

        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_CirrusSct_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_CirrusSct_Previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_CirrusSct_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.pic_CirrusSct, "Click to select Cirrus Sct")

        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_CirrusBkn_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_CirrusBkn_previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_CirrusBkn_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.pic_CirrusBkn, "Click to select Cirrus Bkn")

        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_CirrusOvc_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_CirrusOvc_Previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_CirrusOvc_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.pic_CirrusOvc, "Click to select Cirrus Ovc")

        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_Stratus_Menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_Stratus_Previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_Stratus_Next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.pic_Stratus, "Click to select Stratus")

        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_Wispy_Menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_Wispy_Previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_Wispy_Next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.pic_Wispy, "Click to select Wispy")

        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_Cumulus_Menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_Cumulus_Previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_Cumulus_Next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.pic_Cumulus, "Click to select Cumulus")

        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_CirrusTab, "Click to select the Cirrus textures tabstrip")
        FSXE_Data_Class.mTooltip.SetToolTip(Me.btn_StratusTab, "Click to select the 3D Clouds textures tabstrip")

        FSXE_Data_Class.mTooltip.Active = True

        FSXE_Data_Class.mTooltip.ShowAlways = False
        FSXE_Data_Class.mTooltip.ShowAlways = True

    End Sub

    ''' <summary>
    ''' Mirrors all seven curr* values onto the main form's numbered labels, 01 to 07 in the same
    ''' order as the 0–6 type index. Each label also gets a tooltip with the full type name, e.g.
    ''' label 05 shows "3D Clouds Stratus: " followed by currStratus.
    ''' </summary>
    Private Sub WriteCurrSelectedLabels()

        FSXE_Engine.mainForm.lbl_texture_01.Text = currCirrusFew
        FSXE_Engine.mainForm.lbl_texture_02.Text = currCirrusSct
        FSXE_Engine.mainForm.lbl_texture_03.Text = currCirrusBkn
        FSXE_Engine.mainForm.lbl_texture_04.Text = currCirrusOvc
        FSXE_Engine.mainForm.lbl_texture_05.Text = currStratus
        FSXE_Engine.mainForm.lbl_texture_06.Text = currWispy
        FSXE_Engine.mainForm.lbl_texture_07.Text = currCumulus

        FSXE_Engine.HideTextureTypeLabels(7)

        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_01, "Cirrus Few: " & currCirrusFew)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_02, "Cirrus Scattered: " & currCirrusSct)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_03, "Cirrus Broken: " & currCirrusBkn)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_04, "Cirrus Overcast: " & currCirrusOvc)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_05, "3D Clouds Stratus: " & currStratus)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_06, "3D Clouds Wispy: " & currWispy)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_07, "3D Clouds Cumulus: " & currCumulus)

    End Sub

    ''' <summary>
    ''' Makes one texture the active one. The main form's status label shows, for example, "Stratus:
    ''' " &amp; value, and FSXE_Data_Class receives its category, lowercase name and variation.
    ''' </summary>
    Private Sub WriteCurrSelTexture(ByVal textureType As String, ByVal value As String)

        Dim tmpStr As String = (textureType & ": " & value)
        FSXE_Engine.mainForm.lbl_selected_texture.Text = tmpStr

        ' Case-insensitive substring test. Any of the four CirrusXxx keys yields Cirrus_Clouds,
        ' while Stratus, Wispy, Cumulus or any other key yields Solid_Clouds.
        If InStr(textureType, "Cirrus", CompareMethod.Text) <> 0 Then
            FSXE_Data_Class.WxTextureCat = "Cirrus_Clouds"
        Else
            FSXE_Data_Class.WxTextureCat = "Solid_Clouds"
        End If

        ' A key that matches no case leaves WxTextureName as it was, although the category and
        ' variation are still updated.
        Select Case textureType
            Case "CirrusFew"
                FSXE_Data_Class.WxTextureName = "cirrus_few"
            Case "CirrusSct"
                FSXE_Data_Class.WxTextureName = "cirrus_sct"
            Case "CirrusBkn"
                FSXE_Data_Class.WxTextureName = "cirrus_bkn"
            Case "CirrusOvc"
                FSXE_Data_Class.WxTextureName = "cirrus_ovc"

            Case "Stratus"
                FSXE_Data_Class.WxTextureName = "stratus"
            Case "Wispy"
                FSXE_Data_Class.WxTextureName = "wispy"
            Case "Cumulus"
                FSXE_Data_Class.WxTextureName = "cumulus"
        End Select

        FSXE_Data_Class.WxTextureVariation = value

    End Sub

    ''' <summary>
    ''' Styles the shared menu mMenu with bold 8-point Verdana and white text on light steel blue.
    ''' AutoSize is off, so the menu is not resized to fit its items.
    ''' </summary>
    Private Sub setupMenuDefaults()

        Dim mItemfont As System.Drawing.Font = New System.Drawing.Font("verdana", 8, System.Drawing.FontStyle.Bold)

        RemoveHandler mMenu.ItemClicked, AddressOf Me.menu_ItemClicked
        AddHandler mMenu.ItemClicked, AddressOf Me.menu_ItemClicked
        mMenu.BackColor = System.Drawing.Color.LightSteelBlue
        mMenu.ForeColor = System.Drawing.Color.White
        mMenu.AutoSize = False
        mMenu.Font = mItemfont

    End Sub

    ''' <summary>
    ''' For each type, scans the directory list for the entry equal to the stored variation name
    ''' with surrounding spaces trimmed. The loop does not stop at a match, so if a name appears
    ''' twice the last position wins. If nothing matches, the index keeps the value it already had,
    ''' and an empty array skips its loop.
    ''' </summary>
    Private Sub GetSelectedIndices()

        For i As Integer = 0 To mCirrusFewDirs.Length - 1
            If mCirrusFewDirs(i) = FSXE_Texture_Set_Props.mCirrusFew.Trim Then
                mCirrusFewDirSelectedIndex = i
            End If
        Next

        For i As Integer = 0 To mCirrusSctDirs.Length - 1
            If mCirrusSctDirs(i) = FSXE_Texture_Set_Props.mCirrusSct.Trim Then
                mCirrusSctDirSelectedIndex = i
            End If
        Next

        For i As Integer = 0 To mCirrusBknDirs.Length - 1
            If mCirrusBknDirs(i) = FSXE_Texture_Set_Props.mCirrusBkn.Trim Then
                mCirrusBknDirSelectedIndex = i
            End If
        Next

        For i As Integer = 0 To mCirrusOvcDirs.Length - 1
            If mCirrusOvcDirs(i) = FSXE_Texture_Set_Props.mCirrusOvc.Trim Then
                mCirrusOvcDirSelectedIndex = i
            End If
        Next

        For i As Integer = 0 To mStratusDirs.Length - 1
            If mStratusDirs(i) = FSXE_Texture_Set_Props.mStratus.Trim Then
                mStratusDirSelectedIndex = i
            End If
        Next

        For i As Integer = 0 To mWispyDirs.Length - 1
            If mWispyDirs(i) = FSXE_Texture_Set_Props.mWispy.Trim Then
                mWispyDirSelectedIndex = i
            End If
        Next

        For i As Integer = 0 To mCumulusDirs.Length - 1
            If mCumulusDirs(i) = FSXE_Texture_Set_Props.mCumulus.Trim Then
                mCumulusDirSelectedIndex = i
            End If
        Next

    End Sub

    ''' <summary>
    ''' Fetches the variation directory names for each type from the "Clouds" group and stores the
    ''' count in the matching mod* field. When getDirNames returns Nothing, the count is 0 and the
    ''' array stays Nothing. The folder keys differ from the WxTextureName values, e.g.
    ''' "cirrus_scattered" here versus "cirrus_sct".
    ''' </summary>
    Private Sub GetTexturesCount()

        mCirrusFewDirs = FSXE_Texture_Set_Functions.getDirNames("cirrus_few", "Clouds")
        If mCirrusFewDirs Is Nothing = False Then
            modCirrusFew = mCirrusFewDirs.Length
        Else
            modCirrusFew = 0
        End If

        mCirrusSctDirs = FSXE_Texture_Set_Functions.getDirNames("cirrus_scattered", "Clouds")
        If mCirrusSctDirs Is Nothing = False Then
            modCirrusSct = mCirrusSctDirs.Length
        Else
            modCirrusSct = 0
        End If

        mCirrusBknDirs = FSXE_Texture_Set_Functions.getDirNames("cirrus_broken", "Clouds")
        If mCirrusBknDirs Is Nothing = False Then
            modCirrusBkn = mCirrusBknDirs.Length
        Else
            modCirrusBkn = 0
        End If

        mCirrusOvcDirs = FSXE_Texture_Set_Functions.getDirNames("cirrus_overcast", "Clouds")
        If mCirrusOvcDirs Is Nothing = False Then
            modCirrusOvc = mCirrusOvcDirs.Length
        Else
            modCirrusOvc = 0
        End If

        mStratusDirs = FSXE_Texture_Set_Functions.getDirNames("stratus", "Clouds")
        If mStratusDirs Is Nothing = False Then
            modStratus = mStratusDirs.Length
        Else
            modStratus = 0
        End If

        mWispyDirs = FSXE_Texture_Set_Functions.getDirNames("wispy", "Clouds")
        If mWispyDirs Is Nothing = False Then
            modWispy = mWispyDirs.Length
        Else
            modWispy = 0
        End If

        mCumulusDirs = FSXE_Texture_Set_Functions.getDirNames("cumulus", "Clouds")
        If mCumulusDirs Is Nothing = False Then
            modCumulus = mCumulusDirs.Length
        Else
            modCumulus = 0
        End If

    End Sub

    ''' <summary>
    ''' Loads the screenshot set for one variation into FSXE_Data_Class.mImageArray and shows its
    ''' first image in the large preview with no transition effect. currImageArrayPosn is reset to 0
    ''' so that stepping through the screenshots starts from the image now on screen.
    ''' </summary>
    Private Sub GetScreenShots(ByVal value As String, ByVal path As String)

        FSXE_Data_Class.mImageArray = Nothing
        FSXE_Data_Class.mImageArray = FSXE_Texture_Set_Functions.GetTextureScreenShots(value, path)

        FSXE_Engine.mainForm.pic_large.ImageA = FSXE_Data_Class.mImageArray(0)
        FSXE_Engine.mainForm.pic_large.TransitionType = Hifisim.ImageTransitionControl.TransitionTypes.None
        FSXE_Engine.mainForm.pic_large.Go()

        FSXE_Data_Class.currImageArrayPosn = 0

    End Sub

    ''' <summary>
    ''' Builds a fresh seven-slot thumbnail array (New Image(6) has indices 0–6) from the stored
    ''' selection in FSXE_Texture_Set_Props, not from the curr* fields. The slot order is the type
    ''' index used by TextureController and PicBoxController: 0–3 are cirrus few, scattered, broken
    ''' and overcast; 4 is stratus; 5 is wispy; 6 is cumulus.
    ''' </summary>
    Private Sub ShowCurrTextures()

        FSXE_Data_Class.mThumbsArray = New Image(6) {}
        FSXE_Data_Class.mThumbsArray(0) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mCirrusFewPath, FSXE_Texture_Set_Props.mCirrusFew)
        FSXE_Data_Class.mThumbsArray(1) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mCirrusSctPath, FSXE_Texture_Set_Props.mCirrusSct)
        FSXE_Data_Class.mThumbsArray(2) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mCirrusBknPath, FSXE_Texture_Set_Props.mCirrusBkn)
        FSXE_Data_Class.mThumbsArray(3) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mCirrusOvcPath, FSXE_Texture_Set_Props.mCirrusOvc)
        FSXE_Data_Class.mThumbsArray(4) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mStratusPath, FSXE_Texture_Set_Props.mStratus)
        FSXE_Data_Class.mThumbsArray(5) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mWispyPath, FSXE_Texture_Set_Props.mWispy)
        FSXE_Data_Class.mThumbsArray(6) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mCumulusPath, FSXE_Texture_Set_Props.mCumulus)

        pic_CirrusFew.Image = FSXE_Data_Class.mThumbsArray(0)
        pic_CirrusSct.Image = FSXE_Data_Class.mThumbsArray(1)
        pic_CirrusBkn.Image = FSXE_Data_Class.mThumbsArray(2)
        pic_CirrusOvc.Image = FSXE_Data_Class.mThumbsArray(3)

        pic_Stratus.Image = FSXE_Data_Class.mThumbsArray(4)
        pic_Wispy.Image = FSXE_Data_Class.mThumbsArray(5)
        pic_Cumulus.Image = FSXE_Data_Class.mThumbsArray(6)

    End Sub

    ''' <summary>
    ''' Commits the entry at the type's *DirSelectedIndex as its new choice, so the caller must
    ''' first set that index inside the directory array. Each case writes the name to both curr* and
    ''' FSXE_Texture_Set_Props, refreshes only that type's thumbnail slot, reloads the screenshots
    ''' and makes the type active. For example, index 4 with mStratusDirSelectedIndex = 2 takes
    ''' mStratusDirs(2).
    ''' </summary>
    Private Sub TextureController(ByVal index As Integer)

        ' An index outside 0–6 changes no selection, but the steps after End Select still run,
        ' including setting IsDirty.
        Select Case index
            Case 0
                currCirrusFew = mCirrusFewDirs(mCirrusFewDirSelectedIndex)
                FSXE_Texture_Set_Props.mCirrusFew = currCirrusFew
                FSXE_Data_Class.mThumbsArray(0) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mCirrusFewPath, FSXE_Texture_Set_Props.mCirrusFew)
                pic_CirrusFew.Image = FSXE_Data_Class.mThumbsArray(0)

                GetScreenShots(currCirrusFew, FSXE_Texture_Set_Props.mCirrusFewPath)
                EnableCirrusFewButtons()
                WriteCurrSelTexture("CirrusFew", currCirrusFew)

            Case 1
                currCirrusSct = mCirrusSctDirs(mCirrusSctDirSelectedIndex)
                FSXE_Texture_Set_Props.mCirrusSct = currCirrusSct
                FSXE_Data_Class.mThumbsArray(1) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mCirrusSctPath, FSXE_Texture_Set_Props.mCirrusSct)
                pic_CirrusSct.Image = FSXE_Data_Class.mThumbsArray(1)

                GetScreenShots(currCirrusSct, FSXE_Texture_Set_Props.mCirrusSctPath)
                EnableCirrusSctButtons()
                WriteCurrSelTexture("CirrusSct", currCirrusSct)

            Case 2
                currCirrusBkn = mCirrusBknDirs(mCirrusBknDirSelectedIndex)
                FSXE_Texture_Set_Props.mCirrusBkn = currCirrusBkn
                FSXE_Data_Class.mThumbsArray(2) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mCirrusBknPath, FSXE_Texture_Set_Props.mCirrusBkn)
                pic_CirrusBkn.Image = FSXE_Data_Class.mThumbsArray(2)

                GetScreenShots(currCirrusBkn, FSXE_Texture_Set_Props.mCirrusBknPath)
                EnableCirrusBknButtons()
                WriteCurrSelTexture("CirrusBkn", currCirrusBkn)

            Case 3
                currCirrusOvc = mCirrusOvcDirs(mCirrusOvcDirSelectedIndex)
                FSXE_Texture_Set_Props.mCirrusOvc = currCirrusOvc
                FSXE_Data_Class.mThumbsArray(3) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mCirrusOvcPath, FSXE_Texture_Set_Props.mCirrusOvc)
                pic_CirrusOvc.Image = FSXE_Data_Class.mThumbsArray(3)

                GetScreenShots(currCirrusOvc, FSXE_Texture_Set_Props.mCirrusOvcPath)
                EnableCirrusOvcButtons()
                WriteCurrSelTexture("CirrusOvc", currCirrusOvc)


            Case 4
                currStratus = mStratusDirs(mStratusDirSelectedIndex)
                FSXE_Texture_Set_Props.mStratus = currStratus
                FSXE_Data_Class.mThumbsArray(4) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mStratusPath, FSXE_Texture_Set_Props.mStratus)
                pic_Stratus.Image = FSXE_Data_Class.mThumbsArray(4)

                GetScreenShots(currStratus, FSXE_Texture_Set_Props.mStratusPath)
                EnableStratusButtons()
                WriteCurrSelTexture("Stratus", currStratus)

            Case 5
                currWispy = mWispyDirs(mWispyDirSelectedIndex)
                FSXE_Texture_Set_Props.mWispy = currWispy
                FSXE_Data_Class.mThumbsArray(5) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mWispyPath, FSXE_Texture_Set_Props.mWispy)
                pic_Wispy.Image = FSXE_Data_Class.mThumbsArray(5)

                GetScreenShots(currWispy, FSXE_Texture_Set_Props.mWispyPath)
                EnableWispyButtons()
                WriteCurrSelTexture("Wispy", currWispy)

            Case 6
                currCumulus = mCumulusDirs(mCumulusDirSelectedIndex)
                FSXE_Texture_Set_Props.mCumulus = currCumulus
                FSXE_Data_Class.mThumbsArray(6) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mCumulusPath, FSXE_Texture_Set_Props.mCumulus)
                pic_Cumulus.Image = FSXE_Data_Class.mThumbsArray(6)

                GetScreenShots(currCumulus, FSXE_Texture_Set_Props.mCumulusPath)
                EnableCumulusButtons()
                WriteCurrSelTexture("Cumulus", currCumulus)

        End Select

        ' Changes made while bLoading is True are not flagged as unsaved; any other change sets
        ' IsDirty.
        If bLoading = False Then
            FSXE_Texture_Set_Props.IsDirty = True
        End If

        FSXE_Engine.disableSSButtons()
        ' Refreshes all seven main-form labels, because the case above changed one curr* field.
        WriteCurrSelectedLabels()

    End Sub

    ''' <summary>
    ''' Previews the variation already chosen for a type. The screenshots, buttons and active
    ''' texture follow the index, but neither the selection nor IsDirty changes. PicBoxName picks
    ''' which picture box receives the selected border.
    ''' </summary>
    Private Sub PicBoxController(ByVal index As Integer, ByVal PicBoxName As String)

        Select Case index

            Case 0
                GetScreenShots(currCirrusFew, FSXE_Texture_Set_Props.mCirrusFewPath)
                EnableCirrusFewButtons()
                WriteCurrSelTexture("CirrusFew", currCirrusFew)
            Case 1
                GetScreenShots(currCirrusSct, FSXE_Texture_Set_Props.mCirrusSctPath)
                EnableCirrusSctButtons()
                WriteCurrSelTexture("CirrusSct", currCirrusSct)
            Case 2
                GetScreenShots(currCirrusBkn, FSXE_Texture_Set_Props.mCirrusBknPath)
                EnableCirrusBknButtons()
                WriteCurrSelTexture("CirrusBkn", currCirrusBkn)
            Case 3
                GetScreenShots(currCirrusOvc, FSXE_Texture_Set_Props.mCirrusOvcPath)
                EnableCirrusOvcButtons()
                WriteCurrSelTexture("CirrusOvc", currCirrusOvc)

            Case 4
                GetScreenShots(currStratus, FSXE_Texture_Set_Props.mStratusPath)
                EnableStratusButtons()
                WriteCurrSelTexture("Stratus", currStratus)
            Case 5
                GetScreenShots(currWispy, FSXE_Texture_Set_Props.mWispyPath)
                EnableWispyButtons()
                WriteCurrSelTexture("Wispy", currWispy)
            Case 6
                GetScreenShots(currCumulus, FSXE_Texture_Set_Props.mCumulusPath)
                EnableCumulusButtons()
                WriteCurrSelTexture("Cumulus", currCumulus)
        End Select

        FSXE_Engine.disableSSButtons()
        PictureboxMousePointer(PicBoxName)

    End Sub

    ''' <summary>
    ''' Disables the button of the tab already showing. Index 0 disables the Cirrus button and
    ''' enables the 3D Clouds one, index 1 does the reverse, and any other value enables both.
    ''' </summary>
    Private Sub EnableTabButtons(ByVal index As Integer)

        btn_CirrusTab.Enabled = IIf(index = 0, False, True)
        btn_StratusTab.Enabled = IIf(index = 1, False, True)

    End Sub

    ''' <summary>
    ''' Shows only the panel for the index: 0 for cirrus and 1 for 3D clouds. Any other value hides
    ''' both.
    ''' </summary>
    Private Sub EnablePanels(ByVal index As Integer)

        pnl_Cirrus.Visible = IIf(index = 0, True, False)
        pnl_Stratus.Visible = IIf(index = 1, True, False)

    End Sub

    ''' <summary>
    ''' Marks one picture box as selected: it gets a sunken border and the default cursor, while
    ''' every other box gets no border and a hand cursor. Only picture boxes placed directly in a
    ''' Panel that is itself a direct child of this control are reached. A name that matches none of
    ''' them leaves every box unmarked.
    ''' </summary>
    Private Sub PictureboxMousePointer(ByVal picBoxName As String)

        For Each ctl As Control In Me.Controls
            If TypeOf ctl Is Panel Then
                For Each clc As Control In ctl.Controls
                    If TypeOf clc Is PictureBox Then
                        Dim mypicBox As PictureBox = CType(clc, PictureBox)
                        ' Only the argument is trimmed, so " pic_Wispy " still matches the box
                        ' named pic_Wispy.
                        If mypicBox.Name = picBoxName.Trim Then
                            mypicBox.BorderStyle = BorderStyle.Fixed3D
                            mypicBox.Cursor = Cursors.Default
                        Else
                            mypicBox.BorderStyle = BorderStyle.None
                            mypicBox.Cursor = Cursors.Hand
                        End If
                    End If
                Next
            End If
        Next

    End Sub

#End Region

End Class
