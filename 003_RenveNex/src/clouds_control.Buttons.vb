' Drives the per-category controls of the cloud texture selector. There are seven categories
' (CirrusFew, CirrusSct, CirrusBkn, CirrusOvc, Stratus, Wispy, Cumulus), and each has a picture
' box, Next and Previous buttons and a menu button, tied to a selected-index field, a name array
' and a count field. Next and Previous step the index by one. A menu button fills the shared mMenu
' and records its category in mMenuCategory, so menu_ItemClicked can store the chosen name in
' FSXE_Texture_Set_Props and look its index back up. Every path ends in TextureController with the
' category number 0 to 6, then PictureboxMousePointer with the picture box name.
Partial Public Class clouds_control
    Inherits System.Windows.Forms.UserControl


    ' -- Collections for the robust files.


#Region "INDEXES"


#End Region

#Region "FOR COMMON MENU"
#End Region


    ''' <summary>
    ''' Returns the position in the category's name array of the name currently stored in
    ''' FSXE_Texture_Set_Props for that category, so the caller must store the name before calling.
    ''' The match is on the first element equal to the trimmed stored value. An unmatched name or an
    ''' unknown category leaves the result at the Integer default of 0. Example: array {"A","B","C"}
    ''' and stored value "B " trims to "B", giving 1.
    ''' </summary>
    Private Function getIndexFromText(ByVal category As String, ByVal itemValue As String) As Integer
        Dim idx As Integer

        Select Case category
            Case "CirrusFew"
                For idx = 0 To mCirrusFewDirs.Length - 1
                    ' Only the stored value is trimmed, not the array element, so an element with
                    ' its own trailing space never matches here.
                    If mCirrusFewDirs(idx) = FSXE_Texture_Set_Props.mCirrusFew.Trim Then
                        getIndexFromText = idx
                        Exit For
                    End If
                Next
            Case "CirrusSct"
                For idx = 0 To mCirrusSctDirs.Length - 1
                    If mCirrusSctDirs(idx) = FSXE_Texture_Set_Props.mCirrusSct.Trim Then
                        getIndexFromText = idx
                        Exit For
                    End If
                Next
            Case "CirrusBkn"
                For idx = 0 To mCirrusBknDirs.Length - 1
                    If mCirrusBknDirs(idx) = FSXE_Texture_Set_Props.mCirrusBkn.Trim Then
                        getIndexFromText = idx
                        Exit For
                    End If
                Next
            Case "CirrusOvc"
                For idx = 0 To mCirrusOvcDirs.Length - 1
                    If mCirrusOvcDirs(idx) = FSXE_Texture_Set_Props.mCirrusOvc.Trim Then
                        getIndexFromText = idx
                        Exit For
                    End If
                Next
            Case "Stratus"
                For idx = 0 To mStratusDirs.Length - 1
                    If mStratusDirs(idx) = FSXE_Texture_Set_Props.mStratus.Trim Then
                        getIndexFromText = idx
                        Exit For
                    End If
                Next
            Case "Wispy"
                For idx = 0 To mWispyDirs.Length - 1
                    If mWispyDirs(idx) = FSXE_Texture_Set_Props.mWispy.Trim Then
                        getIndexFromText = idx
                        Exit For
                    End If
                Next
            Case "Cumulus"
                For idx = 0 To mCumulusDirs.Length - 1
                    If mCumulusDirs(idx) = FSXE_Texture_Set_Props.mCumulus.Trim Then
                        getIndexFromText = idx
                        Exit For
                    End If
                Next
        End Select
    End Function


    Private Sub EnableCirrusFewButtons()
        ' The count field is the number of usable names, so Next stays on while a later entry
        ' exists. Example: count 5 and index 3 gives 4 < 5, enabled; at index 4, 5 < 5 is false,
        ' disabled.
        If mCirrusFewDirSelectedIndex + 1 < modCirrusFew Then
            btn_CirrusFew_next.Enabled = True
        Else
            btn_CirrusFew_next.Enabled = False
        End If

        ' Previous stays on only when the index is above 0. With index 0, 1 > 1 is false and the
        ' button is disabled.
        If mCirrusFewDirSelectedIndex + 1 > 1 Then
            btn_CirrusFew_Previous.Enabled = True
        Else
            btn_CirrusFew_Previous.Enabled = False
        End If

        ' The menu can list every entry, so it is enabled whatever the index.
        btn_CirrusFew_menu.Enabled = True
    End Sub

    ''' <summary>
    ''' Same rule as EnableCirrusFewButtons, using the CirrusSct index and count.
    ''' </summary>
    Private Sub EnableCirrusSctButtons()
        If mCirrusSctDirSelectedIndex + 1 < modCirrusSct Then
            btn_CirrusSct_next.Enabled = True
        Else
            btn_CirrusSct_next.Enabled = False
        End If

        If mCirrusSctDirSelectedIndex + 1 > 1 Then
            btn_CirrusSct_Previous.Enabled = True
        Else
            btn_CirrusSct_Previous.Enabled = False
        End If

        btn_CirrusSct_menu.Enabled = True
    End Sub

    ''' <summary>
    ''' Same rule again for CirrusBkn, whose Previous button is named with a lowercase p.
    ''' </summary>
    Private Sub EnableCirrusBknButtons()
        If mCirrusBknDirSelectedIndex + 1 < modCirrusBkn Then
            btn_CirrusBkn_next.Enabled = True
        Else
            btn_CirrusBkn_next.Enabled = False
        End If

        If mCirrusBknDirSelectedIndex + 1 > 1 Then
            btn_CirrusBkn_previous.Enabled = True
        Else
            btn_CirrusBkn_previous.Enabled = False
        End If

        btn_CirrusBkn_menu.Enabled = True
    End Sub

    Private Sub EnableCirrusOvcButtons()
        If mCirrusOvcDirSelectedIndex + 1 < modCirrusOvc Then
            btn_CirrusOvc_next.Enabled = True
        Else
            btn_CirrusOvc_next.Enabled = False
        End If

        If mCirrusOvcDirSelectedIndex + 1 > 1 Then
            btn_CirrusOvc_Previous.Enabled = True
        Else
            btn_CirrusOvc_Previous.Enabled = False
        End If

        btn_CirrusOvc_menu.Enabled = True
    End Sub

    ''' <summary>
    ''' Same Next/Previous rule for the Stratus set of controls.
    ''' </summary>
    Private Sub EnableStratusButtons()

        If mStratusDirSelectedIndex + 1 < modStratus Then
            btn_Stratus_Next.Enabled = True
        Else
            btn_Stratus_Next.Enabled = False
        End If

        If mStratusDirSelectedIndex + 1 > 1 Then
            btn_Stratus_Previous.Enabled = True
        Else
            btn_Stratus_Previous.Enabled = False
        End If

        btn_Stratus_Menu.Enabled = True
    End Sub

    Private Sub EnableWispyButtons()
        If mWispyDirSelectedIndex + 1 < modWispy Then
            btn_Wispy_Next.Enabled = True
        Else
            btn_Wispy_Next.Enabled = False
        End If

        If mWispyDirSelectedIndex + 1 > 1 Then
            btn_Wispy_Previous.Enabled = True
        Else
            btn_Wispy_Previous.Enabled = False
        End If

        btn_Wispy_Menu.Enabled = True
    End Sub

    ''' <summary>
    ''' Same rule for Cumulus. With a count of 1, both Next and Previous end up disabled and only
    ''' the menu stays usable.
    ''' </summary>
    Private Sub EnableCumulusButtons()
        If mCumulusDirSelectedIndex + 1 < modCumulus Then
            btn_Cumulus_Next.Enabled = True
        Else
            btn_Cumulus_Next.Enabled = False
        End If

        If mCumulusDirSelectedIndex + 1 > 1 Then
            btn_Cumulus_Previous.Enabled = True
        Else
            btn_Cumulus_Previous.Enabled = False
        End If

        btn_Cumulus_Menu.Enabled = True
    End Sub


    ' ---------------------------------------------------------------
    ' For the PictureBox_Click events.
    ' ---------------------------------------------------------------
    Private Sub pic_CirrusFew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_CirrusFew.Click
        ' The numbers 0 to 6 passed here are the same category numbers the Next, Previous and menu
        ' handlers pass to TextureController, so the order CirrusFew, CirrusSct, CirrusBkn,
        ' CirrusOvc, Stratus, Wispy, Cumulus must stay aligned.
        PicBoxController(0, "pic_CirrusFew")
    End Sub

    Private Sub pic_CirrusSct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_CirrusSct.Click
        PicBoxController(1, "pic_CirrusSct")
    End Sub

    Private Sub pic_CirrusBkn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_CirrusBkn.Click
        PicBoxController(2, "pic_CirrusBkn")
    End Sub

    Private Sub pic_CirrusOvc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_CirrusOvc.Click
        PicBoxController(3, "pic_CirrusOvc")
    End Sub

    Private Sub pic_Stratus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Stratus.Click
        PicBoxController(4, "pic_Stratus")
    End Sub

    Private Sub pic_Wispy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Wispy.Click
        PicBoxController(5, "pic_Wispy")
    End Sub

    Private Sub pic_Cumulus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Cumulus.Click
        ' Cumulus is category 6, the last of the seven.
        PicBoxController(6, "pic_Cumulus")
    End Sub

    ' ---------------------------------------------------------------
    ' For the Button_Click events.
    ' ---------------------------------------------------------------
    Private Sub btn_CirrusFew_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CirrusFew_next.Click
        ' The index is changed before TextureController runs, which receives only the category
        ' number. This handler does no bounds check, so staying inside the name array depends on
        ' Next being disabled at the last entry.
        mCirrusFewDirSelectedIndex += 1
        TextureController(0)
        ' The picture box name passed here must belong to the same category as the number passed
        ' to TextureController.
        PictureboxMousePointer("pic_CirrusFew")
    End Sub

    Private Sub btn_CirrusFew_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CirrusFew_Previous.Click
        ' Decrementing from 0 would give -1, and nothing here prevents it; the Previous button's
        ' enabled state is what keeps this from being reached at the start.
        mCirrusFewDirSelectedIndex -= 1
        TextureController(0)
        PictureboxMousePointer("pic_CirrusFew")
    End Sub

    Private Sub btn_CirrusSct_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CirrusSct_next.Click
        ' CirrusSct pairs category number 1 with pic_CirrusSct, in the same step, refresh, pointer
        ' order as CirrusFew.
        mCirrusSctDirSelectedIndex += 1
        TextureController(1)
        PictureboxMousePointer("pic_CirrusSct")
    End Sub

    Private Sub btn_CirrusSct_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CirrusSct_Previous.Click
        mCirrusSctDirSelectedIndex -= 1
        TextureController(1)
        PictureboxMousePointer("pic_CirrusSct")
    End Sub

    Private Sub btn_CirrusBkn_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CirrusBkn_next.Click
        ' CirrusBkn is category number 2.
        mCirrusBknDirSelectedIndex += 1
        TextureController(2)
        PictureboxMousePointer("pic_CirrusBkn")
    End Sub

    Private Sub btn_CirrusBkn_previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CirrusBkn_previous.Click
        mCirrusBknDirSelectedIndex -= 1
        TextureController(2)
        PictureboxMousePointer("pic_CirrusBkn")
    End Sub

    Private Sub btn_CirrusOvc_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CirrusOvc_next.Click
        ' CirrusOvc is category number 3.
        mCirrusOvcDirSelectedIndex += 1
        TextureController(3)
        PictureboxMousePointer("pic_CirrusOvc")
    End Sub

    Private Sub btn_CirrusOvc_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CirrusOvc_Previous.Click
        mCirrusOvcDirSelectedIndex -= 1
        TextureController(3)
        PictureboxMousePointer("pic_CirrusOvc")
    End Sub

    Private Sub btn_Stratus_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Stratus_Next.Click
        ' Stratus is category number 4.
        mStratusDirSelectedIndex += 1
        TextureController(4)
        PictureboxMousePointer("pic_Stratus")
    End Sub

    Private Sub btn_Stratus_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Stratus_Previous.Click
        mStratusDirSelectedIndex -= 1
        TextureController(4)
        PictureboxMousePointer("pic_Stratus")
    End Sub

    Private Sub btn_Wispy_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Wispy_Next.Click
        ' Wispy is category number 5.
        mWispyDirSelectedIndex += 1
        TextureController(5)
        PictureboxMousePointer("pic_Wispy")
    End Sub

    Private Sub btn_Wispy_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Wispy_Previous.Click
        mWispyDirSelectedIndex -= 1
        TextureController(5)
        PictureboxMousePointer("pic_Wispy")
    End Sub

    Private Sub btn_Cumulus_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cumulus_Next.Click
        mCumulusDirSelectedIndex += 1
        TextureController(6)
        PictureboxMousePointer("pic_Cumulus")
    End Sub

    Private Sub btn_Cumulus_previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cumulus_Previous.Click
        ' Cumulus is category number 6, matching pic_Cumulus_Click.
        mCumulusDirSelectedIndex -= 1
        TextureController(6)
        PictureboxMousePointer("pic_Cumulus")
    End Sub

    Private Sub btn_CirrusTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CirrusTab.Click
        ' Tab number 0 goes to both calls, so the highlighted tab button and the visible panel
        ' change together.
        EnableTabButtons(0)
        EnablePanels(0)
    End Sub

    Private Sub btn_StratusTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_StratusTab.Click
        ' Tab number 1 selects the second tab and panel in the same way.
        EnableTabButtons(1)
        EnablePanels(1)
    End Sub


#Region "EVENT HANDLERS FOR THE MENUS (like on the Valves)"
    'THE 7 MENU SUBS
    Private Sub btn_CirrusFew_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CirrusFew_menu.Click
        Dim i As Integer
        Dim x As Integer
        Dim y As Integer

        ' The wait cursor stays set while the menu items are rebuilt below.
        Cursor.Current = Cursors.WaitCursor

        ' The menu opens 40 px left of and 30 px below the button's Location. Show interprets
        ' these numbers relative to this control.
        x = Me.btn_CirrusFew_menu.Location.X - 40
        y = Me.btn_CirrusFew_menu.Location.Y + 30
        ' The category must be recorded before the menu is shown, because menu_ItemClicked chooses
        ' its branch from this field.
        mMenuCategory = "CirrusFew"

        ' mMenu is shared by all seven categories, so its items are cleared before refilling,
        ' otherwise the previous category's names would remain.
        mMenu.Items.Clear()
        ' Only the first modCirrusFew names are added, so this count must not exceed the array's
        ' length.
        For i = 0 To modCirrusFew - 1
            mMenu.Items.Add(mCirrusFewDirs(i))
        Next
        ' A fixed width of 250 is also the figure the CirrusOvc and Cumulus handlers use when
        ' keeping the menu inside the panel.
        mMenu.Width = 250
        ' The height is capped at 200 px. Example: a preferred height of 320 gives 200, and a
        ' preferred height of 120 is kept as 120.
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        ' Show uses the coordinates computed above, with this control as the owner.
        mMenu.Show(Me, x, y)
    End Sub
    Private Sub btn_CirrusSct_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CirrusSct_menu.Click
        Dim i As Integer
        Dim x As Integer
        Dim y As Integer

        Cursor.Current = Cursors.WaitCursor

        x = Me.btn_CirrusSct_menu.Location.X - 40
        y = Me.btn_CirrusSct_menu.Location.Y + 30
        ' Same steps as the CirrusFew menu, with CirrusSct names and count.
        mMenuCategory = "CirrusSct"

        mMenu.Items.Clear()
        For i = 0 To modCirrusSct - 1
            mMenu.Items.Add(mCirrusSctDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        mMenu.Show(Me, x, y)
    End Sub
    Private Sub btn_CirrusBkn_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CirrusBkn_menu.Click
        Dim i As Integer
        Dim x As Integer
        Dim y As Integer

        Cursor.Current = Cursors.WaitCursor

        x = Me.btn_CirrusBkn_menu.Location.X - 40
        y = Me.btn_CirrusBkn_menu.Location.Y + 30
        ' Same steps for CirrusBkn. No right-edge adjustment is made here.
        mMenuCategory = "CirrusBkn"

        mMenu.Items.Clear()
        For i = 0 To modCirrusBkn - 1
            mMenu.Items.Add(mCirrusBknDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        mMenu.Show(Me, x, y)
    End Sub
    Private Sub btn_CirrusOvc_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CirrusOvc_menu.Click
        Dim i As Integer
        Dim x As Integer
        Dim y As Integer

        Cursor.Current = Cursors.WaitCursor

        x = Me.btn_CirrusOvc_menu.Location.X - 40
        y = Me.btn_CirrusOvc_menu.Location.Y + 30
        ' Same steps for CirrusOvc, plus the right-edge adjustment before showing.
        mMenuCategory = "CirrusOvc"

        mMenu.Items.Clear()
        For i = 0 To modCirrusOvc - 1
            mMenu.Items.Add(mCirrusOvcDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        ' The button sits near the right edge, so a 250 px menu could pass the panel's right side.
        ' Example: Right 600 and x 400 give 650 > 600, so x becomes 350.
        If x + 250 > pnl_Cirrus.Right Then
            x = pnl_Cirrus.Right - 250
        End If
        mMenu.Show(Me, x, y)
    End Sub

    Private Sub btn_Stratus_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Stratus_Menu.Click
        Dim i As Integer
        Dim x As Integer
        Dim y As Integer

        Cursor.Current = Cursors.WaitCursor

        x = Me.btn_Stratus_Menu.Location.X - 40
        y = Me.btn_Stratus_Menu.Location.Y + 30
        ' Same steps for Stratus, with no edge adjustment.
        mMenuCategory = "Stratus"

        mMenu.Items.Clear()
        For i = 0 To modStratus - 1
            mMenu.Items.Add(mStratusDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        mMenu.Show(Me, x, y)
    End Sub
    Private Sub btn_Wispy_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Wispy_Menu.Click
        Dim i As Integer
        Dim x As Integer
        Dim y As Integer

        Cursor.Current = Cursors.WaitCursor

        x = Me.btn_Wispy_Menu.Location.X - 40
        y = Me.btn_Wispy_Menu.Location.Y + 30
        ' Same steps for Wispy, with no edge adjustment.
        mMenuCategory = "Wispy"

        mMenu.Items.Clear()
        For i = 0 To modWispy - 1
            mMenu.Items.Add(mWispyDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        mMenu.Show(Me, x, y)
    End Sub

    Private Sub btn_Cumulus_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cumulus_Menu.Click
        Dim i As Integer
        Dim x As Integer
        Dim y As Integer

        Cursor.Current = Cursors.WaitCursor

        x = Me.btn_Cumulus_Menu.Location.X - 40
        y = Me.btn_Cumulus_Menu.Location.Y + 30
        ' Same steps for Cumulus, with the edge adjustment against pnl_Stratus below.
        mMenuCategory = "Cumulus"

        mMenu.Items.Clear()
        For i = 0 To modCumulus - 1
            mMenu.Items.Add(mCumulusDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        ' Same right-edge adjustment as for CirrusOvc, measured against pnl_Stratus. Example:
        ' Right 500 and x 300 give 550 > 500, so x becomes 250.
        If x + 250 > pnl_Stratus.Right Then
            x = pnl_Stratus.Right - 250
        End If
        mMenu.Show(Me, x, y)
    End Sub
    ' -- The 1 menu along with its sub
    Private Sub menu_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        Dim idx As Integer

        ' Clicks arriving while bLoading is True are ignored, so nothing is stored and no texture
        ' refresh happens during that time.
        If bLoading = True Then Exit Sub

        ' mMenuCategory is set by whichever menu button opened mMenu last, which tells this shared
        ' handler which category's fields to update.
        Select Case mMenuCategory
            Case "CirrusFew"
                ' The trimmed name is stored first, because getIndexFromText searches for this
                ' stored value and not for its second argument's text.
                FSXE_Texture_Set_Props.mCirrusFew = e.ClickedItem.Text.Trim
                idx = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                ' If the name is not found, the index becomes 0 and the first entry is selected.
                mCirrusFewDirSelectedIndex = idx
                ' The category number and picture box name used in each branch match the ones used
                ' by that category's Next and Previous handlers.
                TextureController(0)
                PictureboxMousePointer("pic_CirrusFew")

            Case "CirrusSct"
                ' Same store, look-up, refresh order for CirrusSct.
                FSXE_Texture_Set_Props.mCirrusSct = e.ClickedItem.Text.Trim
                idx = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mCirrusSctDirSelectedIndex = idx
                TextureController(1)
                PictureboxMousePointer("pic_CirrusSct")

            Case "CirrusBkn"
                ' Same order for CirrusBkn.
                FSXE_Texture_Set_Props.mCirrusBkn = e.ClickedItem.Text.Trim
                idx = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mCirrusBknDirSelectedIndex = idx
                TextureController(2)
                PictureboxMousePointer("pic_CirrusBkn")

            Case "CirrusOvc"
                ' Same order for CirrusOvc.
                FSXE_Texture_Set_Props.mCirrusOvc = e.ClickedItem.Text.Trim
                idx = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mCirrusOvcDirSelectedIndex = idx
                TextureController(3)
                PictureboxMousePointer("pic_CirrusOvc")

            Case "Stratus"
                ' Same order for Stratus.
                FSXE_Texture_Set_Props.mStratus = e.ClickedItem.Text.Trim
                idx = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mStratusDirSelectedIndex = idx
                TextureController(4)
                PictureboxMousePointer("pic_Stratus")

            Case "Wispy"
                ' Same order for Wispy.
                FSXE_Texture_Set_Props.mWispy = e.ClickedItem.Text.Trim
                idx = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mWispyDirSelectedIndex = idx
                TextureController(5)
                PictureboxMousePointer("pic_Wispy")

            Case "Cumulus"
                ' Same order for Cumulus. An mMenuCategory value matching no case leaves every
                ' field unchanged.
                FSXE_Texture_Set_Props.mCumulus = e.ClickedItem.Text.Trim
                idx = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                mCumulusDirSelectedIndex = idx
                TextureController(6)
                PictureboxMousePointer("pic_Cumulus")
        End Select
    End Sub

#End Region


End Class
