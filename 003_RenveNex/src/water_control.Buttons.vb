Partial Public Class water_control
    Inherits System.Windows.Forms.UserControl


#Region "***** Reflections *****"


    ''' <summary>
    ''' The index is changed here with no range check, so it can step below 0 or reach the count
    ''' before TextureController runs.
    ''' </summary>
    Private Sub btn_waves_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_waves_Previous.Click
        ' The index is stepped first and only afterwards are the refresh and the picture box
        ' update run, so both see the new value; for example, an index of 3 becomes 2 before
        ' TextureController(0) is called.
        currWaveSelectedIndex -= 1

        ' TextureController codes: 0 waves, 1 inland blue, 2 inland brown, 3 to 5 ocean
        ' low/med/high, 6 to 8 tropical ocean low/med/high, 9 reflection. Each handler must pass
        ' the code of the index it just changed.
        TextureController(0)

        ' The picture box is named by a string, so the text must match the control name exactly as
        ' written; this handler passes pic_waves, and each other handler passes the picture box of
        ' its own category.
        PictureboxMousePointer("pic_waves")

    End Sub

    ''' <summary>
    ''' Same pattern as the other step buttons: move this category's index by one, refresh through
    ''' code 1, then update the matching picture box.
    ''' </summary>
    Private Sub btn_color_inlandBlue_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_inlandBlue_Next.Click
        ' Next and Previous for a category change the same field by opposite amounts, so clicking
        ' Next then Previous leaves it where it started, for example 4 to 5 and back to 4.
        currColorInlandBlueSelectedIndex += 1

        TextureController(1)

        PictureboxMousePointer("pic_inlandBlue")

    End Sub

    ''' <summary>
    ''' Mirror of the Next handler above: it subtracts instead of adding but passes the same code,
    ''' 1, and the same picture box name, so a change to one of the pair needs the same change in
    ''' the other.
    ''' </summary>
    Private Sub btn_color_inlandBlue_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_inlandBlue_Previous.Click
        currColorInlandBlueSelectedIndex -= 1

        TextureController(1)

        PictureboxMousePointer("pic_inlandBlue")

    End Sub

    ''' <summary>
    ''' Inland brown uses code 2 and pic_inlandBrown; menu_ItemClicked overwrites this same index
    ''' field when an inland brown entry is picked, so the buttons and the menu share one current
    ''' selection.
    ''' </summary>
    Private Sub btn_color_inlandBrown_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_inlandBrown_Next.Click
        currColorInlandBrownSelectedIndex += 1

        TextureController(2)

        PictureboxMousePointer("pic_inlandBrown")
    End Sub

    ''' <summary>
    ''' Decrements the inland brown index and refreshes with the same code 2 as its Next partner.
    ''' </summary>
    Private Sub btn_color_inlandBrown_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_inlandBrown_Previous.Click
        currColorInlandBrownSelectedIndex -= 1

        TextureController(2)

        PictureboxMousePointer("pic_inlandBrown")
    End Sub

    ''' <summary>
    ''' In the ocean group the Previous handler is declared before Next, the reverse of the inland
    ''' handlers; declaration order has no effect, since each runs only through its Handles clause.
    ''' </summary>
    Private Sub btn_oceanLow_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_oceanLow_Previous.Click
        currColorOceanLowSelectedIndex -= 1

        TextureController(3)

        PictureboxMousePointer("pic_oceanLow")

    End Sub

    Private Sub btn_oceanLow_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_oceanLow_Next.Click
        currColorOceanLowSelectedIndex += 1

        TextureController(3)

        PictureboxMousePointer("pic_oceanLow")

    End Sub

    ''' <summary>
    ''' This handler changes only the medium ocean index, so the low and high ocean selections stay
    ''' as they were.
    ''' </summary>
    Private Sub btn_oceanMed_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_oceanMed_Previous.Click
        currColorOceanMedSelectedIndex -= 1

        TextureController(4)

        PictureboxMousePointer("pic_oceanMed")

    End Sub

    Private Sub btn_oceanMed_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_oceanMed_Next.Click
        currColorOceanMedSelectedIndex += 1

        TextureController(4)

        PictureboxMousePointer("pic_oceanMed")

    End Sub

    ''' <summary>
    ''' Ocean high steps with code 5, the last of the three plain ocean codes.
    ''' </summary>
    Private Sub btn_oceanHigh_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_oceanHigh_Previous.Click
        currColorOceanHighSelectedIndex -= 1

        TextureController(5)

        PictureboxMousePointer("pic_oceanHigh")

    End Sub

    Private Sub btn_oceanHigh_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_oceanHigh_Next.Click
        currColorOceanHighSelectedIndex += 1

        TextureController(5)

        PictureboxMousePointer("pic_oceanHigh")

    End Sub

    ''' <summary>
    ''' The tropical ocean handlers follow the same pairing with codes 6 to 8; the picture box names
    ''' they pass begin with a lowercase pic_tropical, while their button names begin with Tropical,
    ''' and the strings must stay exactly as written.
    ''' </summary>
    Private Sub btn_TropicalOceanLow_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_TropicalOceanLow_Previous.Click
        currColorTropicalOceanLowSelectedIndex -= 1

        TextureController(6)

        PictureboxMousePointer("pic_tropicalOceanLow")


    End Sub

    Private Sub btn_TropicalOceanLow_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_TropicalOceanLow_Next.Click
        currColorTropicalOceanLowSelectedIndex += 1

        TextureController(6)
        PictureboxMousePointer("pic_tropicalOceanLow")
    End Sub

    ''' <summary>
    ''' Tropical ocean medium uses code 7 and pic_tropicalOceanMed, the middle of the three tropical
    ''' codes.
    ''' </summary>
    Private Sub btn_TropicalOceanMed_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_TropicalOceanMed_Previous.Click
        currColorTropicalOceanMedSelectedIndex -= 1

        TextureController(7)
        PictureboxMousePointer("pic_tropicalOceanMed")
    End Sub

    Private Sub btn_TropicalOceanMed_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_TropicalOceanMed_Next.Click
        currColorTropicalOceanMedSelectedIndex += 1

        TextureController(7)
        PictureboxMousePointer("pic_tropicalOceanMed")
    End Sub

    ''' <summary>
    ''' Tropical ocean high uses code 8, the highest of the colour codes; only reflection comes
    ''' after it.
    ''' </summary>
    Private Sub btn_TropicalOceanHigh_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_TropicalOceanHigh_Previous.Click
        currColorTropicalOceanHighSelectedIndex -= 1

        TextureController(8)
        PictureboxMousePointer("pic_tropicalOceanHigh")
    End Sub

    Private Sub btn_TropicalOceanHigh_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_TropicalOceanHigh_Next.Click
        currColorTropicalOceanHighSelectedIndex += 1

        TextureController(8)
        PictureboxMousePointer("pic_tropicalOceanHigh")
    End Sub

    ''' <summary>
    ''' Reflection uses code 9, the last in the TextureController numbering.
    ''' </summary>
    Private Sub btn_reflection_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_reflection_next.Click
        ' Like every other step handler here, this one does not assign FSXE_Texture_Set_Props
        ' itself; among these handlers only menu_ItemClicked writes those settings.
        currReflectionSelectedIndex += 1

        TextureController(9)

        PictureboxMousePointer("pic_reflection")

    End Sub

    ''' <summary>
    ''' Reflection Previous subtracts one, then passes the same code 9 and picture box as its Next
    ''' partner.
    ''' </summary>
    Private Sub btn_reflection_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_reflection_Previous.Click
        currReflectionSelectedIndex -= 1

        TextureController(9)
        PictureboxMousePointer("pic_reflection")
    End Sub


#End Region

    ''' <summary>
    ''' The tab buttons and panels share one numbering, so both calls must get the same value.
    ''' </summary>
    Private Sub btn_WaterTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Water1Tab.Click
        ' Index 0 picks the first water tab for both the buttons and the panels; the second tab
        ' handler below uses 1.
        Me.EnableTabButtons(0)
        Me.EnablePanels(0)
    End Sub

    ''' <summary>
    ''' Second tab: both calls get 1, matching the shared numbering.
    ''' </summary>
    Private Sub btn_Water2Tab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Water2Tab.Click
        Me.EnableTabButtons(1)
        Me.EnablePanels(1)
    End Sub


#Region "Example 1"
    ''' <summary>
    ''' Fills the shared menu with the wave choices and opens it under the button. The other menu
    ''' handlers follow the same steps for their own arrays and counts.
    ''' </summary>
    Private Sub btn_waves_menu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_waves_menu.Click

        ' The wait cursor lasts only until Windows Forms next updates the cursor, which covers
        ' building the item list.
        Cursor.Current = Cursors.WaitCursor

        ' menu_ButtonX holds the X position and menu_Offset the Y position passed to Show; i is
        ' the loop counter for adding entries.
        Dim i, menu_Offset, menu_ButtonX As Integer

        ' Offsets are in this control's coordinates, because Show is given Me. For example, a
        ' button at (300, 120) opens the menu at (260, 150).
        menu_ButtonX = btn_waves_menu.Location.X - 40
        ' Location is the top-left corner of the button, so the 30 is measured from the button's
        ' top edge, not its bottom.
        menu_Offset = btn_waves_menu.Location.Y + 30

        ' This must be set before Show, because menu_ItemClicked switches on it to decide which
        ' setting and index to update.
        mMenuCategory = "Waves"
        ' Clearing first removes the entries left over from whichever category opened the menu
        ' last.
        mMenu.Items.Clear()

        ' Items are added in array order, so each entry's position in the menu matches its
        ' position in waveDirs.
        For i = 0 To waveCount - 1
            ' When waveCount is 0 the loop runs no times and the menu is shown with no entries;
            ' only the first waveCount elements of waveDirs are listed, whatever the array's
            ' length.
            mMenu.Items.Add(waveDirs(i))
        Next

        ' The width of 250 is the same figure used in the right-edge checks of the inland brown
        ' and tropical ocean high menus, so changing it here means changing those too.
        mMenu.Width = 250

        ' Height is capped at 200 pixels; a shorter list keeps its preferred height, so it does
        ' not get empty space below it.
        If mMenu.PreferredSize.Height > 200 Then
            ' For example, a preferred height of 320 is cut to 200, while a preferred height of
            ' 150 stays at 150.
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        ' The menu opens without a selection; choosing an item is handled in menu_ItemClicked.
        mMenu.Show(Me, menu_ButtonX, menu_Offset)

    End Sub


    Private Sub btn_reflection_menu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_reflection_menu.Click

        Cursor.Current = Cursors.WaitCursor

        Dim i, menu_Offset, menu_ButtonX As Integer

        menu_ButtonX = btn_reflection_menu.Location.X - 40
        menu_Offset = btn_reflection_menu.Location.Y + 30

        ' This string is what ties the menu back to the reflection branch of menu_ItemClicked;
        ' renaming it means renaming that Case label as well.
        mMenuCategory = "Reflection"
        mMenu.Items.Clear()

        ' reflectionCount, not the array's length, bounds the list, so entries past that count
        ' never appear; a count of 0 opens an empty menu.
        For i = 0 To reflectionCount - 1
            mMenu.Items.Add(reflectionDirs(i))
        Next

        mMenu.Width = 250

        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        mMenu.Show(Me, menu_ButtonX, menu_Offset)

    End Sub

    Private Sub btn_inlandBlue_Menu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_inlandBlue_Menu.Click

        Cursor.Current = Cursors.WaitCursor

        Dim i, menu_Offset, menu_ButtonX As Integer

        menu_ButtonX = btn_inlandBlue_Menu.Location.X - 40
        ' Y is the top of the inland blue menu button plus 30; for a button at Y 90 the menu opens
        ' at Y 120.
        menu_Offset = btn_inlandBlue_Menu.Location.Y + 30

        mMenuCategory = "InlandBlue"
        mMenu.Items.Clear()

        For i = 0 To colorInlandBlueCount - 1
            mMenu.Items.Add(colorInlandBlueDirs(i))
        Next

        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        mMenu.Show(Me, menu_ButtonX, menu_Offset)

    End Sub

    Private Sub btn_inlandBrown_Menu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_inlandBrown_Menu.Click

        Cursor.Current = Cursors.WaitCursor

        Dim i, menu_Offset, menu_ButtonX As Integer

        ' X starts 40 pixels left of the button and is then checked against the panel's right edge
        ' below, unlike the ocean menus, which keep this raw value.
        menu_ButtonX = btn_inlandBrown_Menu.Location.X - 40
        menu_Offset = btn_inlandBrown_Menu.Location.Y + 30

        mMenuCategory = "InlandBrown"
        mMenu.Items.Clear()

        For i = 0 To colorInlandBrownCount - 1
            mMenu.Items.Add(colorInlandBrownDirs(i))
        Next

        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        ' This button sits near the right edge of pnl_water, so the menu is pulled left. For
        ' example, with Right at 600 and menu_ButtonX at 380, 380 + 250 = 630 > 600, so X becomes
        ' 350.
        If menu_ButtonX + 250 > pnl_water.Right Then
            ' Only X is moved; Y stays at the button top plus 30, so the menu still opens at the
            ' same height.
            menu_ButtonX = pnl_water.Right - 250
        End If

        mMenu.Show(Me, menu_ButtonX, menu_Offset)

    End Sub

    ''' <summary>
    ''' The ocean low menu has no right-edge check, so its X is always the button's X minus 40.
    ''' </summary>
    Private Sub btn_oceanLow_Menu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_oceanLow_Menu.Click

        Cursor.Current = Cursors.WaitCursor

        Dim i, menu_Offset, menu_ButtonX As Integer

        menu_ButtonX = btn_oceanLow_Menu.Location.X - 40
        menu_Offset = btn_oceanLow_Menu.Location.Y + 30

        ' OceanLow must match the Case label in menu_ItemClicked that writes mWaterColorOceanLow.
        mMenuCategory = "OceanLow"
        mMenu.Items.Clear()

        For i = 0 To colorOceanLowCount - 1
            mMenu.Items.Add(colorOceanLowDirs(i))
        Next

        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        mMenu.Show(Me, menu_ButtonX, menu_Offset)

    End Sub


    ''' <summary>
    ''' Like the ocean low menu, this one opens at the raw position, with no clamping to a panel
    ''' edge.
    ''' </summary>
    Private Sub btn_oceanMed_Menu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_oceanMed_Menu.Click

        Cursor.Current = Cursors.WaitCursor

        Dim i, menu_Offset, menu_ButtonX As Integer

        menu_ButtonX = btn_oceanMed_Menu.Location.X - 40
        menu_Offset = btn_oceanMed_Menu.Location.Y + 30

        mMenuCategory = "OceanMed"
        mMenu.Items.Clear()

        For i = 0 To colorOceanMedCount - 1
            mMenu.Items.Add(colorOceanMedDirs(i))
        Next

        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        mMenu.Show(Me, menu_ButtonX, menu_Offset)

    End Sub

    Private Sub btn_oceanHigh_Menu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_oceanHigh_Menu.Click

        Cursor.Current = Cursors.WaitCursor

        Dim i, menu_Offset, menu_ButtonX As Integer

        menu_ButtonX = btn_oceanHigh_Menu.Location.X - 40
        menu_Offset = btn_oceanHigh_Menu.Location.Y + 30

        mMenuCategory = "OceanHigh"
        mMenu.Items.Clear()

        For i = 0 To colorOceanHighCount - 1
            mMenu.Items.Add(colorOceanHighDirs(i))
        Next

        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        mMenu.Show(Me, menu_ButtonX, menu_Offset)

    End Sub

    ''' <summary>
    ''' Tropical ocean low menu; like the plain ocean menus it has no edge check, which in the
    ''' tropical group only the high menu has.
    ''' </summary>
    Private Sub btn_TropicalOceanLow_Menu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_TropicalOceanLow_Menu.Click

        Cursor.Current = Cursors.WaitCursor

        Dim i, menu_Offset, menu_ButtonX As Integer

        menu_ButtonX = btn_TropicalOceanLow_Menu.Location.X - 40
        menu_Offset = btn_TropicalOceanLow_Menu.Location.Y + 30

        mMenuCategory = "TropicalOceanLow"
        mMenu.Items.Clear()

        For i = 0 To colorTropicalOceanLowCount - 1
            mMenu.Items.Add(colorTropicalOceanLowDirs(i))
        Next

        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        mMenu.Show(Me, menu_ButtonX, menu_Offset)

    End Sub

    Private Sub btn_TropicalOceanMed_Menu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_TropicalOceanMed_Menu.Click

        Cursor.Current = Cursors.WaitCursor

        Dim i, menu_Offset, menu_ButtonX As Integer

        menu_ButtonX = btn_TropicalOceanMed_Menu.Location.X - 40
        menu_Offset = btn_TropicalOceanMed_Menu.Location.Y + 30

        mMenuCategory = "TropicalOceanMed"
        mMenu.Items.Clear()

        For i = 0 To colorTropicalOceanMedCount - 1
            mMenu.Items.Add(colorTropicalOceanMedDirs(i))
        Next

        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        mMenu.Show(Me, menu_ButtonX, menu_Offset)

    End Sub

    Private Sub btn_TropicalOceanHigh_Menu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_TropicalOceanHigh_Menu.Click

        Cursor.Current = Cursors.WaitCursor

        Dim i, menu_Offset, menu_ButtonX As Integer

        menu_ButtonX = btn_TropicalOceanHigh_Menu.Location.X - 40
        menu_Offset = btn_TropicalOceanHigh_Menu.Location.Y + 30

        mMenuCategory = "TropicalOceanHigh"
        mMenu.Items.Clear()

        For i = 0 To colorTropicalOceanHighCount - 1
            mMenu.Items.Add(colorTropicalOceanHighDirs(i))
        Next

        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        ' Same right-edge adjustment as the inland brown menu, here measured against
        ' pnl_waterColor.
        If menu_ButtonX + 250 > pnl_waterColor.Right Then
            ' For example, with pnl_waterColor.Right at 520 and X at 300, 300 + 250 = 550 exceeds
            ' 520, so X becomes 270; with X at 200 the sum is 450 and X stays at 200.
            menu_ButtonX = pnl_waterColor.Right - 250
        End If

        mMenu.Show(Me, menu_ButtonX, menu_Offset)

    End Sub


    ''' <summary>
    ''' Handles a pick from the shared menu. mMenuCategory, set by whichever menu handler opened it,
    ''' decides which texture setting, index and picture box are updated.
    ''' </summary>
    Private Sub menu_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

        ' i receives the index found for the chosen text and is then copied into the category's
        ' index field.
        Dim i As Integer

        ' Skipped entirely while loading, so no setting, index or preview changes in that state.
        If bLoading = False Then

            ' An unmatched category falls through with no effect, because there is no Case Else.
            Select Case mMenuCategory
                ' Each Case label must be spelled exactly as in the matching menu handler's
                ' mMenuCategory assignment.
                Case "Waves"
                    ' The setting gets the trimmed text of the chosen entry.
                    FSXE_Texture_Set_Props.mWaterWave = e.ClickedItem.Text.Trim

                    ' The index is looked up from the item text rather than taken from the menu
                    ' position.
                    i = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    ' getIndexFromText is given the untrimmed item text, while the setting above
                    ' stores the trimmed text.
                    currWaveSelectedIndex = i

                    ' Code 0 is the same one the wave step handlers pass, so choosing from the
                    ' menu and stepping end in the same refresh.
                    TextureController(0)
                    PictureboxMousePointer("pic_waves")

                Case "InlandBlue"
                    ' Each branch repeats the same four steps: store the trimmed text in the
                    ' category's setting, look up its index, store that index, then refresh with
                    ' the category's code and update its picture box.
                    FSXE_Texture_Set_Props.mWaterColorInlandBlue = e.ClickedItem.Text.Trim

                    i = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currColorInlandBlueSelectedIndex = i

                    TextureController(1)
                    PictureboxMousePointer("pic_inlandBlue")

                Case "InlandBrown"
                    ' The stored setting and the index both come from the same clicked item, so
                    ' after this branch they describe the same inland brown entry.
                    FSXE_Texture_Set_Props.mWaterColorInlandBrown = e.ClickedItem.Text.Trim

                    i = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currColorInlandBrownSelectedIndex = i

                    TextureController(2)
                    PictureboxMousePointer("pic_inlandBrown")

                Case "OceanLow"
                    FSXE_Texture_Set_Props.mWaterColorOceanLow = e.ClickedItem.Text.Trim

                    i = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currColorOceanLowSelectedIndex = i

                    TextureController(3)
                    PictureboxMousePointer("pic_oceanLow")

                Case "OceanMed"
                    FSXE_Texture_Set_Props.mWaterColorOceanMed = e.ClickedItem.Text.Trim

                    i = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currColorOceanMedSelectedIndex = i

                    TextureController(4)
                    PictureboxMousePointer("pic_oceanMed")

                Case "OceanHigh"
                    FSXE_Texture_Set_Props.mWaterColorOceanHigh = e.ClickedItem.Text.Trim

                    i = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currColorOceanHighSelectedIndex = i

                    TextureController(5)
                    PictureboxMousePointer("pic_oceanHigh")

                Case "TropicalOceanLow"
                    FSXE_Texture_Set_Props.mWaterColorTropicalOceanLow = e.ClickedItem.Text.Trim

                    i = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currColorTropicalOceanLowSelectedIndex = i

                    TextureController(6)
                    PictureboxMousePointer("pic_tropicalOceanLow")

                Case "TropicalOceanMed"
                    FSXE_Texture_Set_Props.mWaterColorTropicalOceanMed = e.ClickedItem.Text.Trim

                    i = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currColorTropicalOceanMedSelectedIndex = i

                    TextureController(7)
                    PictureboxMousePointer("pic_tropicalOceanMed")


                Case "TropicalOceanHigh"
                    FSXE_Texture_Set_Props.mWaterColorTropicalOceanHigh = e.ClickedItem.Text.Trim

                    i = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currColorTropicalOceanHighSelectedIndex = i

                    TextureController(8)
                    PictureboxMousePointer("pic_tropicalOceanHigh")

                Case "Reflection"
                    ' The reflection setting is mWaterReflection; it and mWaterWave are the two
                    ' settings here not named mWaterColor.
                    FSXE_Texture_Set_Props.mWaterReflection = e.ClickedItem.Text.Trim

                    i = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currReflectionSelectedIndex = i

                    ' Code 9 matches the reflection step handlers, so the menu and the buttons
                    ' refresh through the same path.
                    TextureController(9)
                    PictureboxMousePointer("pic_reflection")


            End Select

        End If

    End Sub
#End Region


End Class
