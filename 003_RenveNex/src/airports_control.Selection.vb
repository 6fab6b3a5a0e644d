' Keeps, for each of twelve airport texture categories, the chosen folder name, that folder's
' position in the list of available folders, a thumbnail, and the screenshots shown in the main
' form's large viewer. PopSelectedAirport does the first fill: it copies the m* selections into
' the curr* fields, finds their indices, sets up menus, thumbnails, screenshots, labels and button
' states. TextureController applies a new choice once a category's SelectedIndex has changed,
' while PicBoxController only re-shows the current choice of a category. The category numbers 0 to
' 11 are shared by the thumbnail slots and both Select Case blocks. GetTexturesCount has to fill
' the *Dirs arrays before GetSelectedIndices or TextureController read them.
Imports RenveNex.Hifisim

Partial Public Class airports_control
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Builds the whole selection view from the m* fields. Category 0 (asphalt runway) is shown
    ''' first in the large viewer and its picture box is the highlighted one. It expects the *Dirs
    ''' arrays, mThumbsArray's owner controls and mainForm to be ready, and it ends by refreshing
    ''' every category's button state.
    ''' </summary>
    Public Sub PopSelectedAirport()
        'set currently selected
        currAirportClutter = mAirportClutter
        currRwy12 = mRwyAsphalt
        currAptsign = mAptsign
        currDetail1 = mDetail1
        currRwy12hw = mRwyAsphaltHw
        currRwy11 = mRwyConcrete
        currRwy11hw = mRwyConcreteHw
        currRwyMarkings = mRwyMarks
        currRwyBump = mRwyBump
        currTwyAsphalt = mTwyAsphalt
        currTwyConcrete = mTwyConcrete
        currTwyMarkings = mTwyMarks

        'search for mod version and reset indexes
        GetSelectedIndices()

        'set defaults - indexes need to be cleared so we dont get an extra blank at start of combo - this initialises them to the correct selection
        setupMenuDefaults()

        'setup label tooltips
        setTooltips()

        'show them
        ShowCurrTextures()

        'load Control screenshots
        GetScreenShots(currRwy12, mRwyAsphaltPath)

        ' Category 0 is written here because its screenshots were just loaded above and its
        ' picture box is highlighted just below.
        WriteCurrSelTexture("Asphalt Runway", currRwy12)
        ' write the selected labels
        WriteCurrSelectedLabels()

        'set up mouse pointers
        PictureboxMousePointer("pic_rwy12")

        'place check mark on current checked buttons (could be in line1)
        EnableRwy12Buttons()
        EnableRwy12hwButtons()
        EnableRwy11Buttons()
        EnableRwy11hwButtons()
        EnableRwyMarkingsButtons()
        EnableRwyBumpButtons()
        EnableTwyAsphaltButtons()
        EnableTwyConcreteButtons()
        EnableTwyMarkingsButtons()

        EnableDetail1Buttons()
        EnableAptsignsButtons()
        EnableAirportClutterButtons()

        ' Called last here, as it also is at the end of TextureController and PicBoxController.
        disableSSButtons()
    End Sub
    ''' <summary>
    ''' Does a linear scan of each category's folder list for the entry equal to the trimmed current
    ''' name and stores its position. Only the current name is trimmed, not the list entries. For
    ''' example, with mRwy12Dirs = {"a","b","c"} and mRwyAsphalt = " b ", mRwy12DirSelectedIndex
    ''' becomes 1. When nothing matches, the index keeps its previous value. When several entries
    ''' match, the last one wins because the loops never exit early. Every *Dirs array must be set,
    ''' since .Length is read on each one.
    ''' </summary>
    Private Sub GetSelectedIndices()
        'Secondary Objects
        For a As Integer = 0 To mAirportClutterDirs.Length - 1
            If mAirportClutterDirs(a) = mAirportClutter.Trim Then
                mAirportClutterDirSelectedIndex = a
            End If
        Next
        For i As Integer = 0 To mRwy12Dirs.Length - 1
            If mRwy12Dirs(i) = mRwyAsphalt.Trim Then
                mRwy12DirSelectedIndex = i
            End If
        Next
        For i As Integer = 0 To mRwy12hwDirs.Length - 1
            If mRwy12hwDirs(i) = mRwyAsphaltHw.Trim Then
                mRwy12hwDirSelectedIndex = i
            End If
        Next
        For i As Integer = 0 To mRwy11Dirs.Length - 1
            If mRwy11Dirs(i) = mRwyConcrete.Trim Then
                mRwy11DirSelectedIndex = i
            End If
        Next
        For i As Integer = 0 To mRwy11hwDirs.Length - 1
            If mRwy11hwDirs(i) = mRwyConcreteHw.Trim Then
                mRwy11hwDirSelectedIndex = i
            End If
        Next

        For i As Integer = 0 To mRwyMarkingsDirs.Length - 1
            If mRwyMarkingsDirs(i) = mRwyMarks.Trim Then
                mRwyMarkingsDirSelectedIndex = i

            End If
        Next
        For i As Integer = 0 To mRwyBumpDirs.Length - 1
            If mRwyBumpDirs(i) = mRwyBump.Trim Then
                mRwyBumpDirSelectedIndex = i
            End If
        Next

        For i As Integer = 0 To mTwyAsphaltDirs.Length - 1
            If mTwyAsphaltDirs(i) = mTwyAsphalt.Trim Then
                mTwyAsphaltDirSelectedIndex = i
            End If
        Next
        For i As Integer = 0 To mTwyConcreteDirs.Length - 1
            If mTwyConcreteDirs(i) = mTwyConcrete.Trim Then
                mTwyConcreteDirSelectedIndex = i
            End If
        Next
        For i As Integer = 0 To mTwyMarkingsDirs.Length - 1
            If mTwyMarkingsDirs(i) = mTwyMarks.Trim Then
                mTwyMarkingsDirSelectedIndex = i
            End If
        Next

        ' Detail1 and the airport signs are scanned the same way as the runway and taxiway
        ' categories.
        For i As Integer = 0 To mDetail1Dirs.Length - 1
            If mDetail1Dirs(i) = mDetail1.Trim Then
                mDetail1DirSelectedIndex = i
            End If
        Next

        For a As Integer = 0 To mAptsignDirs.Length - 1
            If mAptsignDirs(a) = mAptsign.Trim Then
                mAptsignDirSelectedIndex = a
            End If
        Next

    End Sub
    ''' <summary>
    ''' Asks getDirNames for the folder list of each category, always passing "Airports" as the
    ''' second argument, and keeps both the array and its length in the matching mod* field. When
    ''' getDirNames returns Nothing, the count is set to 0 but the array stays Nothing. For example,
    ''' three folders under "runway12" give modRwy12 = 3.
    ''' </summary>
    Private Sub GetTexturesCount()

        ' Every block follows the same pattern: fill the array, then derive the count from it.
        mAirportClutterDirs = getDirNames("airport_clutter", "Airports")
        If mAirportClutterDirs IsNot Nothing Then
            modAirportClutter = mAirportClutterDirs.Length
        Else
            modAirportClutter = 0
        End If

        mAptsignDirs = getDirNames("aptsign", "Airports")
        If mAptsignDirs IsNot Nothing Then
            modAptsign = mAptsignDirs.Length
        Else
            modAptsign = 0
        End If

        mDetail1Dirs = getDirNames("detail1", "Airports")
        If mDetail1Dirs IsNot Nothing Then
            modDetail1 = mDetail1Dirs.Length
        Else
            modDetail1 = 0
        End If

        mRwy11Dirs = getDirNames("runway11", "Airports")
        If mRwy11Dirs IsNot Nothing Then
            modRwy11 = mRwy11Dirs.Length
        Else
            modRwy11 = 0
        End If

        mRwy11hwDirs = getDirNames("runway11_hw", "Airports")
        If mRwy11hwDirs IsNot Nothing Then
            modRwy11hw = mRwy11hwDirs.Length
        Else
            modRwy11hw = 0
        End If

        mRwy12Dirs = getDirNames("runway12", "Airports")
        If mRwy12Dirs IsNot Nothing Then
            modRwy12 = mRwy12Dirs.Length
        Else
            modRwy12 = 0
        End If

        mRwy12hwDirs = getDirNames("runway12_hw", "Airports")
        If mRwy12hwDirs IsNot Nothing Then
            modRwy12hw = mRwy12hwDirs.Length
        Else
            modRwy12hw = 0
        End If

        mRwyBumpDirs = getDirNames("runway_bump", "Airports")
        If mRwyBumpDirs IsNot Nothing Then
            modRwyBump = mRwyBumpDirs.Length
        Else
            modRwyBump = 0
        End If

        mRwyMarkingsDirs = getDirNames("runway_marks", "Airports")
        If mRwyMarkingsDirs IsNot Nothing Then
            modRwyMarkings = mRwyMarkingsDirs.Length
        Else
            modRwyMarkings = 0
        End If

        mTwyAsphaltDirs = getDirNames("taxi_asphalt", "Airports")
        If mTwyAsphaltDirs IsNot Nothing Then
            modTwyAsphalt = mTwyAsphaltDirs.Length
        Else
            modTwyAsphalt = 0
        End If

        mTwyConcreteDirs = getDirNames("taxi_concrete", "Airports")
        If mTwyConcreteDirs IsNot Nothing Then
            modTwyConcrete = mTwyConcreteDirs.Length
        Else
            modTwyConcrete = 0
        End If

        mTwyMarkingsDirs = getDirNames("taxiway_marks", "Airports")
        If mTwyMarkingsDirs IsNot Nothing Then
            modTwyMarkings = mTwyMarkingsDirs.Length
        Else
            modTwyMarkings = 0
        End If


    End Sub

#Region "Texture ScreenShots/Thumbs get/set"
    ''' <summary>
    ''' Replaces mImageArray with the screenshot paths that GetTextureScreenShots returns for the
    ''' folder value under path. It then puts element 0 into pic_large and resets
    ''' currImageArrayPosn, so browsing starts from the first screenshot. The returned array needs
    ''' at least one element, because element 0 is read without a check.
    ''' </summary>
    Private Sub GetScreenShots(ByVal value As String, path As String)
        'set screenshot array to nothing to clear existing screenshots
        mImageArray = Nothing

        'get screenshot filepath array for the directory chosen
        mImageArray = GetTextureScreenShots(value, path)

        'set first as main pic
        mainForm.pic_large.ImageA = mImageArray(0)
        ' No transition is set before Go(), so the first screenshot of a new selection appears at
        ' once instead of animating in.
        mainForm.pic_large.TransitionType = ImageTransitionControl.TransitionTypes.None
        mainForm.pic_large.Go()

        'show all screenshots in listbox
        currImageArrayPosn = 0
    End Sub

    ''' <summary>
    ''' Rebuilds every thumbnail from the current m* name and its path field. The thumbnails are
    ''' kept in mThumbsArray so that TextureController can later replace one slot alone. New
    ''' Image(12) {} gives thirteen slots, 0 to 12, because VB sizes by upper bound; slot 12 stays
    ''' Nothing.
    ''' </summary>
    Private Sub ShowCurrTextures()

        'get 12 thumbs for selected airport and place in picturebox - must be same as number of thumb imags in getted
        mThumbsArray = New Image(12) {}
        ' The slot order here fixes the meaning of the index used in TextureController and
        ' PicBoxController, so the two must change together.
        mThumbsArray(0) = getThumbImage(mRwyAsphaltPath, mRwyAsphalt)
        mThumbsArray(1) = getThumbImage(mRwyAsphaltHwPath, mRwyAsphaltHw)
        mThumbsArray(2) = getThumbImage(mRwyConcretePath, mRwyConcrete)
        mThumbsArray(3) = getThumbImage(mRwyConcreteHwPath, mRwyConcreteHw)
        mThumbsArray(4) = getThumbImage(mRwyMarksPath, mRwyMarks)
        mThumbsArray(5) = getThumbImage(mRwyBumpPath, mRwyBump)
        mThumbsArray(6) = getThumbImage(mTwyAsphaltPath, mTwyAsphalt)
        mThumbsArray(7) = getThumbImage(mTwyConcretePath, mTwyConcrete)
        mThumbsArray(8) = getThumbImage(mTwyMarksPath, mTwyMarks)
        mThumbsArray(9) = getThumbImage(mDetail1Path, mDetail1)
        mThumbsArray(10) = getThumbImage(mAirportClutterPath, mAirportClutter)
        mThumbsArray(11) = getThumbImage(mAptsignPath, mAptsign)

        'add to pics
        pic_rwy12.Image = mThumbsArray(0)
        pic_rwy12_hw.Image = mThumbsArray(1)
        pic_rwy11.Image = mThumbsArray(2)
        pic_rwy11_hw.Image = mThumbsArray(3)
        pic_rwymarks.Image = mThumbsArray(4)
        pic_rwybump.Image = mThumbsArray(5)
        ' Slot 6 (asphalt taxiway) goes to pic_twy11 and slot 7 (concrete taxiway) goes to
        ' pic_twy12.
        pic_twy11.Image = mThumbsArray(6)
        pic_twy12.Image = mThumbsArray(7)
        pic_twymarks.Image = mThumbsArray(8)
        pic_detail1.Image = mThumbsArray(9)
        pic_airport_clutter.Image = mThumbsArray(10)
        pic_aptsign.Image = mThumbsArray(11)
    End Sub
    ''' <summary>
    ''' Applies the folder picked for one category. It reads the *Dirs entry at that category's
    ''' SelectedIndex, stores it in both the curr and m fields, then redraws that one thumbnail,
    ''' loads its screenshots, refreshes its buttons and writes its label. For example, index 2 with
    ''' mRwy11Dirs = {"x","y"} and mRwy11DirSelectedIndex = 1 makes both currRwy11 and mRwyConcrete
    ''' "y". An index outside 0 to 11 matches no case, but the dirty flag, disableSSButtons and the
    ''' labels are still processed.
    ''' </summary>
    Private Sub TextureController(ByVal index As Integer)
        Select Case index
            Case 0
                ' Writing both fields keeps them equal, so a later PopSelectedAirport copy or
                ' GetSelectedIndices scan lands on this same entry.
                currRwy12 = mRwy12Dirs(mRwy12DirSelectedIndex)
                mRwyAsphalt = currRwy12
                ' Only this slot is replaced, so mThumbsArray must already exist from
                ' ShowCurrTextures.
                mThumbsArray(0) = getThumbImage(mRwyAsphaltPath, mRwyAsphalt)
                pic_rwy12.Image = mThumbsArray(0)

                'load screenshots
                GetScreenShots(currRwy12, mRwyAsphaltPath)

                'disable combo if current selected item
                EnableRwy12Buttons()

                WriteCurrSelTexture("Asphalt Runway", currRwy12)

            ' Cases 1 to 11 repeat the same steps for their own category, fields, picture box and
            ' label text.
            Case 1
                currRwy12hw = mRwy12hwDirs(mRwy12hwDirSelectedIndex)
                mRwyAsphaltHw = currRwy12hw
                mThumbsArray(1) = getThumbImage(mRwyAsphaltHwPath, mRwyAsphaltHw)
                pic_rwy12_hw.Image = mThumbsArray(1)

                'load screenshots
                GetScreenShots(currRwy12hw, mRwyAsphaltHwPath)

                'disable combo if current selected item
                EnableRwy12hwButtons()

                'write selected texture
                WriteCurrSelTexture("Asphalt Runway HW", currRwy12hw)

            Case 2
                currRwy11 = mRwy11Dirs(mRwy11DirSelectedIndex)
                mRwyConcrete = currRwy11
                mThumbsArray(2) = getThumbImage(mRwyConcretePath, mRwyConcrete)
                pic_rwy11.Image = mThumbsArray(2)

                'load screenshots
                GetScreenShots(currRwy11, mRwyConcretePath)

                'disable combo if current selected item
                EnableRwy11Buttons()

                'write selected texture
                WriteCurrSelTexture("Concrete Runway", currRwy11)

            Case 3
                currRwy11hw = mRwy11hwDirs(mRwy11hwDirSelectedIndex)
                mRwyConcreteHw = currRwy11hw
                mThumbsArray(3) = getThumbImage(mRwyConcreteHwPath, mRwyConcreteHw)
                pic_rwy11_hw.Image = mThumbsArray(3)

                'load screenshots
                GetScreenShots(currRwy11hw, mRwyConcreteHwPath)

                'disable combo if current selected item
                EnableRwy11hwButtons()

                'write selected texture
                WriteCurrSelTexture("Concrete Runway HW", currRwy11hw)

            Case 4
                currRwyMarkings = mRwyMarkingsDirs(mRwyMarkingsDirSelectedIndex)
                mRwyMarks = currRwyMarkings
                mThumbsArray(4) = getThumbImage(mRwyMarksPath, mRwyMarks)
                pic_rwymarks.Image = mThumbsArray(4)

                'load screenshots
                GetScreenShots(currRwyMarkings, mRwyMarksPath)

                'disable combo if current selected item
                EnableRwyMarkingsButtons()

                'write selected texture
                WriteCurrSelTexture("Runway Markings", currRwyMarkings)

            Case 5
                currRwyBump = mRwyBumpDirs(mRwyBumpDirSelectedIndex)
                mRwyBump = currRwyBump
                mThumbsArray(5) = getThumbImage(mRwyBumpPath, mRwyBump)
                pic_rwybump.Image = mThumbsArray(5)

                'load screenshots
                GetScreenShots(currRwyBump, mRwyBumpPath)

                'disable combo if current selected item
                EnableRwyBumpButtons()

                'write selected texture
                WriteCurrSelTexture("Runway Bump", currRwyBump)

            Case 6
                currTwyAsphalt = mTwyAsphaltDirs(mTwyAsphaltDirSelectedIndex)
                mTwyAsphalt = currTwyAsphalt
                mThumbsArray(6) = getThumbImage(mTwyAsphaltPath, mTwyAsphalt)
                pic_twy11.Image = mThumbsArray(6)

                'load screenshots
                GetScreenShots(currTwyAsphalt, mTwyAsphaltPath)

                'disable combo if current selected item
                EnableTwyAsphaltButtons()

                'write selected texture
                WriteCurrSelTexture("Asphalt Taxiway", currTwyAsphalt)

            Case 7
                currTwyConcrete = mTwyConcreteDirs(mTwyConcreteDirSelectedIndex)
                mTwyConcrete = currTwyConcrete
                mThumbsArray(7) = getThumbImage(mTwyConcretePath, mTwyConcrete)
                pic_twy12.Image = mThumbsArray(7)

                'load screenshots
                GetScreenShots(currTwyConcrete, mTwyConcretePath)

                'disable combo if current selected item
                EnableTwyConcreteButtons()

                'write selected texture
                WriteCurrSelTexture("Concrete Taxiway", currTwyConcrete)

            Case 8
                currTwyMarkings = mTwyMarkingsDirs(mTwyMarkingsDirSelectedIndex)
                mTwyMarks = currTwyMarkings
                mThumbsArray(8) = getThumbImage(mTwyMarksPath, mTwyMarks)
                pic_twymarks.Image = mThumbsArray(8)

                'load screenshots
                GetScreenShots(currTwyMarkings, mTwyMarksPath)

                'disable combo if current selected item
                EnableTwyMarkingsButtons()

                'write selected texture
                WriteCurrSelTexture("Taxiway Markings", currTwyMarkings)

            ' The detail1 category is labelled "Ground Bump" in the selection text.
            Case 9
                currDetail1 = mDetail1Dirs(mDetail1DirSelectedIndex)
                mDetail1 = currDetail1
                mThumbsArray(9) = getThumbImage(mDetail1Path, mDetail1)
                pic_detail1.Image = mThumbsArray(9)

                'load screenshots
                GetScreenShots(currDetail1, mDetail1Path)

                'disable combo if current selected item
                EnableDetail1Buttons()

                'write selected texture
                WriteCurrSelTexture("Ground Bump", currDetail1)

            Case 10
                currAirportClutter = mAirportClutterDirs(mAirportClutterDirSelectedIndex)
                mAirportClutter = currAirportClutter
                mThumbsArray(10) = getThumbImage(mAirportClutterPath, mAirportClutter)
                pic_airport_clutter.Image = mThumbsArray(10)

                'load screenshots
                GetScreenShots(currAirportClutter, mAirportClutterPath)

                'disable combo if current selected item
                EnableAirportClutterButtons()

                'write selected texture
                WriteCurrSelTexture("Airport Clutter", currAirportClutter)

            Case 11
                currAptsign = mAptsignDirs(mAptsignDirSelectedIndex)
                mAptsign = currAptsign
                mThumbsArray(11) = getThumbImage(mAptsignPath, mAptsign)
                pic_aptsign.Image = mThumbsArray(11)

                'load screenshots
                GetScreenShots(currAptsign, mAptsignPath)

                'disable combo if current selected item
                EnableAptsignsButtons()

                'write selected texture
                WriteCurrSelTexture("Airport Signs", currAptsign)
        End Select
        ' Changes applied while bLoading is True do not set IsDirty, so filling the selections in
        ' during a load is not counted as a user edit.
        If bLoading = False Then
            IsDirty = True
        End If

        'clear ss menu buttons
        disableSSButtons()

        'write current selected textures
        WriteCurrSelectedLabels()
    End Sub
    ''' <summary>
    ''' Shows what is already chosen for a category without changing any selection or setting
    ''' IsDirty. It reloads that category's screenshots, refreshes its buttons and label, and then
    ''' highlights PicBoxName. An index outside 0 to 11 only clears the screenshot buttons and moves
    ''' the highlight.
    ''' </summary>
    Private Sub PicBoxController(ByVal index As Integer, ByVal PicBoxName As String)

        Select Case index
            Case 0
                GetScreenShots(currRwy12, mRwyAsphaltPath)
                EnableRwy12Buttons()
                WriteCurrSelTexture("Asphalt Runway", currRwy12)

            Case 1
                GetScreenShots(currRwy12hw, mRwyAsphaltHwPath)
                EnableRwy12hwButtons()
                WriteCurrSelTexture("Asphalt Runway HW", currRwy12hw)

            Case 2
                GetScreenShots(currRwy11, mRwyConcretePath)
                EnableRwy11Buttons()
                WriteCurrSelTexture("Concrete Runway", currRwy11)

            Case 3
                GetScreenShots(currRwy11hw, mRwyConcreteHwPath)
                EnableRwy11hwButtons()
                WriteCurrSelTexture("Concrete Runway HW", currRwy11hw)

            Case 4
                GetScreenShots(currRwyMarkings, mRwyMarksPath)
                EnableRwyMarkingsButtons()
                WriteCurrSelTexture("Runway Markings", currRwyMarkings)

            Case 5
                GetScreenShots(currRwyBump, mRwyBumpPath)
                EnableRwyBumpButtons()
                WriteCurrSelTexture("Runway Bump", currRwyBump)

            Case 6
                GetScreenShots(currTwyAsphalt, mTwyAsphaltPath)
                EnableTwyAsphaltButtons()
                WriteCurrSelTexture("Asphalt Taxiway", currTwyAsphalt)

            Case 7
                GetScreenShots(currTwyConcrete, mTwyConcretePath)
                EnableTwyConcreteButtons()
                WriteCurrSelTexture("Concrete Taxiway", currTwyConcrete)

            Case 8
                GetScreenShots(currTwyMarkings, mTwyMarksPath)
                EnableTwyMarkingsButtons()
                WriteCurrSelTexture("Taxiway Markings", currTwyMarkings)

            Case 9
                GetScreenShots(currDetail1, mDetail1Path)
                EnableDetail1Buttons()
                WriteCurrSelTexture("Ground Bump", currDetail1)

            Case 10
                GetScreenShots(currAirportClutter, mAirportClutterPath)
                EnableAirportClutterButtons()
                WriteCurrSelTexture("Airport Clutter", currAirportClutter)

            Case 11
                GetScreenShots(currAptsign, mAptsignPath)
                EnableAptsignsButtons()
                WriteCurrSelTexture("Airport Signs", currAptsign)

        End Select

        ' Runs for every index, after the category's own buttons have been refreshed.
        disableSSButtons()

        'set mouse pointers
        PictureboxMousePointer(PicBoxName)
    End Sub

#End Region

#Region "Asset Load Engine"

    ''' <summary>
    ''' Disables the button of the tab being shown so it cannot be pressed again, and enables the
    ''' other one. Index 0 is runways and 1 is taxiways. Any other value enables both. IIf returns
    ''' Object, which is converted to Boolean on assignment.
    ''' </summary>
    Private Sub EnableTabButtons(ByVal index As Integer)
        btn_RunwayTab.Enabled = IIf(index = 0, False, True)
        btn_taxiwayTab.Enabled = IIf(index = 1, False, True)

    End Sub
    ''' <summary>
    ''' Makes only the panel for the given index visible, using the same 0 = runways, 1 = taxiways
    ''' numbering as EnableTabButtons. Any other value hides both panels.
    ''' </summary>
    Private Sub EnablePanels(ByVal index As Integer)
        pnl_runways.Visible = IIf(index = 0, True, False)
        pnl_taxiways.Visible = IIf(index = 1, True, False)

    End Sub

    ''' <summary>
    ''' Marks the picture box whose Name equals the trimmed picBoxName as the current one, with a 3D
    ''' border and the default cursor. Every other picture box gets no border and a hand cursor,
    ''' showing it can be clicked. Only picture boxes that sit directly inside a panel placed
    ''' directly on this control are visited, so deeper nesting is skipped. If no name matches, all
    ''' of them look unselected.
    ''' </summary>
    Private Sub PictureboxMousePointer(ByVal picBoxName As String)
        For Each ctl As Control In Me.Controls
            If TypeOf ctl Is Panel Then

                For Each ele As Control In ctl.Controls
                    If TypeOf ele Is PictureBox Then
                        Dim pic As PictureBox = ele
                        ' Only the argument is trimmed, so the control's Name must match it
                        ' exactly apart from surrounding spaces in picBoxName.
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

#End Region

End Class
