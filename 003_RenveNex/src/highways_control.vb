''' <summary>
''' A user control for choosing one variation in each of three texture categories: roads, "Roads
''' (HW)" (labelled winter roads in its tooltips) and railroads, with each category's variation
''' names read from directory listings when the control is built. PopSelectedRoadAndRail must be
''' called before any button is used, because it loads the current names, resolves their list
''' positions, wires the shared dropdown menu and sets up tooltips. After that, next/previous
''' buttons and the dropdown move a category's index and route through TextureController.
''' TextureController writes the new name back into FSXE_Texture_Set_Props and refreshes the
''' thumbnail, screenshots, buttons and main-form labels. Clicking a thumbnail goes through
''' PicBoxController, which only switches which category's screenshots are shown and which thumbnail
''' is highlighted.
''' </summary>
Public Class highways_control
    ''' <summary>
    ''' Variation names per category as returned by getDirNames; an array is Nothing when the lookup
    ''' returns none, and its matching count field is then 0.
    ''' </summary>
    Private roadsDirs() As String
    Private roadsHwDirs() As String
    Private railDirs() As String
    ''' <summary>
    ''' Zero-based positions of the current variation in each names array; TextureController reads
    ''' the name at this position, so callers move the index first.
    ''' </summary>
    Private currRoadsSelectedIndex As Integer
    Private currRoadsHwSelectedIndex As Integer
    Private currRailSelectedIndex As Integer
    Private roadsCount As Integer
    Private roadsHwCount As Integer
    Private railCount As Integer
    ''' <summary>
    ''' Names of the currently chosen variation per category, shown on the main form labels and used
    ''' for screenshot lookups.
    ''' </summary>
    Private currRoads As String
    Private currRoadsHw As String
    Private currRail As String
    Private currRoadsSS As String
    Private currRoadsHwSS As String
    Private currRailSS As String

    ''' <summary>
    ''' True only while the constructor runs; while set, TextureController does not mark the set
    ''' dirty and menu clicks are ignored.
    ''' </summary>
    Private bLoading As Boolean = True
    ''' <summary>
    ''' One context menu serves all three menu buttons; mMenuCategory records which list it
    ''' currently holds so menu_ItemClicked knows which category a clicked name belongs to.
    ''' </summary>
    Private mMenu As ContextMenuStrip = New ContextMenuStrip()
    Private mMenuCategory As String

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        ' Double buffering with user painting reduces flicker when the thumbnails and panel
        ' repaint.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.UpdateStyles()

        ' Must run before anything reads roadsDirs, railDirs or the counts, since index lookups,
        ' button enabling and menu lists all depend on them.
        GetTexturesCount()
        ' Index 0 is the only tab here, so its tab button is disabled and pnl_lights is shown.
        EnableTabButtons(0)
        EnablePanels(0)

        bLoading = False
    End Sub
    Private Sub setTooltips()


        ' The ToolTip lives in FSXE_Data_Class and is shared, so any earlier instance is disposed
        ' before a new one is bound to this control's buttons.
        If Not FSXE_Data_Class.mTooltip Is Nothing Then FSXE_Data_Class.mTooltip.Dispose()
        FSXE_Data_Class.mTooltip = New ToolTip
        FSXE_Data_Class.mTooltip.AutoPopDelay = 5000
        FSXE_Data_Class.mTooltip.InitialDelay = 500
        FSXE_Data_Class.mTooltip.ReshowDelay = 500
        FSXE_Data_Class.mTooltip.ShowAlways = False
        FSXE_Data_Class.mTooltip.ShowAlways = True
        ' Kept inactive while the tips are registered, then switched on once all twelve are set.
        FSXE_Data_Class.mTooltip.Active = False

        '//set tooltips for this form
        FSXE_Data_Class.mTooltip.SetToolTip(btn_roads_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_roads_Previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_roads_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_roads, "Click to select roads")

        FSXE_Data_Class.mTooltip.SetToolTip(btn_roadsHw_Menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_roadsHw_Previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_roadsHw_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_roadsHw, "Click to select winter roads")

        FSXE_Data_Class.mTooltip.SetToolTip(btn_rail_menu, "Click to view texture variations list")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_rail_Previous, "Click to view previous variation")
        FSXE_Data_Class.mTooltip.SetToolTip(btn_rail_next, "Click to view next variation")
        FSXE_Data_Class.mTooltip.SetToolTip(pic_rail, "Click to select railways")

        FSXE_Data_Class.mTooltip.Active = True
        FSXE_Data_Class.mTooltip.ShowAlways = False
        FSXE_Data_Class.mTooltip.ShowAlways = True
    End Sub
    ''' <summary>
    ''' Pushes all three current names to the main form's labels and their tooltips; the value 3
    ''' passed to HideTextureTypeLabels matches the three labels written here.
    ''' </summary>
    Private Sub WriteCurrSelectedLabels()
        FSXE_Engine.mainForm.lbl_texture_01.Text = currRoads
        FSXE_Engine.mainForm.lbl_texture_02.Text = currRoadsHw
        FSXE_Engine.mainForm.lbl_texture_03.Text = currRail
        FSXE_Engine.HideTextureTypeLabels(3)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_01, "Roads: " & currRoads)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_02, "Roads (Winter): " & currRoadsHw)
        FSXE_Engine.mainForm.mainFormTooltip.SetToolTip(FSXE_Engine.mainForm.lbl_texture_03, "Railroads: " & currRail)
    End Sub
    ''' <summary>
    ''' Shows text such as "Roads: X" on the main form and maps the display category to the
    ''' directory category used by getDirNames. For example, ("Roads (HW)", "X") sets WxTextureName
    ''' to "Road_Hw" and WxTextureVariation to "X". An unmatched textureType leaves WxTextureName at
    ''' its previous value.
    ''' </summary>
    Private Sub WriteCurrSelTexture(ByVal textureType As String, ByVal value As String)
        Dim currSelTxt As String = textureType & ": " & value
        FSXE_Engine.mainForm.lbl_selected_texture.Text = currSelTxt

        'write to WX class
        FSXE_Data_Class.WxTextureCat = "Road_And_Rail"
        Select Case textureType
            Case "Roads"
                FSXE_Data_Class.WxTextureName = "Road"
            Case "Roads (HW)"
                FSXE_Data_Class.WxTextureName = "Road_Hw"
            Case "Rail"
                FSXE_Data_Class.WxTextureName = "Railroad"
        End Select
        FSXE_Data_Class.WxTextureVariation = value
    End Sub
    ''' <summary>
    ''' Removing the handler before adding it means repeated PopSelectedRoadAndRail calls attach
    ''' menu_ItemClicked only once; otherwise one click would run it several times. AutoSize is off
    ''' because the menu buttons set width and height themselves.
    ''' </summary>
    Private Sub setupMenuDefaults()
        Dim tFont As System.Drawing.Font = New Font("verdana", 8, FontStyle.Bold)
        RemoveHandler mMenu.ItemClicked, AddressOf menu_ItemClicked
        AddHandler mMenu.ItemClicked, AddressOf menu_ItemClicked
        mMenu.LayoutStyle = ToolStripLayoutStyle.Table
        mMenu.BackColor = Color.LightSteelBlue
        mMenu.ForeColor = Color.White
        mMenu.AutoSize = False
        mMenu.Font = tFont
    End Sub
#Region "Public Methods"
    ''' <summary>
    ''' Entry point after construction. It copies the stored names into the curr fields first,
    ''' because the index lookup, the thumbnails and the labels all read them.
    ''' </summary>
    Public Sub PopSelectedRoadAndRail()
        currRoads = FSXE_Texture_Set_Props.mRoads
        currRoadsHw = FSXE_Texture_Set_Props.mRoadsHw
        currRail = FSXE_Texture_Set_Props.mRail

        '//get selected indices
        GetSelectedIndices()

        '//setup menu defaults
        setupMenuDefaults()

        '//setup tooltips
        setTooltips()

        ' Roads is the category displayed by default, so its screenshots, selection label and
        ' thumbnail highlight are set up here.
        ShowCurrTextures()
        GetScreenShots(currRoads, FSXE_Texture_Set_Props.mRoadsPath)
        '//write to label
        WriteCurrSelTexture("Roads", currRoads)
        WriteCurrSelectedLabels()
        PictureboxMousePointer("pic_roads")
        EnableRoadsButtons()
        EnableRoadsHwButtons()
        EnableRailButtons()
        FSXE_Engine.disableSSButtons()
    End Sub

#End Region
#Region "Private Methods"
    ''' <summary>
    ''' Linear search matching each list entry against the trimmed stored name. If a name is not
    ''' found, that category's index keeps its earlier value (0 on first use). Each array must be
    ''' non-Nothing, because .Length is read directly.
    ''' </summary>
    Private Sub GetSelectedIndices()
        Dim i As Integer
        For i = 0 To roadsDirs.Length - 1
            If roadsDirs(i) = FSXE_Texture_Set_Props.mRoads.Trim Then
                currRoadsSelectedIndex = i
                Exit For
            End If
        Next

        For i = 0 To roadsHwDirs.Length - 1
            If roadsHwDirs(i) = FSXE_Texture_Set_Props.mRoadsHw.Trim Then
                currRoadsHwSelectedIndex = i
                Exit For
            End If
        Next

        For i = 0 To railDirs.Length - 1
            If railDirs(i) = FSXE_Texture_Set_Props.mRail.Trim Then
                currRailSelectedIndex = i
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Counts are derived from the arrays and fall back to 0 when no list came back. A count of 0
    ''' leaves the menu loops empty and keeps the next buttons disabled.
    ''' </summary>
    Private Sub GetTexturesCount()
        roadsDirs = FSXE_Texture_Set_Functions.getDirNames("Road", "Road_And_Rail")
        If Not roadsDirs Is Nothing Then
            roadsCount = roadsDirs.Length
        Else
            roadsCount = 0
        End If
        roadsHwDirs = FSXE_Texture_Set_Functions.getDirNames("Road_Hw", "Road_And_Rail")
        If Not roadsHwDirs Is Nothing Then
            roadsHwCount = roadsHwDirs.Length
        Else
            roadsHwCount = 0
        End If
        railDirs = FSXE_Texture_Set_Functions.getDirNames("Railroad", "Road_And_Rail")
        If Not railDirs Is Nothing Then
            railCount = railDirs.Length
        Else
            railCount = 0
        End If
    End Sub
    ''' <summary>
    ''' Replaces the shared screenshot array and shows its first image in pic_large with no
    ''' transition effect. currImageArrayPosn is reset to 0 so stepping through screenshots
    ''' elsewhere starts from the image now on screen. Element 0 of the returned array is read
    ''' directly.
    ''' </summary>
    Private Sub GetScreenShots(ByVal value As String, ByVal path As String)
        FSXE_Data_Class.mImageArray = Nothing
        FSXE_Data_Class.mImageArray = FSXE_Texture_Set_Functions.GetTextureScreenShots(value, path)
        FSXE_Engine.mainForm.pic_large.ImageA = FSXE_Data_Class.mImageArray(0)
        FSXE_Engine.mainForm.pic_large.TransitionType = RenveNex.Hifisim.ImageTransitionControl.TransitionTypes.None
        FSXE_Engine.mainForm.pic_large.Go()

        FSXE_Data_Class.currImageArrayPosn = 0 ' reset
    End Sub
    ''' <summary>
    ''' Fixed three-slot array: slot 0 is roads, 1 is roads (HW), 2 is rail. TextureController and
    ''' PicBoxController use the same numbering.
    ''' </summary>
    Private Sub ShowCurrTextures()
        '//spawn array of thumbnail images
        FSXE_Data_Class.mThumbsArray = New Image(2) {}

        '//populate thumbnails array
        FSXE_Data_Class.mThumbsArray(0) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mRoadsPath, FSXE_Texture_Set_Props.mRoads)
        FSXE_Data_Class.mThumbsArray(1) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mRoadsHwPath, FSXE_Texture_Set_Props.mRoadsHw)
        FSXE_Data_Class.mThumbsArray(2) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mRailPath, FSXE_Texture_Set_Props.mRail)

        pic_roads.Image = FSXE_Data_Class.mThumbsArray(0)
        pic_roadsHw.Image = FSXE_Data_Class.mThumbsArray(1)
        pic_rail.Image = FSXE_Data_Class.mThumbsArray(2)

    End Sub
    ''' <summary>
    ''' Applies the variation at the category's current index. It writes the name to
    ''' FSXE_Texture_Set_Props, refreshes only that category's thumbnail slot, reloads screenshots,
    ''' and re-evaluates the buttons so they match the new position. Example with 4 road names:
    ''' index 2, then next moves it to 3, currRoads becomes roadsDirs(3), and EnableRoadsButtons
    ''' sees 3 + 1 &lt; 4 is false and disables next. An index outside the array is prevented only
    ''' by that button enabling.
    ''' </summary>
    Private Sub TextureController(ByVal index As Integer)
        Select Case index
            Case 0 'road
                ' set value
                currRoads = roadsDirs(currRoadsSelectedIndex)
                FSXE_Texture_Set_Props.mRoads = currRoads

                ' get image
                FSXE_Data_Class.mThumbsArray(0) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mRoadsPath, FSXE_Texture_Set_Props.mRoads)
                pic_roads.Image = FSXE_Data_Class.mThumbsArray(0)

                GetScreenShots(currRoads, FSXE_Texture_Set_Props.mRoadsPath)
                EnableRoadsButtons()

                'write to label
                WriteCurrSelTexture("Roads", currRoads)

            Case 1 'roadHw

                ' set value
                currRoadsHw = roadsHwDirs(currRoadsHwSelectedIndex)
                FSXE_Texture_Set_Props.mRoadsHw = currRoadsHw

                ' get image
                FSXE_Data_Class.mThumbsArray(1) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mRoadsHwPath, FSXE_Texture_Set_Props.mRoadsHw)
                pic_roadsHw.Image = FSXE_Data_Class.mThumbsArray(1)
                GetScreenShots(currRoadsHw, FSXE_Texture_Set_Props.mRoadsHwPath)
                EnableRoadsHwButtons()

                'write to label
                WriteCurrSelTexture("Roads (HW)", currRoadsHw)

            Case 2 'rail
                ' set value
                currRail = railDirs(currRailSelectedIndex)
                FSXE_Texture_Set_Props.mRail = currRail

                ' get image
                FSXE_Data_Class.mThumbsArray(2) = FSXE_Texture_Set_Functions.getThumbImage(FSXE_Texture_Set_Props.mRailPath, FSXE_Texture_Set_Props.mRail)
                pic_rail.Image = FSXE_Data_Class.mThumbsArray(2)
                GetScreenShots(currRail, FSXE_Texture_Set_Props.mRailPath)
                EnableRailButtons()

                'write to label
                WriteCurrSelTexture("Rail", currRail)

        End Select
        ' Marks the texture set as changed by the user, which can only happen once construction
        ' has finished.
        If Not bLoading Then FSXE_Texture_Set_Props.IsDirty = True
        FSXE_Engine.disableSSButtons()
        WriteCurrSelectedLabels()
    End Sub
    ''' <summary>
    ''' Changes only which category is displayed. The chosen names, the indices and IsDirty are left
    ''' as they are. PicBoxName selects which thumbnail gets the highlight.
    ''' </summary>
    Private Sub PicBoxController(ByVal index As Integer, ByVal PicBoxName As String)
        Select Case index
            Case 0 'road 
                GetScreenShots(currRoads, FSXE_Texture_Set_Props.mRoadsPath)
                EnableRoadsButtons()

                'write to label
                WriteCurrSelTexture("Roads", currRoads)

            Case 1 'roadHw
                GetScreenShots(currRoadsHw, FSXE_Texture_Set_Props.mRoadsHwPath)
                EnableRoadsHwButtons()

                'write to label
                WriteCurrSelTexture("Roads (HW)", currRoadsHw)

            Case 2 'rail
                GetScreenShots(currRail, FSXE_Texture_Set_Props.mRailPath)
                EnableRailButtons()

                'write to label
                WriteCurrSelTexture("Rail", currRail)
        End Select
        FSXE_Engine.disableSSButtons()
        PictureboxMousePointer(PicBoxName)
    End Sub
    ''' <summary>
    ''' IIf returns Object, which is converted to Boolean here; the tab button is disabled while its
    ''' own tab (index 0) is active.
    ''' </summary>
    Private Sub EnableTabButtons(ByVal index As Integer)
        btn_HighwaysTab.Enabled = IIf(index = 0, False, True)
    End Sub
    Private Sub EnablePanels(ByVal index As Integer)
        pnl_lights.Visible = IIf(index = 0, True, False)
    End Sub
    ''' <summary>
    ''' Looks only at picture boxes placed directly inside panels of this control and compares names
    ''' after trimming. The match gets a sunken border and a normal cursor; every other thumbnail
    ''' goes flat with a hand cursor to show it can be clicked.
    ''' </summary>
    Private Sub PictureboxMousePointer(ByVal picBoxName As String)
        For Each ctl As Control In Me.Controls
            If TypeOf (ctl) Is Panel Then
                Dim pic As PictureBox
                For Each ctl_child As Control In ctl.Controls
                    If TypeOf (ctl_child) Is PictureBox Then
                        pic = ctl_child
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
    ''' itemValue is not read; the lookup uses the props value, which menu_ItemClicked sets to the
    ''' clicked text just before calling. If no entry matches or the category is unknown, the
    ''' function ends without Return and VB yields 0.
    ''' </summary>
    Private Function getIndexFromText(ByVal category As String, ByVal itemValue As String) As Integer
        Select Case category
            Case "Roads"
                For i As Integer = 0 To roadsDirs.Length - 1
                    If roadsDirs(i) = FSXE_Texture_Set_Props.mRoads.Trim Then
                        Return i
                    End If
                Next
            Case "RoadsHw"
                For i As Integer = 0 To roadsHwDirs.Length - 1
                    If roadsHwDirs(i) = FSXE_Texture_Set_Props.mRoadsHw.Trim Then
                        Return i
                    End If
                Next
            Case "Rail"
                For i As Integer = 0 To railDirs.Length - 1
                    If railDirs(i) = FSXE_Texture_Set_Props.mRail.Trim Then
                        Return i
                    End If
                Next
        End Select
    End Function
#End Region
#Region "Enable Buttons"
    ''' <summary>
    ''' Adding 1 to the index gives a one-based position. Next stays enabled while the position is
    ''' below the count; previous stays enabled once the position is past 1. Example with count 3:
    ''' index 0 gives next on and previous off, and index 2 gives next off and previous on. With a
    ''' count of 1, both are off.
    ''' </summary>
    Private Sub EnableRailButtons()
        If currRailSelectedIndex + 1 < railCount Then
            btn_rail_next.Enabled = True
        Else
            btn_rail_next.Enabled = False
        End If
        If currRailSelectedIndex + 1 > 1 Then
            btn_rail_Previous.Enabled = True
        Else
            btn_rail_Previous.Enabled = False
        End If
        btn_rail_menu.Enabled = True
    End Sub
    ''' <summary>
    ''' Same bounds rule as EnableRailButtons, applied to the roads list.
    ''' </summary>
    Private Sub EnableRoadsButtons()
        If currRoadsSelectedIndex + 1 < roadsCount Then
            btn_roads_next.Enabled = True
        Else
            btn_roads_next.Enabled = False
        End If
        If currRoadsSelectedIndex + 1 > 1 Then
            btn_roads_Previous.Enabled = True
        Else
            btn_roads_Previous.Enabled = False
        End If
        btn_roads_menu.Enabled = True
    End Sub
    ''' <summary>
    ''' Same bounds rule, applied to the roads (HW) list.
    ''' </summary>
    Private Sub EnableRoadsHwButtons()
        If currRoadsHwSelectedIndex + 1 < roadsHwCount Then
            btn_roadsHw_next.Enabled = True
        Else
            btn_roadsHw_next.Enabled = False
        End If
        If currRoadsHwSelectedIndex + 1 > 1 Then
            btn_roadsHw_Previous.Enabled = True
        Else
            btn_roadsHw_Previous.Enabled = False
        End If
        btn_roadsHw_Menu.Enabled = True
    End Sub
#End Region
#Region "PictureBox Techniques"
#Region "Pic Boxes"
    ''' <summary>
    ''' Each thumbnail passes its category number and its own control name so PictureboxMousePointer
    ''' can highlight it.
    ''' </summary>
    Private Sub pic_roadsHW_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_roadsHw.Click
        PicBoxController(1, "pic_roadsHw")
    End Sub
    Private Sub pic_roads_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_roads.Click
        PicBoxController(0, "pic_roads")
    End Sub
    Private Sub pic_rail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_rail.Click
        PicBoxController(2, "pic_rail")
    End Sub
#End Region
#End Region
#Region "Form Button Events"
    ''' <summary>
    ''' The index is moved before TextureController runs because the controller reads it. Roads then
    ''' becomes the displayed category, so its thumbnail is highlighted.
    ''' </summary>
    Private Sub btn_roads_next_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_roads_next.Click
        currRoadsSelectedIndex = currRoadsSelectedIndex + 1
        TextureController(0)
        PictureboxMousePointer("pic_roads")
    End Sub
    Private Sub btn_roads_Previous_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_roads_Previous.Click
        currRoadsSelectedIndex = currRoadsSelectedIndex - 1
        TextureController(0)
        PictureboxMousePointer("pic_roads")
    End Sub
    Private Sub btn_roadsHw_next_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_roadsHw_next.Click
        currRoadsHwSelectedIndex = currRoadsHwSelectedIndex + 1
        TextureController(1)
        PictureboxMousePointer("pic_roadsHw")
    End Sub

    Private Sub btn_roadsHw_Previous_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_roadsHw_Previous.Click
        currRoadsHwSelectedIndex = currRoadsHwSelectedIndex - 1
        TextureController(1)
        PictureboxMousePointer("pic_roadsHw")
    End Sub
    Private Sub btn_rail_next_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_rail_next.Click
        currRailSelectedIndex = currRailSelectedIndex + 1
        TextureController(2)
        PictureboxMousePointer("pic_rail")
    End Sub
    Private Sub btn_rail_Previous_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_rail_Previous.Click
        currRailSelectedIndex = currRailSelectedIndex - 1
        TextureController(2)
        PictureboxMousePointer("pic_rail")
    End Sub
    ''' <summary>
    ''' Returns to the single tab and panel, the same state the constructor sets.
    ''' </summary>
    Private Sub btn_HighwaysTab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_HighwaysTab.Click
        EnableTabButtons(0)
        EnablePanels(0)
    End Sub
#End Region
#Region "Menu Button Events"
    ''' <summary>
    ''' Rebuilds the shared menu with every roads name and tags it as "Roads". The menu opens 40
    ''' pixels left of and 30 below the button, with a fixed width of 250. Height is capped at 200,
    ''' so a preferred height of 320 becomes 200 with scrolling, while 120 stays 120.
    ''' </summary>
    Private Sub btn_roads_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_roads_menu.Click
        ' Wait cursor while the list is built; WinForms restores the cursor on the next message
        ' loop.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim cursorX As Integer = btn_roads_menu.Location.X - 40
        Dim cursorY As Integer = btn_roads_menu.Location.Y + 30
        Dim idx As Integer
        mMenuCategory = "Roads"
        mMenu.Items.Clear()
        For idx = 0 To roadsCount - 1
            mMenu.Items.Add(roadsDirs(idx))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If
        mMenu.Show(Me, cursorX, cursorY)
    End Sub
    ''' <summary>
    ''' Same menu construction as the roads menu, tagged "RoadsHw" to match getIndexFromText's case
    ''' label.
    ''' </summary>
    Private Sub btn_roadsHw_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_roadsHw_Menu.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim cursorX As Integer = btn_roadsHw_Menu.Location.X - 40
        Dim cursorY As Integer = btn_roadsHw_Menu.Location.Y + 30
        Dim idx As Integer
        mMenuCategory = "RoadsHw"
        mMenu.Items.Clear()
        For idx = 0 To roadsHwCount - 1
            mMenu.Items.Add(roadsHwDirs(idx))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If
        mMenu.Show(Me, cursorX, cursorY)
    End Sub
    ''' <summary>
    ''' Same menu construction, tagged "Rail".
    ''' </summary>
    Private Sub btn_rail_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rail_menu.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim cursorX As Integer = btn_rail_menu.Location.X - 40
        Dim cursorY As Integer = btn_rail_menu.Location.Y + 30
        Dim idx As Integer
        mMenuCategory = "Rail"
        mMenu.Items.Clear()
        For idx = 0 To railCount - 1
            mMenu.Items.Add(railDirs(idx))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If
        ' Only this menu is clamped so its 250-pixel width stays within pnl_lights' right edge.
        ' Example: with cursorX 600 and Right 780, 850 > 780, so cursorX becomes 530.
        If (cursorX + 250) > pnl_lights.Right Then
            cursorX = pnl_lights.Right - 250
        End If
        mMenu.Show(Me, cursorX, cursorY)
    End Sub
#End Region
#Region "Menu Item Clicked Events"
    ''' <summary>
    ''' Dispatches on the category the menu was last filled for. The clicked name is stored in the
    ''' props before getIndexFromText runs, because that function searches for the props value
    ''' rather than the clicked text. Clicks are ignored while bLoading is set.
    ''' </summary>
    Private Sub menu_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        If Not bLoading Then
            Dim idx As Integer
            Select Case mMenuCategory
                Case "Roads"
                    FSXE_Texture_Set_Props.mRoads = e.ClickedItem.Text.Trim
                    idx = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currRoadsSelectedIndex = idx
                    TextureController(0)
                    PictureboxMousePointer("pic_roads")
                Case "RoadsHw"
                    FSXE_Texture_Set_Props.mRoadsHw = e.ClickedItem.Text.Trim
                    idx = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currRoadsHwSelectedIndex = idx
                    TextureController(1)
                    PictureboxMousePointer("pic_roadsHw")
                Case "Rail"
                    FSXE_Texture_Set_Props.mRail = e.ClickedItem.Text.Trim
                    idx = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currRailSelectedIndex = idx
                    TextureController(2)
                    PictureboxMousePointer("pic_rail")
            End Select
        End If
    End Sub
#End Region
End Class
