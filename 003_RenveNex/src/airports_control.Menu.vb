' Lets the user choose a texture directory for an airport texture category from one shared
' drop-down menu. Each button handler clears the menu, fills it from that category's directory
' list, caps its height, and shows it under the button. Before showing the menu, each handler sets
' mMenuCategory. That shared field is how menu_ItemClicked later knows which setting the chosen
' item belongs to, so it must be set before the menu appears. The item handler then stores the
' chosen name and its index and refreshes the texture display for that category.
Option Explicit On
Partial Public Class airports_control
    Inherits System.Windows.Forms.UserControl

#Region "Click Events"

    Private Sub btn_aptsigns_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_aptsigns_menu.Click
        ' The wait cursor covers the time spent rebuilding the menu items.
        Cursor.Current = Cursors.WaitCursor
        Dim mx, my, j As Integer
        ' The menu opens 40 pixels left of and 30 pixels below the button's top-left corner, in
        ' this control's coordinates. For example, a button at (300, 100) gives a menu at (260,
        ' 130).
        mx = btn_aptsigns_menu.Location.X - 40
        my = btn_aptsigns_menu.Location.Y + 30
        mMenuCategory = "AptSigns"
        ' Clearing first removes the previous category's entries. The loop adds indices 0 through
        ' count minus 1, so a count of zero leaves the menu empty.
        mMenu.Items.Clear()
        For j = 0 To modAptsign - 1
            mMenu.Items.Add(mAptsignDirs(j))
        Next
        mMenu.Width = 250
        ' The height is capped at 200 pixels so long lists scroll, while short lists shrink to
        ' fit. For example, a preferred height of 340 gives 200, and 120 stays 120.
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If
        mMenu.Show(Me, mx, my)
    End Sub

    ''' <summary>
    ''' Same steps as the airport-sign button, but it uses the "GroundBump" category and the
    ''' mDetail1Dirs list. Its position is not adjusted for the panel edge.
    ''' </summary>
    Private Sub btn_detail1_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_detail1_menu.Click
        Cursor.Current = Cursors.WaitCursor
        Dim mx, my, j As Integer
        mx = btn_detail1_menu.Location.X - 40
        my = btn_detail1_menu.Location.Y + 30
        mMenuCategory = "GroundBump"
        mMenu.Items.Clear()
        For j = 0 To modDetail1 - 1
            mMenu.Items.Add(mDetail1Dirs(j))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If
        mMenu.Show(Me, mx, my)
    End Sub

    ''' <summary>
    ''' Same steps as the other menu buttons for the "AptClutter" category. It is the only one of
    ''' the three that keeps the menu inside the taxiway panel's right edge.
    ''' </summary>
    Private Sub btn_airport_clutter_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_airport_clutter_menu.Click
        Cursor.Current = Cursors.WaitCursor
        Dim mx, my, j As Integer
        mx = btn_airport_clutter_menu.Location.X - 40
        my = btn_airport_clutter_menu.Location.Y + 30

        mMenuCategory = "AptClutter"
        mMenu.Items.Clear()
        For j = 0 To modAirportClutter - 1
            mMenu.Items.Add(mAirportClutterDirs(j))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If
        ' The menu is shifted left when its 250-pixel width would pass the panel's right
        ' edge. For example, with Right = 600 and mx = 400, 650 > 600, so mx becomes 350.
        If mx + 250 > Me.pnl_taxiways.Right Then mx = Me.pnl_taxiways.Right - 250
        mMenu.Show(Me, mx, my)
    End Sub

#End Region

    ''' <summary>
    ''' Applies the clicked menu entry to whichever category mMenuCategory names. Each branch stores
    ''' the trimmed text in FSXE_Texture_Set_Props, looks up and saves its index, calls
    ''' TextureController with the category's number, and calls PictureboxMousePointer for the
    ''' matching picture box.
    ''' </summary>
    Private Sub menu_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        ' Clicks that arrive while bLoading is set are ignored, so they cannot overwrite settings.
        If bLoading Then Exit Sub
        Dim ind As Integer
        ' TextureController numbers run from 0 to 11 in the same order as these cases. A category
        ' string that matches no case changes nothing.
        Select Case mMenuCategory
            Case "RwyAsphalt"
                FSXE_Texture_Set_Props.mRwyAsphalt = e.ClickedItem.Text.Trim
                ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mRwy12DirSelectedIndex = ind
                TextureController(0)
                PictureboxMousePointer("pic_rwy12")
            Case "RwyAsphaltHw"
                FSXE_Texture_Set_Props.mRwyAsphaltHw = e.ClickedItem.Text.Trim
                ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mRwy12hwDirSelectedIndex = ind
                TextureController(1)
                PictureboxMousePointer("pic_rwy12_hw")
            Case "RwyConcrete"
                FSXE_Texture_Set_Props.mRwyConcrete = e.ClickedItem.Text.Trim
                ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mRwy11DirSelectedIndex = ind
                TextureController(2)
                PictureboxMousePointer("pic_rwy11")
            Case "RwyConcreteHw"
                FSXE_Texture_Set_Props.mRwyConcreteHw = e.ClickedItem.Text.Trim
                ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mRwy11hwDirSelectedIndex = ind
                TextureController(3)
                PictureboxMousePointer("pic_rwy11_hw")
            Case "RwyMarkings"
                FSXE_Texture_Set_Props.mRwyMarks = e.ClickedItem.Text.Trim
                ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mRwyMarkingsDirSelectedIndex = ind
                TextureController(4)
                PictureboxMousePointer("pic_rwymarks")
            Case "RwyBump"
                FSXE_Texture_Set_Props.mRwyBump = e.ClickedItem.Text.Trim
                ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mRwyBumpDirSelectedIndex = ind
                TextureController(5)
                PictureboxMousePointer("pic_rwybump")
            Case "TwyAsphalt"
                FSXE_Texture_Set_Props.mTwyAsphalt = e.ClickedItem.Text.Trim
                ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mTwyAsphaltDirSelectedIndex = ind
                TextureController(6)
                PictureboxMousePointer("pic_twy11")
            Case "TwyConcrete"
                FSXE_Texture_Set_Props.mTwyConcrete = e.ClickedItem.Text.Trim
                ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mTwyConcreteDirSelectedIndex = ind
                TextureController(7)
                PictureboxMousePointer("pic_twy12")
            Case "TwyMarkings"
                FSXE_Texture_Set_Props.mTwyMarks = e.ClickedItem.Text.Trim
                ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mTwyMarkingsDirSelectedIndex = ind
                TextureController(8)
                PictureboxMousePointer("pic_twymarks")
            Case "GroundBump"
                FSXE_Texture_Set_Props.mDetail1 = e.ClickedItem.Text.Trim
                ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mDetail1DirSelectedIndex = ind
                TextureController(9)
                PictureboxMousePointer("pic_detail1")
            Case "AptClutter"
                FSXE_Texture_Set_Props.mAirportClutter = e.ClickedItem.Text.Trim
                ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mAirportClutterDirSelectedIndex = ind
                TextureController(10)
                PictureboxMousePointer("pic_airport_clutter")
            ' The last category passes 11, the highest TextureController number used here.
            Case "AptSigns"
                FSXE_Texture_Set_Props.mAptsign = e.ClickedItem.Text.Trim
                ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mAptsignDirSelectedIndex = ind
                TextureController(11)
                PictureboxMousePointer("pic_aptsign")
        End Select
    End Sub
End Class
