' Lets the user pick a texture in each of eight categories: sky dawn, day, dusk and night, sun,
' moon, lightning and flare, each kept as a name array, a count and a current index. The next and
' previous buttons step that index by one. A menu button fills the shared mMenu with the
' category's names and records the category in mMenuCategory, so that menu_ItemClicked can write
' the chosen name into FSXE_Texture_Set_Props and look its index back up through getIndexFromText.
' Each path that changes an index then calls TextureController with the category number (0 dawn
' through 7 flare) and PictureboxMousePointer with that category's picture box name. The
' Enable…Buttons methods derive the next and previous button states from the same index and count.
Partial Public Class sky_control
    Inherits System.Windows.Forms.UserControl



    ''' <summary>
    ''' Finds the position of the category's currently stored name within that category's name
    ''' array. The match is made against the FSXE_Texture_Set_Props field, not against itemValue, so
    ''' callers must set that field before calling.
    ''' </summary>
    Private Function getIndexFromText(ByVal category As String, ByVal itemValue As String) As Integer

        ' Starts at 0 and keeps that value when nothing matches, so an unknown name or an unknown
        ' category yields index 0, the first entry, rather than an error.
        Dim aVal As Integer

        ' Each case scans its own array from the start and takes the first equal entry. Duplicate
        ' names therefore resolve to the lowest index.
        Select Case category

            Case "SkyDawn"


                For i As Integer = 0 To skyDawnDirs.Length - 1
                    ' Only the stored value is trimmed. An array entry with surrounding spaces
                    ' will not match, and the result falls back to 0.
                    If (skyDawnDirs(i) = FSXE_Texture_Set_Props.mSkyDawn.Trim()) Then
                        aVal = i
                        Exit For
                    End If
                Next


                ' For the array {"A","B","C"} with mSkyDawn set to " B ", the trimmed value "B"
                ' matches at i = 1, so 1 is returned.
                Return aVal

            Case "SkyDay"


                For i As Integer = 0 To skyDayDirs.Length - 1
                    If (skyDayDirs(i) = FSXE_Texture_Set_Props.mSkyDay.Trim()) Then
                        aVal = i
                        Exit For
                    End If
                Next


                Return aVal

            Case "SkyDusk"


                For i As Integer = 0 To skyDuskDirs.Length - 1
                    If (skyDuskDirs(i) = FSXE_Texture_Set_Props.mSkyDusk.Trim()) Then
                        aVal = i
                        Exit For
                    End If
                Next


                Return aVal

            Case "SkyNight"


                For i As Integer = 0 To skyNightDirs.Length - 1
                    If (skyNightDirs(i) = FSXE_Texture_Set_Props.mSkyNight.Trim()) Then
                        aVal = i
                        Exit For
                    End If
                Next


                Return aVal

            Case "Sun"


                For i As Integer = 0 To sunDirs.Length - 1
                    If (sunDirs(i) = FSXE_Texture_Set_Props.mSun.Trim()) Then
                        aVal = i
                        Exit For
                    End If
                Next

                Return aVal

            Case "Moon"


                For i As Integer = 0 To moonDirs.Length - 1
                    If (moonDirs(i) = FSXE_Texture_Set_Props.mMoon.Trim()) Then
                        aVal = i
                        Exit For
                    End If
                Next


                Return aVal

            Case "Lightning"

                For i As Integer = 0 To lightningDirs.Length - 1
                    If (lightningDirs(i) = FSXE_Texture_Set_Props.mLightning.Trim()) Then
                        aVal = i
                        Exit For
                    End If
                Next


                Return aVal

            Case "Flare"


                For i As Integer = 0 To flareDirs.Length - 1
                    If (flareDirs(i) = FSXE_Texture_Set_Props.mFlare.Trim()) Then
                        aVal = i
                        Exit For
                    End If
                Next


                Return aVal


        End Select

        ' Reached only when the category string fits none of the eight cases, so aVal is still 0.
        Return aVal

    End Function

    ''' <summary>
    ''' Sets the dawn navigation buttons from the current index and count. Next is on while a later
    ''' entry exists, and previous is on while an earlier one does.
    ''' </summary>
    Private Sub EnableSkyDawnButtons()


        ' Index + 1 < count is the same as index < count - 1. With count 3, indexes 0 and 1 enable
        ' next and index 2 disables it; a count of 0 or 1 always disables it.
        If currSkyDawnSelectedIndex + 1 < skyDawnCount Then
            btn_sky_dawn_next.Enabled = True
        Else
            btn_sky_dawn_next.Enabled = False
        End If

        ' Index + 1 > 1 holds for any index of 1 or more, so previous is off only at the first
        ' entry (or below it).
        If currSkyDawnSelectedIndex + 1 > 1 Then
            btn_sky_dawn_previous.Enabled = True
        Else
            btn_sky_dawn_previous.Enabled = False
        End If

        ' The menu button stays on whatever the index, because picking from the list never runs
        ' past either end.
        btn_sky_dawn_menu.Enabled = True


    End Sub

    ''' <summary>
    ''' Same rule as the dawn buttons, applied to the day index, count and buttons.
    ''' </summary>
    Private Sub EnableSkyDayButtons()


        If currSkyDaySelectedIndex + 1 < skyDayCount Then
            btn_sky_day_next.Enabled = True
        Else
            btn_sky_day_next.Enabled = False
        End If

        If currSkyDaySelectedIndex + 1 > 1 Then
            btn_sky_day_previous.Enabled = True
        Else
            btn_sky_day_previous.Enabled = False
        End If

        btn_sky_day_menu.Enabled = True


    End Sub

    ''' <summary>
    ''' Same rule as the dawn buttons, applied to the dusk index, count and buttons.
    ''' </summary>
    Private Sub EnableSkyDuskButtons()


        If currSkyDuskSelectedIndex + 1 < skyDuskCount Then
            btn_sky_dusk_next.Enabled = True
        Else
            btn_sky_dusk_next.Enabled = False
        End If

        If currSkyDuskSelectedIndex + 1 > 1 Then
            btn_sky_dusk_previous.Enabled = True
        Else
            btn_sky_dusk_previous.Enabled = False
        End If

        btn_sky_dusk_menu.Enabled = True


    End Sub

    ''' <summary>
    ''' Same rule as the dawn buttons, applied to the night index, count and buttons.
    ''' </summary>
    Private Sub EnableSkyNightButtons()

        If currSkyNightSelectedIndex + 1 < skyNightCount Then
            btn_sky_night_next.Enabled = True
        Else
            btn_sky_night_next.Enabled = False
        End If

        If currSkyNightSelectedIndex + 1 > 1 Then
            btn_sky_night_previous.Enabled = True
        Else
            btn_sky_night_previous.Enabled = False
        End If

        btn_sky_night_menu.Enabled = True


    End Sub

    ''' <summary>
    ''' Same rule as the dawn buttons, applied to the sun index, count and buttons.
    ''' </summary>
    Private Sub EnableSunButtons()


        If currSunSelectedIndex + 1 < sunCount Then
            btn_sun_next.Enabled = True
        Else
            btn_sun_next.Enabled = False
        End If

        If currSunSelectedIndex + 1 > 1 Then
            btn_sun_previous.Enabled = True
        Else
            btn_sun_previous.Enabled = False
        End If

        btn_sun_menu.Enabled = True


    End Sub

    ''' <summary>
    ''' Same rule as the dawn buttons, applied to the moon index, count and buttons.
    ''' </summary>
    Private Sub EnableMoonButtons()

        If currMoonSelectedIndex + 1 < moonCount Then
            btn_moon_next.Enabled = True
        Else
            btn_moon_next.Enabled = False
        End If

        If currMoonSelectedIndex + 1 > 1 Then
            btn_moon_previous.Enabled = True
        Else
            btn_moon_previous.Enabled = False

        End If

        btn_moon_menu.Enabled = True


    End Sub

    ''' <summary>
    ''' Same rule as the dawn buttons, applied to the lightning index, count and buttons.
    ''' </summary>
    Private Sub EnableLightningButtons()


        If currLightningSelectedIndex + 1 < lightningCount Then
            btn_lightning_next.Enabled = True
        Else
            btn_lightning_next.Enabled = False
        End If

        If currLightningSelectedIndex + 1 > 1 Then
            btn_lightning_previous.Enabled = True
        Else
            btn_lightning_previous.Enabled = False
        End If

        btn_lightning_menu.Enabled = True


    End Sub

    ''' <summary>
    ''' Same rule as the dawn buttons, applied to the flare index, count and buttons.
    ''' </summary>
    Private Sub EnableFlareButtons()


        If currFlareSelectedIndex + 1 < flareCount Then
            btn_flare_next.Enabled = True
        Else
            btn_flare_next.Enabled = False
        End If

        If currFlareSelectedIndex + 1 > 1 Then
            btn_flare_previous.Enabled = True
        Else
            btn_flare_previous.Enabled = False
        End If

        btn_flare_menu.Enabled = True


    End Sub

    ''' <summary>
    ''' Each picture box click passes the category number and its own control name to
    ''' PicBoxController. The numbers match those the texture handlers pass to TextureController.
    ''' </summary>
    Private Sub pic_SkyDawn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_SkyDawn.Click

        ' Category 0 and "pic_SkyDawn" must stay paired. The same pair appears in the dawn next,
        ' previous and menu paths.
        PicBoxController(0, "pic_SkyDawn")


    End Sub

    Private Sub pic_SkyDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_SkyDay.Click

        PicBoxController(1, "pic_SkyDay")

    End Sub

    Private Sub pic_SkyDusk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_SkyDusk.Click

        PicBoxController(2, "pic_SkyDusk")

    End Sub

    Private Sub pic_SkyNight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_SkyNight.Click
        PicBoxController(3, "pic_SkyNight")
    End Sub

    Private Sub pic_sun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_sun.Click
        PicBoxController(4, "pic_sun")
    End Sub

    Private Sub pic_moon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_moon.Click
        PicBoxController(5, "pic_moon")
    End Sub

    Private Sub pic_lightning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_lightning.Click
        PicBoxController(6, "pic_lightning")
    End Sub

    Private Sub pic_flare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_flare.Click
        PicBoxController(7, "pic_flare")
    End Sub

    ''' <summary>
    ''' Steps to the next dawn texture. No range check is made here; staying inside 0 to count - 1
    ''' depends on the button being disabled at the last entry, as EnableSkyDawnButtons does.
    ''' </summary>
    Private Sub btn_sky_dawn_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sky_dawn_next.Click

        ' The shared index is changed first, so the TextureController call that follows works with
        ' the new position rather than the old one.
        currSkyDawnSelectedIndex += 1
        TextureController(0)
        PictureboxMousePointer("pic_SkyDawn")

    End Sub

    ''' <summary>
    ''' Steps back one dawn texture. Staying at or above 0 depends on the previous button being off
    ''' at index 0.
    ''' </summary>
    Private Sub btn_sky_dawn_previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sky_dawn_previous.Click

        currSkyDawnSelectedIndex -= 1
        TextureController(0)
        PictureboxMousePointer("pic_SkyDawn")

    End Sub

    ''' <summary>
    ''' The day, dusk, night, sun, moon, lightning and flare handlers below repeat this pattern with
    ''' their own index, category number 1 to 7 and picture box name.
    ''' </summary>
    Private Sub btn_sky_day_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sky_day_next.Click

        currSkyDaySelectedIndex += 1
        TextureController(1)
        PictureboxMousePointer("pic_SkyDay")

    End Sub

    Private Sub btn_sky_day_previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sky_day_previous.Click

        currSkyDaySelectedIndex -= 1
        TextureController(1)
        PictureboxMousePointer("pic_SkyDay")

    End Sub

    Private Sub btn_sky_dusk_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sky_dusk_next.Click
        currSkyDuskSelectedIndex += 1
        TextureController(2)
        PictureboxMousePointer("pic_SkyDusk")
    End Sub

    Private Sub btn_sky_dusk_previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sky_dusk_previous.Click
        currSkyDuskSelectedIndex -= 1
        TextureController(2)
        PictureboxMousePointer("pic_SkyDusk")
    End Sub

    Private Sub btn_sky_night_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sky_night_next.Click
        currSkyNightSelectedIndex += 1
        TextureController(3)
        PictureboxMousePointer("pic_SkyNight")
    End Sub

    Private Sub btn_sky_night_previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sky_night_previous.Click
        currSkyNightSelectedIndex -= 1
        TextureController(3)
        PictureboxMousePointer("pic_SkyNight")
    End Sub

    Private Sub btn_sun_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sun_next.Click
        currSunSelectedIndex += 1
        TextureController(4)
        PictureboxMousePointer("pic_sun")
    End Sub

    Private Sub btn_sun_previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sun_previous.Click
        currSunSelectedIndex -= 1
        TextureController(4)
        PictureboxMousePointer("pic_sun")
    End Sub

    Private Sub btn_moon_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_moon_next.Click
        currMoonSelectedIndex += 1
        TextureController(5)
        PictureboxMousePointer("pic_moon")
    End Sub

    Private Sub btn_moon_previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_moon_previous.Click
        currMoonSelectedIndex -= 1
        TextureController(5)
        PictureboxMousePointer("pic_moon")
    End Sub

    ''' <summary>
    ''' Lightning's previous handler comes before its next handler, unlike the other categories. The
    ''' behaviour is the same: change the index, then call TextureController(6) and
    ''' PictureboxMousePointer.
    ''' </summary>
    Private Sub btn_lightning_previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_lightning_previous.Click
        currLightningSelectedIndex -= 1
        TextureController(6)
        PictureboxMousePointer("pic_lightning")
    End Sub

    Private Sub btn_lightning_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_lightning_next.Click
        currLightningSelectedIndex += 1
        TextureController(6)
        PictureboxMousePointer("pic_lightning")
    End Sub

    Private Sub btn_flare_previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_flare_previous.Click
        currFlareSelectedIndex -= 1
        TextureController(7)
        PictureboxMousePointer("pic_flare")
    End Sub

    Private Sub btn_flare_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_flare_next.Click
        currFlareSelectedIndex += 1
        TextureController(7)
        PictureboxMousePointer("pic_flare")
    End Sub

    ''' <summary>
    ''' The tab buttons pass a tab number to both EnableTabButtons and EnablePanels: 0 for the sky
    ''' tab and 1 for the sun and moon tab.
    ''' </summary>
    Private Sub btn_SkyTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SkyTab.Click

        EnableTabButtons(0)
        EnablePanels(0)

    End Sub

    Private Sub btn_SunMoonTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SunMoonTab.Click

        EnableTabButtons(1)
        EnablePanels(1)

    End Sub

    ''' <summary>
    ''' Opens the shared mMenu filled with the dawn names. The category has to be recorded before
    ''' the menu is shown, because menu_ItemClicked only learns the category from mMenuCategory.
    ''' </summary>
    Private Sub btn_sky_dawn_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sky_dawn_menu.Click

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Shows a ContextMenuStrip adjacent to the clicked button.  This is done
        ' as documented here:
        ' http://msdn2.microsoft.com/en-us/library/3xc1zysh.aspx
        Dim x, y As Integer
        ' Puts the menu 40 pixels left of and 30 pixels below the button's top-left corner. A
        ' button at (300, 120) gives the point (260, 150), which is passed to Show relative to
        ' this control.
        x = btn_sky_dawn_menu.Location.X - 40
        y = btn_sky_dawn_menu.Location.Y + 30

        ' Overwrites whatever category an earlier menu left behind; a click on this menu is then
        ' applied to dawn.
        mMenuCategory = "SkyDawn"
        ' The one menu object serves all eight categories, so its old items are removed before
        ' this category's names are added.
        mMenu.Items.Clear()
        ' Adds skyDawnCount entries, so that count must not exceed the length of skyDawnDirs.
        For i = 0 To skyDawnCount - 1
            mMenu.Items.Add(skyDawnDirs(i))
        Next
        ' Fixes the width at 250, which matches the width the overflow checks in the night and
        ' flare menus assume.
        mMenu.Width = 250
        ' Caps the height at 200. A list whose preferred height is 340 is cut to 200, and one of
        ' 120 keeps 120.
        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        mMenu.Show(Me, x, y)

    End Sub

    ''' <summary>
    ''' Day menu: same steps as the dawn menu, using the day names and the "SkyDay" category.
    ''' </summary>
    Private Sub btn_sky_day_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sky_day_menu.Click

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Shows a ContextMenuStrip adjacent to the clicked button.  This is done
        ' as documented here:
        ' http://msdn2.microsoft.com/en-us/library/3xc1zysh.aspx
        Dim x, y As Integer
        x = btn_sky_day_menu.Location.X - 40
        y = btn_sky_day_menu.Location.Y + 30

        mMenuCategory = "SkyDay"
        mMenu.Items.Clear()
        For i = 0 To skyDayCount - 1
            mMenu.Items.Add(skyDayDirs(i))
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
    ''' Dusk menu: same steps as the dawn menu, using the dusk names and the "SkyDusk" category.
    ''' </summary>
    Private Sub btn_sky_dusk_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sky_dusk_menu.Click

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Shows a ContextMenuStrip adjacent to the clicked button.  This is done
        ' as documented here:
        ' http://msdn2.microsoft.com/en-us/library/3xc1zysh.aspx
        Dim x, y As Integer
        x = btn_sky_dusk_menu.Location.X - 40
        y = btn_sky_dusk_menu.Location.Y + 30

        mMenuCategory = "SkyDusk"
        mMenu.Items.Clear()
        For i = 0 To skyDuskCount - 1
            mMenu.Items.Add(skyDuskDirs(i))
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
    ''' Night menu: same steps, plus a check that keeps the menu inside pnl_sky's right edge.
    ''' </summary>
    Private Sub btn_sky_night_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sky_night_menu.Click

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Shows a ContextMenuStrip adjacent to the clicked button.  This is done
        ' as documented here:
        ' http://msdn2.microsoft.com/en-us/library/3xc1zysh.aspx
        Dim x, y As Integer
        x = btn_sky_night_menu.Location.X - 40
        y = btn_sky_night_menu.Location.Y + 30

        mMenuCategory = "SkyNight"
        mMenu.Items.Clear()
        For i = 0 To skyNightCount - 1
            mMenu.Items.Add(skyNightDirs(i))
        Next
        mMenu.Width = 250

        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        ' If a 250-wide menu would pass the panel's right edge, it is moved left. With
        ' pnl_sky.Right at 600 and the button at X 500, x starts at 460; 460 + 250 = 710 exceeds
        ' 600, so x becomes 350.
        If (x + 250 > pnl_sky.Right) Then
            x = pnl_sky.Right - 250
        End If
        mMenu.Show(Me, x, y)

    End Sub

    ''' <summary>
    ''' Sun menu: same steps as the dawn menu, with no edge check.
    ''' </summary>
    Private Sub btn_sun_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sun_menu.Click

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Shows a ContextMenuStrip adjacent to the clicked button.  This is done
        ' as documented here:
        ' http://msdn2.microsoft.com/en-us/library/3xc1zysh.aspx
        Dim x, y As Integer
        x = btn_sun_menu.Location.X - 40
        y = btn_sun_menu.Location.Y + 30

        mMenuCategory = "Sun"
        mMenu.Items.Clear()
        For i = 0 To sunCount - 1
            mMenu.Items.Add(sunDirs(i))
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
    ''' Moon menu: same steps as the dawn menu, with no edge check.
    ''' </summary>
    Private Sub btn_moon_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_moon_menu.Click

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Shows a ContextMenuStrip adjacent to the clicked button.  This is done
        ' as documented here:
        ' http://msdn2.microsoft.com/en-us/library/3xc1zysh.aspx
        Dim x, y As Integer
        x = btn_moon_menu.Location.X - 40
        y = btn_moon_menu.Location.Y + 30

        mMenuCategory = "Moon"
        mMenu.Items.Clear()
        For i = 0 To moonCount - 1
            mMenu.Items.Add(moonDirs(i))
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
    ''' Lightning menu: same steps as the dawn menu, with no edge check.
    ''' </summary>
    Private Sub btn_lightning_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_lightning_menu.Click

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Shows a ContextMenuStrip adjacent to the clicked button.  This is done
        ' as documented here:
        ' http://msdn2.microsoft.com/en-us/library/3xc1zysh.aspx
        Dim x, y As Integer
        x = btn_lightning_menu.Location.X - 40
        y = btn_lightning_menu.Location.Y + 30

        mMenuCategory = "Lightning"
        mMenu.Items.Clear()
        For i = 0 To lightningCount - 1
            mMenu.Items.Add(lightningDirs(i))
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
    ''' Flare menu: same steps as the other menus, with the right-edge check made against
    ''' pnl_sunmoon instead of pnl_sky.
    ''' </summary>
    Private Sub btn_flare_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_flare_menu.Click

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Shows a ContextMenuStrip adjacent to the clicked button.  This is done
        ' as documented here:
        ' http://msdn2.microsoft.com/en-us/library/3xc1zysh.aspx
        Dim x, y As Integer
        x = btn_flare_menu.Location.X - 40
        y = btn_flare_menu.Location.Y + 30

        mMenuCategory = "Flare"
        mMenu.Items.Clear()
        For i = 0 To flareCount - 1
            mMenu.Items.Add(flareDirs(i))
        Next
        mMenu.Width = 250

        If mMenu.PreferredSize.Height > 200 Then
            mMenu.Height = 200
        Else
            mMenu.Height = mMenu.PreferredSize.Height
        End If

        ' With pnl_sunmoon.Right at 520 and the button at X 420, x starts at 380; 380 + 250 = 630
        ' is past 520, so x becomes 270.
        If (x + 250 > pnl_sunmoon.Right) Then
            x = pnl_sunmoon.Right - 250
        End If

        mMenu.Show(Me, x, y)

    End Sub

    ''' <summary>
    ''' Applies a pick from the shared menu to the category recorded by the last menu button. It has
    ''' no Handles clause, so it runs only when subscribed with AddHandler.
    ''' </summary>
    Private Sub menu_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

        ' Does nothing while bLoading is set, so item clicks during loading change no selection.
        If Not bLoading Then

            Dim ind As Integer

            ' The category comes from mMenuCategory, not from the clicked item. If that field
            ' changed between opening the menu and clicking, the pick would go to the wrong
            ' category.
            Select Case mMenuCategory

                Case "SkyDawn"
                    ' The trimmed name is stored first because getIndexFromText reads this field,
                    ' not the clicked text. Reversing the two steps would look up the previous
                    ' selection.
                    FSXE_Texture_Set_Props.mSkyDawn = e.ClickedItem.Text.Trim()
                    ' If the menu lists "A", "B" and "C" and "B" is clicked, mSkyDawn becomes "B",
                    ' the lookup returns 1, and the dawn index becomes 1.
                    ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currSkyDawnSelectedIndex = ind
                    ' Same follow-up as the next and previous buttons: the texture controller runs
                    ' with the new index, then the picture box pointer is updated.
                    TextureController(0)
                    PictureboxMousePointer("pic_SkyDawn")
                ' The remaining cases repeat the dawn steps for their own property field, index,
                ' category number and picture box name.
                Case "SkyDay"
                    FSXE_Texture_Set_Props.mSkyDay = e.ClickedItem.Text.Trim()
                    ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currSkyDaySelectedIndex = ind
                    TextureController(1)
                    PictureboxMousePointer("pic_SkyDay")
                Case "SkyDusk"
                    FSXE_Texture_Set_Props.mSkyDusk = e.ClickedItem.Text.Trim()
                    ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currSkyDuskSelectedIndex = ind
                    TextureController(2)
                    PictureboxMousePointer("pic_SkyDusk")
                Case "SkyNight"
                    FSXE_Texture_Set_Props.mSkyNight = e.ClickedItem.Text.Trim()
                    ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currSkyNightSelectedIndex = ind
                    TextureController(3)
                    PictureboxMousePointer("pic_SkyNight")
                Case "Sun"
                    FSXE_Texture_Set_Props.mSun = e.ClickedItem.Text.Trim()
                    ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currSunSelectedIndex = ind
                    TextureController(4)
                    PictureboxMousePointer("pic_sun")
                Case "Moon"
                    FSXE_Texture_Set_Props.mMoon = e.ClickedItem.Text.Trim()
                    ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currMoonSelectedIndex = ind
                    TextureController(5)
                    PictureboxMousePointer("pic_moon")
                Case "Lightning"
                    FSXE_Texture_Set_Props.mLightning = e.ClickedItem.Text.Trim()
                    ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currLightningSelectedIndex = ind
                    TextureController(6)
                    PictureboxMousePointer("pic_lightning")
                ' A flare name not found in flareDirs gives index 0, so the index points at the
                ' first flare entry while mFlare keeps the clicked text.
                Case "Flare"
                    FSXE_Texture_Set_Props.mFlare = e.ClickedItem.Text.Trim()
                    ind = getIndexFromText(mMenuCategory, e.ClickedItem.Text)
                    currFlareSelectedIndex = ind
                    TextureController(7)
                    PictureboxMousePointer("pic_flare")

            End Select

        End If

    End Sub

End Class
