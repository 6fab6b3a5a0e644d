' Drives the texture pickers of this user control across twelve slots numbered 0 to 11: runway
' asphalt and concrete with their hw variants, runway markings and bumps, taxiway asphalt,
' concrete and markings, ground detail, airport signs and clutter. Each slot has a name array, a
' current value string, a selected index and a count field, plus a picture box, next/previous
' buttons and a menu button. A picture box click passes the slot number and box name to
' PicBoxController. Next and previous move the slot's index by one, then pass the slot number to
' TextureController and the box name to PictureboxMousePointer. Menu buttons fill the shared mMenu
' and store a category label in mMenuCategory, the same labels getIndexFromText switches on.
Partial Class airports_control
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Finds the position of a slot's stored value in that slot's name array, picked by the
    ''' category label. It scans the whole array (Length, not the mod count field) and returns the
    ''' first exact match. If nothing matches, or the label is not one of the twelve cases, no
    ''' assignment happens and the function returns Integer's default of 0. That result cannot be
    ''' told apart from a real match at index 0. The itemValue argument is not read; the value
    ''' compared always comes from the slot's own field.
    ''' </summary>
    Private Function getIndexFromText(ByVal category As String, ByVal itemValue As String) As Integer
        Dim i As Integer
        ' Labels are compared as exact strings, so a label spelled differently from the one a menu
        ' handler writes to mMenuCategory falls through to the 0 result.
        Select Case category
            ' Asphalt categories use the "12" arrays and concrete categories the "11" arrays, the
            ' same pairing the menu handlers use.
            Case "RwyAsphalt"
                For i = 0 To mRwy12Dirs.Length - 1
                    ' Only the stored value is trimmed; array entries are compared as they are.
                    ' For example, with mRwy12Dirs = {"a", "b", "c"} and mRwyAsphalt = "b ", the
                    ' trimmed "b" matches at i = 1 and 1 is returned.
                    If mRwy12Dirs(i) = mRwyAsphalt.Trim Then
                        getIndexFromText = i
                        ' Exit For stops at the first hit, so when names are duplicated the lower
                        ' index wins.
                        Exit For
                    End If
                Next
            Case "RwyAsphaltHw"
                For i = 0 To mRwy12hwDirs.Length - 1
                    If mRwy12hwDirs(i) = mRwyAsphaltHw.Trim Then
                        getIndexFromText = i
                        Exit For
                    End If
                Next
            ' Concrete runways read the "11" arrays and compare against mRwyConcrete.
            Case "RwyConcrete"
                For i = 0 To mRwy11Dirs.Length - 1
                    If mRwy11Dirs(i) = mRwyConcrete.Trim Then
                        getIndexFromText = i
                        Exit For
                    End If
                Next
            Case "RwyConcreteHw"
                For i = 0 To mRwy11hwDirs.Length - 1
                    If mRwy11hwDirs(i) = mRwyConcreteHw.Trim Then
                        getIndexFromText = i
                        Exit For
                    End If
                Next
            ' The markings array is paired with mRwyMarks, a field named differently from the
            ' array.
            Case "RwyMarkings"
                For i = 0 To mRwyMarkingsDirs.Length - 1
                    If mRwyMarkingsDirs(i) = mRwyMarks.Trim Then
                        getIndexFromText = i
                        Exit For
                    End If
                Next
            Case "RwyBump"
                For i = 0 To mRwyBumpDirs.Length - 1
                    If mRwyBumpDirs(i) = mRwyBump.Trim Then
                        getIndexFromText = i
                        Exit For
                    End If
                Next
            Case "TwyAsphalt"
                For i = 0 To mTwyAsphaltDirs.Length - 1
                    If mTwyAsphaltDirs(i) = mTwyAsphalt.Trim Then
                        getIndexFromText = i
                        Exit For
                    End If
                Next
            Case "TwyConcrete"
                For i = 0 To mTwyConcreteDirs.Length - 1
                    If mTwyConcreteDirs(i) = mTwyConcrete.Trim Then
                        getIndexFromText = i
                        Exit For
                    End If
                Next
            Case "TwyMarkings"
                For i = 0 To mTwyMarkingsDirs.Length - 1
                    If mTwyMarkingsDirs(i) = mTwyMarks.Trim Then
                        getIndexFromText = i
                        Exit For
                    End If
                Next
            ' The GroundBump label is served by the Detail1 array and field.
            Case "GroundBump"
                For i = 0 To mDetail1Dirs.Length - 1
                    If mDetail1Dirs(i) = mDetail1.Trim Then
                        getIndexFromText = i
                        Exit For
                    End If
                Next
            Case "AptSigns"
                For i = 0 To mAptsignDirs.Length - 1
                    If mAptsignDirs(i) = mAptsign.Trim Then
                        getIndexFromText = i
                        Exit For
                    End If
                Next
            ' The clutter case follows the same scan; any other label leaves the result at 0.
            Case "AptClutter"
                For i = 0 To mAirportClutterDirs.Length - 1
                    If mAirportClutterDirs(i) = mAirportClutter.Trim Then
                        getIndexFromText = i
                        Exit For
                    End If
                Next
        End Select
    End Function

    ''' <summary>
    ''' Sets the concrete runway slot's arrows from its selected index and modRwy11. Next is allowed
    ''' only while a later entry exists, and previous only while an earlier one does.
    ''' </summary>
    Private Sub EnableRwy11Buttons()

        ' index + 1 < modRwy11 means index < modRwy11 - 1. With 4 entries, index 2 gives 3 < 4, so
        ' next is on; index 3 gives 4 < 4, so next is off.
        If mRwy11DirSelectedIndex + 1 < modRwy11 Then
            btn_rwy11_next.Enabled = True
        Else
            btn_rwy11_next.Enabled = False
        End If
        ' index + 1 > 1 is the same as index > 0, so previous is off only at the first entry.
        If mRwy11DirSelectedIndex + 1 > 1 Then
            btn_rwy11_previous.Enabled = True
        Else
            btn_rwy11_previous.Enabled = False
        End If

        ' The menu button is turned on whatever the index. With a count of 1, both arrows are off
        ' but the list can still be opened.
        btn_rwy11_menu.Enabled = True
    End Sub


    ''' <summary>
    ''' Same bounds rule for slot 3, using mRwy11hwDirSelectedIndex against modRwy11hw.
    ''' </summary>
    Private Sub EnableRwy11hwButtons()


        ' With modRwy11hw = 0 or 1, index 0 gives 1 < 0 or 1 < 1, so next stays off.
        If mRwy11hwDirSelectedIndex + 1 < modRwy11hw Then
            btn_rwy11hw_next.Enabled = True
        Else
            btn_rwy11hw_next.Enabled = False
        End If
        If mRwy11hwDirSelectedIndex + 1 > 1 Then
            btn_rwy11hw_Previous.Enabled = True
        Else
            btn_rwy11hw_Previous.Enabled = False
        End If

        btn_rwy11hw_menu.Enabled = True
    End Sub

    ''' <summary>
    ''' Same bounds rule for the slot 1 asphalt hw runway pair of index and count.
    ''' </summary>
    Private Sub EnableRwy12hwButtons()

        If mRwy12hwDirSelectedIndex + 1 < modRwy12hw Then
            btn_rwy12hw_next.Enabled = True
        Else
            btn_rwy12hw_next.Enabled = False
        End If
        If mRwy12hwDirSelectedIndex + 1 > 1 Then
            btn_rwy12hw_Previous.Enabled = True
        Else
            btn_rwy12hw_Previous.Enabled = False
        End If

        btn_rwy12hw_menu.Enabled = True
    End Sub

    ''' <summary>
    ''' Same bounds rule for slot 0, the asphalt runway list behind the "RwyAsphalt" category.
    ''' </summary>
    Private Sub EnableRwy12Buttons()

        If mRwy12DirSelectedIndex + 1 < modRwy12 Then
            btn_rwy12_next.Enabled = True
        Else
            btn_rwy12_next.Enabled = False
        End If
        If mRwy12DirSelectedIndex + 1 > 1 Then
            btn_rwy12_Previous.Enabled = True
        Else
            btn_rwy12_Previous.Enabled = False
        End If

        btn_rwy12_menu.Enabled = True
    End Sub

    ''' <summary>
    ''' Taxiway asphalt arrows, slot 6; picture box pic_twy11 belongs to this slot.
    ''' </summary>
    Private Sub EnableTwyAsphaltButtons()

        If mTwyAsphaltDirSelectedIndex + 1 < modTwyAsphalt Then
            btn_twyasphalt_next.Enabled = True
        Else
            btn_twyasphalt_next.Enabled = False
        End If
        If mTwyAsphaltDirSelectedIndex + 1 > 1 Then
            btn_twyasphalt_Previous.Enabled = True
        Else
            btn_twyasphalt_Previous.Enabled = False
        End If

        btn_twyasphalt_menu.Enabled = True
    End Sub

    ''' <summary>
    ''' Taxiway concrete arrows, slot 7; picture box pic_twy12 belongs to this slot.
    ''' </summary>
    Private Sub EnableTwyConcreteButtons()

        If mTwyConcreteDirSelectedIndex + 1 < modTwyConcrete Then
            btn_twyconcrete_next.Enabled = True
        Else
            btn_twyconcrete_next.Enabled = False
        End If
        If mTwyConcreteDirSelectedIndex + 1 > 1 Then
            btn_twyconcrete_Previous.Enabled = True
        Else
            btn_twyconcrete_Previous.Enabled = False
        End If

        btn_twyconcrete_menu.Enabled = True
    End Sub

    ''' <summary>
    ''' Taxiway markings arrows for slot 8, bounded by modTwyMarkings.
    ''' </summary>
    Private Sub EnableTwyMarkingsButtons()

        If mTwyMarkingsDirSelectedIndex + 1 < modTwyMarkings Then
            btn_twymarkings_next.Enabled = True
        Else
            btn_twymarkings_next.Enabled = False
        End If
        If mTwyMarkingsDirSelectedIndex + 1 > 1 Then
            btn_twymarkings_Previous.Enabled = True
        Else
            btn_twymarkings_Previous.Enabled = False
        End If

        btn_twymarkings_menu.Enabled = True
    End Sub

    ''' <summary>
    ''' Runway markings arrows for slot 4, bounded by modRwyMarkings.
    ''' </summary>
    Private Sub EnableRwyMarkingsButtons()

        If mRwyMarkingsDirSelectedIndex + 1 < modRwyMarkings Then
            btn_rwymarkings_next.Enabled = True
        Else
            btn_rwymarkings_next.Enabled = False
        End If
        If mRwyMarkingsDirSelectedIndex + 1 > 1 Then
            btn_rwymarkings_Previous.Enabled = True
        Else
            btn_rwymarkings_Previous.Enabled = False
        End If

        btn_rwymarkings_menu.Enabled = True
    End Sub

    ''' <summary>
    ''' Airport clutter arrows for slot 10; its menu button is enabled here too.
    ''' </summary>
    Private Sub EnableAirportClutterButtons()

        If mAirportClutterDirSelectedIndex + 1 < modAirportClutter Then
            btn_airport_clutter_next.Enabled = True
        Else
            btn_airport_clutter_next.Enabled = False
        End If
        If mAirportClutterDirSelectedIndex + 1 > 1 Then
            btn_airport_clutter_Previous.Enabled = True
        Else
            btn_airport_clutter_Previous.Enabled = False
        End If

        btn_airport_clutter_menu.Enabled = True
    End Sub

    ''' <summary>
    ''' Ground detail arrows for slot 9, the slot getIndexFromText calls "GroundBump".
    ''' </summary>
    Private Sub EnableDetail1Buttons()

        If mDetail1DirSelectedIndex + 1 < modDetail1 Then
            btn_detail1_next.Enabled = True
        Else
            btn_detail1_next.Enabled = False
        End If
        If mDetail1DirSelectedIndex + 1 > 1 Then
            btn_detail1_Previous.Enabled = True
        Else
            btn_detail1_Previous.Enabled = False
        End If

        btn_detail1_menu.Enabled = True
    End Sub

    ''' <summary>
    ''' Runway bump arrows for slot 5, bounded by modRwyBump.
    ''' </summary>
    Private Sub EnableRwyBumpButtons()

        If mRwyBumpDirSelectedIndex + 1 < modRwyBump Then
            btn_rwybump_next.Enabled = True
        Else
            btn_rwybump_next.Enabled = False
        End If
        If mRwyBumpDirSelectedIndex + 1 > 1 Then
            btn_rwybump_Previous.Enabled = True
        Else
            btn_rwybump_Previous.Enabled = False
        End If
        btn_rwybump_menu.Enabled = True
    End Sub

    ''' <summary>
    ''' Airport sign arrows for slot 11, bounded by modAptsign.
    ''' </summary>
    Private Sub EnableAptsignsButtons()

        If mAptsignDirSelectedIndex + 1 < modAptsign Then
            btn_aptsigns_next.Enabled = True
        Else
            btn_aptsigns_next.Enabled = False
        End If
        If mAptsignDirSelectedIndex + 1 > 1 Then
            btn_aptsigns_Previous.Enabled = True
        Else
            btn_aptsigns_Previous.Enabled = False
        End If
        btn_aptsigns_menu.Enabled = True


    End Sub

    ''' <summary>
    ''' Each picture box passes its fixed slot number and its own control name. A new picture box
    ''' needs a number that matches the one its next and previous handlers give TextureController.
    ''' </summary>
    Private Sub pic_rwy11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_rwy11.Click
        PicBoxController(2, "pic_rwy11")
    End Sub


    ''' <summary>
    ''' Slot 3 belongs to the hw concrete runway.
    ''' </summary>
    Private Sub pic_rwy11_hw_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_rwy11_hw.Click
        PicBoxController(3, "pic_rwy11_hw")
    End Sub

    ''' <summary>
    ''' Slot 0 is the asphalt runway, the first in the numbering.
    ''' </summary>
    Private Sub pic_rwy12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_rwy12.Click
        PicBoxController(0, "pic_rwy12")
    End Sub


    Private Sub pic_rwy12_hw_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_rwy12_hw.Click
        PicBoxController(1, "pic_rwy12_hw")
    End Sub


    ''' <summary>
    ''' Slot 10 is airport clutter.
    ''' </summary>
    Private Sub pic_airport_clutter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_airport_clutter.Click
        PicBoxController(10, "pic_airport_clutter")
    End Sub


    Private Sub pic_aptsign_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_aptsign.Click
        PicBoxController(11, "pic_aptsign")
    End Sub


    ''' <summary>
    ''' Slot 9 is the detail picture, paired with the Detail1 fields.
    ''' </summary>
    Private Sub pic_detail1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_detail1.Click
        PicBoxController(9, "pic_detail1")
    End Sub


    ''' <summary>
    ''' Slot 6, the taxiway asphalt picture.
    ''' </summary>
    Private Sub pic_twy11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_twy11.Click
        PicBoxController(6, "pic_twy11")
    End Sub


    ''' <summary>
    ''' Slot 7, the taxiway concrete picture.
    ''' </summary>
    Private Sub pic_twy12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_twy12.Click
        PicBoxController(7, "pic_twy12")
    End Sub


    Private Sub pic_twymarks_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_twymarks.Click
        PicBoxController(8, "pic_twymarks")
    End Sub


    ''' <summary>
    ''' Slot 4 is runway markings, and slot 5 below is runway bumps.
    ''' </summary>
    Private Sub pic_rwymarks_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_rwymarks.Click
        PicBoxController(4, "pic_rwymarks")
    End Sub


    Private Sub pic_rwybump_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_rwybump.Click
        PicBoxController(5, "pic_rwybump")
    End Sub


    ''' <summary>
    ''' The index moves before TextureController(2) runs. That call gets only the slot number, not
    ''' the index. This handler does no bounds check, so the index stays within 0 to modRwy11 - 1
    ''' only while the button is disabled at the ends, as EnableRwy11Buttons does.
    ''' </summary>
    Private Sub btn_rwy11_next_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_rwy11_next.Click
        mRwy11DirSelectedIndex += 1
        TextureController(2)
        PictureboxMousePointer("pic_rwy11")
    End Sub

    ''' <summary>
    ''' Mirror of next: one step back, then the same slot number and picture box name. Going below 0
    ''' is prevented only by the previous button being disabled at index 0.
    ''' </summary>
    Private Sub btn_rwy11_previous_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_rwy11_previous.Click
        mRwy11DirSelectedIndex -= 1
        TextureController(2)
        PictureboxMousePointer("pic_rwy11")
    End Sub

    ''' <summary>
    ''' Slot 0 next; the slot number and box name must match pic_rwy12_Click.
    ''' </summary>
    Private Sub btn_rwy12_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rwy12_next.Click
        mRwy12DirSelectedIndex += 1
        TextureController(0)
        PictureboxMousePointer("pic_rwy12")
    End Sub

    Private Sub btn_rwy12_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rwy12_Previous.Click
        mRwy12DirSelectedIndex -= 1
        TextureController(0)
        PictureboxMousePointer("pic_rwy12")
    End Sub

    ''' <summary>
    ''' Slot 10 next; the box name passed must be the one pic_airport_clutter_Click uses.
    ''' </summary>
    Private Sub btn_airport_clutter_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_airport_clutter_next.Click
        mAirportClutterDirSelectedIndex += 1
        TextureController(10)
        PictureboxMousePointer("pic_airport_clutter")
    End Sub

    Private Sub btn_airport_clutter_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_airport_clutter_Previous.Click
        mAirportClutterDirSelectedIndex -= 1
        TextureController(10)
        PictureboxMousePointer("pic_airport_clutter")
    End Sub

    ''' <summary>
    ''' Slot 9 next, paired with pic_detail1.
    ''' </summary>
    Private Sub btn_detail1_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_detail1_next.Click
        mDetail1DirSelectedIndex += 1
        TextureController(9)
        PictureboxMousePointer("pic_detail1")
    End Sub

    Private Sub btn_detail1_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_detail1_Previous.Click
        mDetail1DirSelectedIndex -= 1
        TextureController(9)
        PictureboxMousePointer("pic_detail1")
    End Sub

    ''' <summary>
    ''' Slot 11 next; the button is named aptsigns but the picture box is pic_aptsign.
    ''' </summary>
    Private Sub btn_aptsigns_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_aptsigns_next.Click
        mAptsignDirSelectedIndex += 1
        TextureController(11)
        PictureboxMousePointer("pic_aptsign")
    End Sub

    Private Sub btn_aptsigns_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_aptsigns_Previous.Click
        mAptsignDirSelectedIndex -= 1
        TextureController(11)
        PictureboxMousePointer("pic_aptsign")
    End Sub

    ''' <summary>
    ''' Slot 6 next; taxiway asphalt draws in pic_twy11.
    ''' </summary>
    Private Sub btn_twyasphalt_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_twyasphalt_next.Click
        mTwyAsphaltDirSelectedIndex += 1
        TextureController(6)
        PictureboxMousePointer("pic_twy11")
    End Sub

    Private Sub btn_twyasphalt_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_twyasphalt_Previous.Click
        mTwyAsphaltDirSelectedIndex -= 1
        TextureController(6)
        PictureboxMousePointer("pic_twy11")
    End Sub

    ''' <summary>
    ''' Slot 7 next; taxiway concrete draws in pic_twy12.
    ''' </summary>
    Private Sub btn_twyconcrete_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_twyconcrete_next.Click
        mTwyConcreteDirSelectedIndex += 1
        TextureController(7)
        PictureboxMousePointer("pic_twy12")
    End Sub

    Private Sub btn_twyconcrete_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_twyconcrete_Previous.Click
        mTwyConcreteDirSelectedIndex -= 1
        TextureController(7)
        PictureboxMousePointer("pic_twy12")
    End Sub


    ''' <summary>
    ''' Slot 8 next, paired with pic_twymarks.
    ''' </summary>
    Private Sub btn_twymarkings_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_twymarkings_next.Click
        mTwyMarkingsDirSelectedIndex += 1
        TextureController(8)
        PictureboxMousePointer("pic_twymarks")
    End Sub

    Private Sub btn_twymarkings_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_twymarkings_Previous.Click
        mTwyMarkingsDirSelectedIndex -= 1
        TextureController(8)
        PictureboxMousePointer("pic_twymarks")
    End Sub

    ''' <summary>
    ''' Slot 4 next, paired with pic_rwymarks.
    ''' </summary>
    Private Sub btn_rwymarkings_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rwymarkings_next.Click
        mRwyMarkingsDirSelectedIndex += 1
        TextureController(4)
        PictureboxMousePointer("pic_rwymarks")
    End Sub

    Private Sub btn_rwymarkings_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rwymarkings_Previous.Click
        mRwyMarkingsDirSelectedIndex -= 1
        TextureController(4)
        PictureboxMousePointer("pic_rwymarks")
    End Sub

    ''' <summary>
    ''' Slot 5 next, paired with pic_rwybump.
    ''' </summary>
    Private Sub btn_rwybump_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rwybump_next.Click
        mRwyBumpDirSelectedIndex += 1
        TextureController(5)
        PictureboxMousePointer("pic_rwybump")
    End Sub

    Private Sub btn_rwybump_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rwybump_Previous.Click
        mRwyBumpDirSelectedIndex -= 1
        TextureController(5)
        PictureboxMousePointer("pic_rwybump")
    End Sub

    ''' <summary>
    ''' Slot 1 next, paired with pic_rwy12_hw.
    ''' </summary>
    Private Sub btn_rwy12hw_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rwy12hw_next.Click
        mRwy12hwDirSelectedIndex += 1
        TextureController(1)
        PictureboxMousePointer("pic_rwy12_hw")
    End Sub

    Private Sub btn_rwy12hw_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rwy12hw_Previous.Click
        mRwy12hwDirSelectedIndex -= 1
        TextureController(1)
        PictureboxMousePointer("pic_rwy12_hw")
    End Sub

    ''' <summary>
    ''' Slot 3 next, paired with pic_rwy11_hw.
    ''' </summary>
    Private Sub btn_rwy11hw_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rwy11hw_next.Click
        mRwy11hwDirSelectedIndex += 1
        TextureController(3)
        PictureboxMousePointer("pic_rwy11_hw")
    End Sub

    Private Sub btn_rwy11hw_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rwy11hw_Previous.Click
        mRwy11hwDirSelectedIndex -= 1
        TextureController(3)
        PictureboxMousePointer("pic_rwy11_hw")
    End Sub

    ''' <summary>
    ''' Tab 0 is the runway page. The same number goes to both the tab button and panel helpers, so
    ''' they must agree on the numbering.
    ''' </summary>
    Private Sub btn_RunwayTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_RunwayTab.Click
        EnableTabButtons(0)
        EnablePanels(0)
    End Sub

    ''' <summary>
    ''' Tab 1 is the taxiway page.
    ''' </summary>
    Private Sub btn_taxiwayTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_taxiwayTab.Click
        EnableTabButtons(1)
        EnablePanels(1)
    End Sub

    ''' <summary>
    ''' Fills the shared mMenu with the asphalt runway names and opens it near the button. The wait
    ''' cursor is set before the list is rebuilt.
    ''' </summary>
    Private Sub btn_rwy12_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rwy12_menu.Click
        Cursor.Current = Cursors.WaitCursor

        Dim i As Integer
        ' The menu opens 40 px left of the button and 30 px below its top. A button at (300, 100)
        ' gives (260, 130).
        Dim x_point As Integer = btn_rwy12_menu.Location.X - 40
        Dim y_point As Integer = btn_rwy12_menu.Location.Y + 30

        ' The category is stored before the menu opens, so it names the list on show. A later menu
        ' button overwrites it, because one menu and one category field serve every slot.
        mMenuCategory = "RwyAsphalt"

        ' Clearing first stops items from the previously opened slot staying in the shared menu.
        mMenu.Items.Clear()
        ' The list length comes from modRwy12, not mRwy12Dirs.Length. This is the same count
        ' EnableRwy12Buttons uses, and the array must hold at least that many entries.
        For i = 0 To modRwy12 - 1
            mMenu.Items.Add(mRwy12Dirs(i))
        Next
        mMenu.Width = 250
        ' The height is capped at 200 px. A preferred height of 320 gives 200, while 150 stays
        ' 150.
        If mMenu.PreferredSize.Height > 200 Then mMenu.Height = 200 Else mMenu.Height = mMenu.PreferredSize.Height
        mMenu.Show(Me, x_point, y_point)

    End Sub

    ''' <summary>
    ''' Same menu build for slot 1, with the "RwyAsphaltHw" category and modRwy12hw entries.
    ''' </summary>
    Private Sub btn_rwy12hw_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rwy12hw_menu.Click
        Cursor.Current = Cursors.WaitCursor

        Dim i As Integer
        Dim x_point As Integer = btn_rwy12hw_menu.Location.X - 40
        Dim y_point As Integer = btn_rwy12hw_menu.Location.Y + 30

        mMenuCategory = "RwyAsphaltHw"

        mMenu.Items.Clear()
        For i = 0 To modRwy12hw - 1
            mMenu.Items.Add(mRwy12hwDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then mMenu.Height = 200 Else mMenu.Height = mMenu.PreferredSize.Height
        mMenu.Show(Me, x_point, y_point)
    End Sub

    ''' <summary>
    ''' Concrete runway menu, labelled "RwyConcrete" and filled from mRwy11Dirs.
    ''' </summary>
    Private Sub btn_rwy11_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rwy11_menu.Click
        Cursor.Current = Cursors.WaitCursor

        Dim i As Integer
        Dim x_point As Integer = btn_rwy11_menu.Location.X - 40
        Dim y_point As Integer = btn_rwy11_menu.Location.Y + 30

        mMenuCategory = "RwyConcrete"

        mMenu.Items.Clear()
        For i = 0 To modRwy11 - 1
            mMenu.Items.Add(mRwy11Dirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then mMenu.Height = 200 Else mMenu.Height = mMenu.PreferredSize.Height
        mMenu.Show(Me, x_point, y_point)

    End Sub

    ''' <summary>
    ''' Hw concrete runway menu, labelled "RwyConcreteHw".
    ''' </summary>
    Private Sub btn_rwy11hw_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rwy11hw_menu.Click
        Cursor.Current = Cursors.WaitCursor

        Dim i As Integer
        Dim x_point As Integer = btn_rwy11hw_menu.Location.X - 40
        Dim y_point As Integer = btn_rwy11hw_menu.Location.Y + 30

        mMenuCategory = "RwyConcreteHw"

        mMenu.Items.Clear()
        For i = 0 To modRwy11hw - 1
            mMenu.Items.Add(mRwy11hwDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then mMenu.Height = 200 Else mMenu.Height = mMenu.PreferredSize.Height
        mMenu.Show(Me, x_point, y_point)
    End Sub

    ''' <summary>
    ''' Runway markings menu. The label "RwyMarkings" is the one getIndexFromText maps to mRwyMarks.
    ''' </summary>
    Private Sub btn_rwymarkings_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rwymarkings_menu.Click
        Cursor.Current = Cursors.WaitCursor

        Dim i As Integer
        Dim x_point As Integer = btn_rwymarkings_menu.Location.X - 40
        Dim y_point As Integer = btn_rwymarkings_menu.Location.Y + 30

        mMenuCategory = "RwyMarkings"

        mMenu.Items.Clear()
        For i = 0 To modRwyMarkings - 1
            mMenu.Items.Add(mRwyMarkingsDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then mMenu.Height = 200 Else mMenu.Height = mMenu.PreferredSize.Height
        mMenu.Show(Me, x_point, y_point)

    End Sub

    ''' <summary>
    ''' Runway bump menu. Unlike the other menus here, it is shifted left so it ends at the runway
    ''' panel's right edge.
    ''' </summary>
    Private Sub btn_rwybump_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_rwybump_menu.Click
        Cursor.Current = Cursors.WaitCursor

        Dim i As Integer
        Dim x_point As Integer = btn_rwybump_menu.Location.X - 40
        Dim y_point As Integer = btn_rwybump_menu.Location.Y + 30

        mMenuCategory = "RwyBump"

        mMenu.Items.Clear()
        For i = 0 To modRwyBump - 1
            mMenu.Items.Add(mRwyBumpDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then mMenu.Height = 200 Else mMenu.Height = mMenu.PreferredSize.Height
        ' If a 250 px menu would pass the panel's right edge, it starts 250 px left of that edge.
        ' With Right = 800 and x_point = 600, 850 > 800, so x_point becomes 550.
        If x_point + 250 > pnl_runways.Right Then x_point = pnl_runways.Right - 250
        mMenu.Show(Me, x_point, y_point)

    End Sub

    ''' <summary>
    ''' Taxiway asphalt menu, labelled "TwyAsphalt", with modTwyAsphalt entries.
    ''' </summary>
    Private Sub btn_twyasphalt_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_twyasphalt_menu.Click
        Cursor.Current = Cursors.WaitCursor

        Dim i As Integer
        Dim x_point As Integer = btn_twyasphalt_menu.Location.X - 40
        Dim y_point As Integer = btn_twyasphalt_menu.Location.Y + 30

        mMenuCategory = "TwyAsphalt"

        mMenu.Items.Clear()
        For i = 0 To modTwyAsphalt - 1
            mMenu.Items.Add(mTwyAsphaltDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then mMenu.Height = 200 Else mMenu.Height = mMenu.PreferredSize.Height
        mMenu.Show(Me, x_point, y_point)
    End Sub

    ''' <summary>
    ''' Taxiway concrete menu, labelled "TwyConcrete", with modTwyConcrete entries.
    ''' </summary>
    Private Sub btn_twyconcrete_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_twyconcrete_menu.Click
        Cursor.Current = Cursors.WaitCursor

        Dim i As Integer
        Dim x_point As Integer = btn_twyconcrete_menu.Location.X - 40
        Dim y_point As Integer = btn_twyconcrete_menu.Location.Y + 30

        mMenuCategory = "TwyConcrete"

        mMenu.Items.Clear()
        For i = 0 To modTwyConcrete - 1
            mMenu.Items.Add(mTwyConcreteDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then mMenu.Height = 200 Else mMenu.Height = mMenu.PreferredSize.Height
        mMenu.Show(Me, x_point, y_point)

    End Sub


    ''' <summary>
    ''' Taxiway markings menu. It uses the same 250 px width and 200 px height cap as the rest.
    ''' </summary>
    Private Sub btn_twymarkings_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_twymarkings_menu.Click
        Cursor.Current = Cursors.WaitCursor

        Dim i As Integer
        Dim x_point As Integer = btn_twymarkings_menu.Location.X - 40
        Dim y_point As Integer = btn_twymarkings_menu.Location.Y + 30

        mMenuCategory = "TwyMarkings"

        mMenu.Items.Clear()
        For i = 0 To modTwyMarkings - 1
            mMenu.Items.Add(mTwyMarkingsDirs(i))
        Next
        mMenu.Width = 250
        If mMenu.PreferredSize.Height > 200 Then mMenu.Height = 200 Else mMenu.Height = mMenu.PreferredSize.Height
        mMenu.Show(Me, x_point, y_point)
    End Sub

End Class
