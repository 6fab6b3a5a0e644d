' Manages named texture sets and installs a chosen set into the simulator folders on a background
' worker. Each set is kept as a data.xml file under the application data folder. CreateNewSetXml
' and its Write helpers record the variant chosen for every texture category from
' FSXE_Texture_Set_Props. PopCurrSetDetails reads that file back and, depending on bInstallSet,
' either restores the choices through getProps and the pop helpers or queues source and
' destination paths through GetFileDetails and CopyFile. CopyTexturesToFSX builds that queue on
' the calling thread, shows a progress dialog and starts InstallThread, whose handlers build the
' combined cloud image, copy the queued files and publish the outcome. The arrays, flag, dialog
' and result are shared fields, so they hold the data of only one install at a time, and these
' steps must run in that order.
Imports System.IO
Imports System.Xml

Imports FSImaging




''' <summary>
''' Every member is Shared, so the class is never instantiated and its private fields act as state
''' shared by every caller in the process.
''' </summary>
Public Class FSXE_Texture_Set_Functions

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below attach DoWork, ProgressChanged and
    ''' RunWorkerCompleted. CopyTexturesToFSX assigns a new worker on each install, and the
    ''' assignment moves those handlers onto the new instance.
    ''' </summary>
    Public Shared WithEvents InstallThread As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Full source paths of the files queued for copying, appended one at a time by CopyFile. Entry
    ''' i pairs with entry i of sDestinationArray, and both stay Nothing until the first file is
    ''' queued.
    ''' </summary>
    Private Shared sLocationArray() As String
    ''' <summary>
    ''' Full target paths matching sLocationArray index for index. CopyFile always grows both arrays
    ''' together, so their lengths stay equal.
    ''' </summary>
    Private Shared sDestinationArray() As String
    ''' <summary>
    ''' Selects what PopCurrSetDetails does with each category. True makes it queue files for
    ''' copying, and False makes it load the chosen variants into FSXE_Texture_Set_Props.
    ''' CopyTexturesToFSX sets it, and the worker clears it when the copy ends.
    ''' </summary>
    Private Shared bInstallSet As Boolean = False

    ''' <summary>
    ''' Outcome of the last install. It holds the string "True" on success or an error message. The
    ''' worker writes it, and the completion handler copies it to FSXE_Data_Class.fResult.
    ''' </summary>
    Private Shared tResult As String = Nothing

    ''' <summary>
    ''' Progress dialog for the running install. CopyTexturesToFSX creates it, both worker event
    ''' handlers update it, and the completion handler closes and disposes it.
    ''' </summary>
    Private Shared tMsgBox As FSXE_Msg = Nothing

    ''' <summary>
    ''' Creates the set folder when newSet is True and then writes data.xml in either case.
    ''' CreateNewSetXml takes the variant values from FSXE_Texture_Set_Props, so those must hold the
    ''' user's choices before this is called.
    ''' </summary>
    Public Shared Sub CreateNewSet(ByVal tsName As String, ByVal newSet As Boolean)

        If newSet = True Then

            ' The folder must exist first because the XML writer opens a file inside it and does
            ' not create missing directories.
            CreateNewSetFolder(tsName)
            CreateNewSetXml(tsName)

        Else

            ' For an existing set only data.xml is rewritten. The writer replaces the previous
            ' file with the current selections.
            CreateNewSetXml(tsName)

        End If

    End Sub

    ''' <summary>
    ''' Removes a set by deleting its data.xml and then its folder. The name is trimmed before every
    ''' path is built, and nothing happens when the folder is absent.
    ''' </summary>
    Public Shared Sub DeleteSet(ByVal tsName As String)

        Try

            If Directory.Exists(FSXE_Data_Class.FSXEAppData & "\sets\" & tsName.Trim) Then

                If IO.File.Exists(FSXE_Data_Class.FSXEAppData & "\sets\" & tsName.Trim & "\data.xml") Then

                    Kill(FSXE_Data_Class.FSXEAppData & "\sets\" & tsName.Trim & "\data.xml")

                End If

                ' The non-recursive Directory.Delete throws if the folder still holds any file
                ' other than data.xml. That exception lands in the Catch and is only logged, so
                ' the caller sees no failure.
                Directory.Delete(FSXE_Data_Class.FSXEAppData & "\sets\" & tsName.Trim)

            End If

        Catch ex As Exception

            FSXE_Error_Logging.LogError(ex.Message, "Delete Set Error!")

        End Try

    End Sub

    ''' <summary>
    ''' Runs on the worker thread. It builds the cloud texture if requested, then copies every
    ''' queued file with overwrite and reports progress from 7 upward. Whatever the outcome, it
    ''' leaves the result text in tResult and clears bInstallSet.
    ''' </summary>
    Public Shared Sub CopyTexturesToFSX_ThreadProc(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles InstallThread.DoWork

        Dim iCurrPosition As Integer
        Dim iTotalCount As Int32
        Dim iPercent As Integer

        ' Deletes the log from any earlier install so that InstallThemeLog.txt describes only this
        ' run.
        If System.IO.File.Exists(FSXE_Data_Class.FSXEAppData & "\InstallThemeLog.txt") = True Then

            Kill(FSXE_Data_Class.FSXEAppData & "\InstallThemeLog.txt")

        End If

        FSXE_Logging.LogMessage("Installing Texture Theme " & FSXE_Data_Class.CurrSelName, "InstallThemeLog.txt")

        ' Starts with the cloud image's name so the failure message has a file to report even if
        ' the copy loop never assigns one. Inside the loop it is updated to the source path being
        ' copied.
        Dim CurrentFile As String = "Cumulus01.bmp"

        ' The combined cloud image is built before any copying. CreateCumulus_01 reports progress
        ' 4, 5 and 7, which is why the copy percentages start at 7. It catches its own exceptions,
        ' so a cloud failure does not stop the copy.
        If FSXE_Install_Props.InstallClouds3D Then

            CreateCumulus_01(InstallThread)

        End If

        ' Stays 0 when nothing was queued. In that case the loop is also skipped, so the division
        ' below is never reached with a zero count.
        If Not sLocationArray Is Nothing Then iTotalCount = sLocationArray.Length

        Dim tempResult As String

        Try

            If Not sLocationArray Is Nothing Then

                For iCurrPosition = 0 To sLocationArray.Length - 1

                    CurrentFile = sLocationArray(iCurrPosition)

                    ' The third argument overwrites any file already at the destination. A missing
                    ' source or a locked target throws, which ends the loop and jumps to the
                    ' Catch, leaving the remaining files uncopied.
                    System.IO.File.Copy(sLocationArray(iCurrPosition), sDestinationArray(iCurrPosition), True)

                    ' Spreads the copies over the range above the 7 percent used by the cloud
                    ' step. For example, with 50 files, position 10 gives 7 + 2 * 10 = 27, and
                    ' position 47 gives 7 + 94 = 101.
                    iPercent = CInt(7 + (((100 / iTotalCount) * iCurrPosition)))
                    ' Caps the value at 99 because the offset of 7 can push late positions past
                    ' 100, as in the 101 example. The explicit report of 100 after the loop marks
                    ' the real end.
                    If iPercent >= 100 Then iPercent = 99
                    InstallThread.ReportProgress(iPercent)

                    FSXE_Logging.LogMessage("Installing Texture", "InstallThemeLog.txt")
                    FSXE_Logging.LogMessage("From " & sLocationArray(iCurrPosition), "InstallThemeLog.txt")
                    FSXE_Logging.LogMessage("To " & sDestinationArray(iCurrPosition), "InstallThemeLog.txt")

                Next

            End If

            ' Sent after the loop, even when nothing was queued, so the dialog reaches the end of
            ' its bar before the completion handler replaces the text.
            InstallThread.ReportProgress(100)
            FSXE_Logging.LogMessage("Theme " & FSXE_Data_Class.CurrSelName & " installed successfully", "InstallThemeLog.txt")

            ' The literal "True" is the success marker that reaches FSXE_Data_Class.fResult. Any
            ' other value is treated as an error message.
            tempResult = "True"

        Catch ex As Exception

            ' Moves the bar to the end on failure too, so the dialog does not stay part-way before
            ' the completion handler closes it.
            InstallThread.ReportProgress(100)

            tempResult = ex.Message & vbNewLine & "Please view the error log from the options screen"

            ' CurrentFile still holds the source path of the file that failed, or the cloud image
            ' name if the failure came before the first copy.
            FSXE_Logging.LogMessage("Install Failed at " & CurrentFile, "InstallThemeLog.txt")
            FSXE_Logging.LogMessage(tempResult, "error_log.txt")

            tResult = tempResult


        End Try

        ' Clearing the flag here means that later calls to PopCurrSetDetails load the set's
        ' properties again instead of queuing files.
        bInstallSet = False

        ' Copies the outcome to the shared field that the completion handler reads. The handler
        ' runs only after DoWork returns, so it sees this value.
        tResult = tempResult

    End Sub

    ''' <summary>
    ''' BackgroundWorker raises ProgressChanged on the thread that called RunWorkerAsync when that
    ''' thread has a synchronization context, such as a UI thread. That is why this handler changes
    ''' the dialog directly.
    ''' </summary>
    Public Shared Sub CopyTexturesToFSX_ThreadProc_Progress(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles InstallThread.ProgressChanged

        ' Every report, including 4, 5 and 7 from the cloud step, shows the "Copying files..."
        ' text. Only the percentage changes between calls.
        tMsgBox.updateProgress(e.ProgressPercentage, "Installing Theme: " & FSXE_Data_Class.CurrSelName & vbNewLine & "Copying files...")
        tMsgBox.Refresh()

    End Sub

    ''' <summary>
    ''' Runs after DoWork returns. It shows completion, closes the dialog and hands the result to
    ''' FSXE_Data_Class.fResult, which callers read once the install has finished.
    ''' </summary>
    Public Shared Sub CopyTexturesToFSX_ThreadProc_Done(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles InstallThread.RunWorkerCompleted

        tMsgBox.updateProgress(100, "Complete!")
        tMsgBox.Refresh()

        ' The check keeps Close and Dispose from running on a dialog that is already disposed. The
        ' update and refresh above it run without that check.
        If Not tMsgBox.IsDisposed Then

            tMsgBox.Close()
            tMsgBox.Dispose()

        End If

        ' Publishes "True" or the error text from tResult. This happens only after the dialog is
        ' closed.
        FSXE_Data_Class.fResult = tResult

    End Sub

    ''' <summary>
    ''' Starts an install of the set named by FSXE_Data_Class.CurrSelName. It empties the copy
    ''' queue, sets bInstallSet so that PopCurrSetDetails fills the queue from data.xml, shows the
    ''' progress dialog and starts the worker. It returns at once, and the result appears later in
    ''' FSXE_Data_Class.fResult.
    ''' </summary>
    Public Shared Sub CopyTexturesToFSX()

        Dim iPercent As Integer

        ' Each install gets a new dialog, because the completion handler disposes the previous
        ' one.
        tMsgBox = New FSXE_Msg

        ' CopyFile appends to whatever the arrays already hold, so the queue from an earlier
        ' install must be dropped first or its files would be copied again. Assigning Nothing
        ' leaves the arrays in the state CopyFile treats as empty.
        If Not sLocationArray Is Nothing Then

            ReDim sLocationArray(0)
            sLocationArray = Nothing

        End If

        If Not sDestinationArray Is Nothing Then

            ReDim sDestinationArray(0)
            sDestinationArray = Nothing

        End If

        ' Must be set before PopCurrSetDetails runs, because that flag is what sends each category
        ' to GetFileDetails rather than getProps.
        bInstallSet = True

        ' Fills sLocationArray and sDestinationArray on the calling thread before the worker
        ' starts. The worker only reads them after RunWorkerAsync, so the queue is complete before
        ' the first copy.
        PopCurrSetDetails()

        tMsgBox.Title = "Installing Theme"
        tMsgBox.MessageIcon = FSXE_Msg.eMessageIcon.msgProgress
        tMsgBox.ProgressStyle = True
        ' No cancel button is requested. The worker below is not set up to support cancellation.
        tMsgBox.CancelRequired = False
        tMsgBox.Show()
        tMsgBox.Refresh()

        iPercent = 1

        ' Shows 1 percent and "Building images..." while the worker starts. The first report from
        ' the worker, 4 percent, arrives after the cloud image has been built.
        tMsgBox.updateProgress(iPercent, "Installing Theme: " & FSXE_Data_Class.CurrSelName & vbNewLine & "Building images...")
        tMsgBox.Refresh()

        ' A new worker is created for every install. Assigning it to the WithEvents field attaches
        ' the three handlers declared with Handles.
        InstallThread = New System.ComponentModel.BackgroundWorker
        ' Must be set before RunWorkerAsync, because BackgroundWorker throws from ReportProgress
        ' when WorkerReportsProgress is False.
        InstallThread.WorkerReportsProgress = True
        InstallThread.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Queues the files of one category element for copying. Each Folder child carries a Name,
    ''' which InstallFile checks against the user's install options, and paths built from its
    ''' directory, sub_directory and variant values. Every file name listed under it is then passed
    ''' to CopyFile.
    ''' </summary>
    Private Shared Sub GetFileDetails(ByVal catNode As XmlNode, ByVal catName As String)

        Dim xNode As XmlNode
        Dim locCount As Integer
        Dim fDestination As String
        Dim fLocation As String
        Dim fName As String
        Dim xNodeLoc As XmlNode

        ' Folder elements are read by position, and the catName argument is not used. Any kind of
        ' child node in a category element is treated as a Folder.
        Dim nodeCount As Integer = catNode.ChildNodes.Count

        For i As Integer = 0 To nodeCount - 1

            xNode = catNode.ChildNodes.Item(i)

            ' Folders whose Name is not listed in InstallFile, such as the solid cloud ones,
            ' return False here and queue nothing.
            If InstallFile(xNode.Item("Name").InnerText) = True Then

                ' Builds the source folder with a trailing separator. For example, directory
                ' Airports, sub_directory aptsign and variant Foo give
                ' AppPath\Data\Airports\aptsign\Foo\.
                fLocation = FSXE_Data_Class.AppPath & "\Data\" & xNode.Item("directory").InnerText & "\" & xNode.Item("sub_directory").InnerText & "\" & xNode.Item("variant").InnerText & "\"

                fDestination = xNode.Item("destination").InnerText

                ' Index 5 is the Files element, because every Write helper emits Name, directory,
                ' sub_directory, variant, destination and Files in that order. Changing that order
                ' breaks this lookup.
                xNodeLoc = xNode.ChildNodes(5)

                locCount = xNodeLoc.ChildNodes.Count

                ' Both branches pass each listed name to CopyFile. The single-file branch takes
                ' child 0, which exists because every Files element written by the Write helpers
                ' holds at least one Name.
                If locCount > 1 Then

                    Dim locNode As XmlNode

                    For j As Integer = 0 To locCount - 1

                        locNode = xNodeLoc.ChildNodes(j)
                        fName = locNode.InnerText

                        CopyFile(fName, fLocation, fDestination)

                    Next

                Else

                    fName = xNodeLoc.ChildNodes(0).InnerText

                    CopyFile(fName, fLocation, fDestination)

                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Maps a Folder Name from data.xml to the matching install option in FSXE_Install_Props. The
    ''' strings must equal the Name values written by the Write helpers exactly.
    ''' </summary>
    Private Shared Function InstallFile(ByVal nodeName As String) As Boolean

        Dim result As Boolean = False

        ' A name with no Case keeps the initial False. This applies to stratus, wispy and cumulus,
        ' so their folders are never copied. Their images are used by CreateCumulus_01 instead.
        Select Case nodeName

            Case "airport_clutter"

                result = FSXE_Install_Props.InstallAirportClutter

            Case "aptsign"

                result = FSXE_Install_Props.InstallAirportSigns

            Case "detail1"

                result = FSXE_Install_Props.InstallGroundBump

            Case "runway12"

                result = FSXE_Install_Props.InstallAsphaltRwy

            Case "runway12_hw"

                result = FSXE_Install_Props.InstallAsphaltRwyHw

            Case "runway_bump"

                result = FSXE_Install_Props.InstallRwyBump

            Case "runway11"

                result = FSXE_Install_Props.InstallConcreteRwy

            Case "runway11_hw"

                result = FSXE_Install_Props.InstallConcreteRwyHw

            Case "runway_marks"

                result = FSXE_Install_Props.InstallRwyMarkings

            Case "taxi_asphalt"

                result = FSXE_Install_Props.InstallAsphaltTwy

            Case "taxi_concrete"

                result = FSXE_Install_Props.InstallConcreteTwy

            Case "taxiway_marks"

                result = FSXE_Install_Props.InstallTwyMarkings

            Case "halo"

                result = FSXE_Install_Props.InstallHalo

            ' The strobe option is keyed by fx_2, the Name that WriteLights gives its strobe
            ' folder.
            Case "fx_2"
                result = FSXE_Install_Props.InstallStrobe

            Case "spotlight"

                result = FSXE_Install_Props.InstallSpot

            Case "precip_cockpit"

                result = FSXE_Install_Props.InstallCockpitPrecip

            Case "precip_external"

                result = FSXE_Install_Props.InstallExternalPrecip

            Case "thunderstorm"

                result = FSXE_Install_Props.InstallThunderstorm

            Case "cirrus_few"

                result = FSXE_Install_Props.InstallCirrusFew

            Case "cirrus_scattered"

                result = FSXE_Install_Props.InstallCirrusSct

            Case "cirrus_broken"

                result = FSXE_Install_Props.InstallCirrusBkn

            Case "cirrus_overcast"

                result = FSXE_Install_Props.InstallCirrusOvc

            ' These keys keep their capital letters because WriteRoadsAndRail writes them that
            ' way.
            Case "Road"

                result = FSXE_Install_Props.InstallRoads

            Case "Road_Hw"

                result = FSXE_Install_Props.InstallRoadsHw

            Case "Railroad"

                result = FSXE_Install_Props.InstallRail

            Case "Sun"

                result = FSXE_Install_Props.InstallSun

            Case "Moon"

                result = FSXE_Install_Props.InstallMoon

            ' Both Lightning folders in data.xml, one for effect files and one for effect
            ' textures, are gated by this single option.
            Case "Lightning"

                result = FSXE_Install_Props.InstallLightning

            Case "Flare"

                result = FSXE_Install_Props.InstallFlare

            Case "sky_dawn"

                result = FSXE_Install_Props.InstallSkyDawn

            Case "sky_day"

                result = FSXE_Install_Props.InstallSkyDay

            Case "sky_dusk"

                result = FSXE_Install_Props.InstallSkyDusk

            Case "sky_night"

                result = FSXE_Install_Props.InstallSkyNight

            ' Each water colour band has its own option, so bands can be installed separately even
            ' though they all copy to the same destination folder.
            Case "wave"

                result = FSXE_Install_Props.InstallWaterWaves

            Case "colorInlandBlue"

                result = FSXE_Install_Props.InstallWaterColorInlandBlue

            Case "colorInlandBrown"

                result = FSXE_Install_Props.InstallWaterColorInlandBrown

            Case "colorOceanLow"

                result = FSXE_Install_Props.InstallWaterColorOceanLow

            Case "colorOceanMed"

                result = FSXE_Install_Props.InstallWaterColorOceanMed

            Case "colorOceanHigh"

                result = FSXE_Install_Props.InstallWaterColorOceanHigh

            Case "colorTropicalOceanLow"

                result = FSXE_Install_Props.InstallWaterColorTropicalOceanLow

            Case "colorTropicalOceanMed"

                result = FSXE_Install_Props.InstallWaterColorTropicalOceanMed

            Case "colorTropicalOceanHigh"

                result = FSXE_Install_Props.InstallWaterColorTropicalOceanHigh

            Case "reflection"

                result = FSXE_Install_Props.InstallWaterReflection

        End Select

        Return result

    End Function

    ''' <summary>
    ''' Resolves the destination token from data.xml to a folder under FSXE_Data_Class.FSXPath and
    ''' appends the file's source and target paths to the two shared arrays. No file is copied here;
    ''' the worker does the copying later.
    ''' </summary>
    Private Shared Sub CopyFile(ByVal name As String, ByVal location As String, ByVal destination As String)

        Dim fsxDestination As String

        ' FSXPath is joined directly to these subfolder names, so it is expected to end with a
        ' separator.
        Select Case destination

            Case "scenery_world_texture"

                fsxDestination = FSXE_Data_Class.FSXPath & "Scenery\World\Texture\"

            Case "texture"

                fsxDestination = FSXE_Data_Class.FSXPath & "Texture\"

            Case "effects"

                fsxDestination = FSXE_Data_Class.FSXPath & "Effects\"

            Case "effects_texture"

                fsxDestination = FSXE_Data_Class.FSXPath & "Effects\texture\"

            Case "sound_precip"

                fsxDestination = FSXE_Data_Class.FSXPath & "Sound\precip\"

            Case "sound_thunder"

                fsxDestination = FSXE_Data_Class.FSXPath & "Sound\thunder\"

            ' Unknown tokens fall back to the Scenery\World\Texture folder instead of failing.
            Case Else

                fsxDestination = FSXE_Data_Class.FSXPath & "Scenery\World\Texture\"

        End Select

        ' The solid cloud folders list texture.bmp and texture_alpha.bmp. These are inputs to
        ' CreateCumulus_01, not files to install, so they are left out of the queue.
        If Not name = "texture.bmp" And Not name = "texture_alpha.bmp" Then

            Dim iCurr As Integer

            ' The first queued file creates one-element arrays at index 0.
            If sLocationArray Is Nothing Then

                iCurr = 0

                ReDim sLocationArray(iCurr)
                ReDim sDestinationArray(iCurr)

            Else

                ' Later calls grow both arrays by one with ReDim Preserve, so the new slot index
                ' equals the old length. For example, arrays of length 3 become length 4, and slot
                ' 3 is filled.
                iCurr = sLocationArray.Length

                ReDim Preserve sLocationArray(iCurr)
                ReDim Preserve sDestinationArray(iCurr)

            End If

            ' Source and target share the file name. For example, aptsign.bmp with destination
            ' texture is copied from the variant folder to FSXPath\Texture\aptsign.bmp.
            sLocationArray(iCurr) = location & name
            sDestinationArray(iCurr) = fsxDestination & name

        End If

    End Sub

    ''' <summary>
    ''' Builds cumulus01.bmp in FSXPath\Texture from the RGB and alpha images of the selected
    ''' cumulus, stratus and wispy variants. It combines them, resizes the result to
    ''' FSXE_Data_Class.cloudSize on both sides and saves it in the chosen format. Progress goes to
    ''' the worker passed in, and every failure is logged without being rethrown.
    ''' </summary>
    Private Shared Sub CreateCumulus_01(ByVal bg As System.ComponentModel.BackgroundWorker)

        Try

            FSXE_Logging.LogMessage("Creating Cumulus01.bmp", "InstallThemeLog.txt")

            ' Uses the variant paths stored in FSXE_Texture_Set_Props. During an install,
            ' PopCurrSetDetails fills the copy queue instead of these properties, so they must
            ' already hold the set's selections from an earlier load.
            Dim cumulusRGB As Bitmap = CType(System.Drawing.Image.FromFile((FSXE_Texture_Set_Props.mCumulusPath & FSXE_Texture_Set_Props.mCumulus & "\texture.bmp").Replace("\"c, IO.Path.DirectorySeparatorChar)), Bitmap)
            ' Each RGB image has a separate alpha image of the same base name. Replace changes
            ' backslashes to the platform's directory separator before the file is opened.
            Dim cumulusAlpha As Bitmap = CType(System.Drawing.Image.FromFile((FSXE_Texture_Set_Props.mCumulusPath & FSXE_Texture_Set_Props.mCumulus & "\texture_alpha.bmp").Replace("\"c, IO.Path.DirectorySeparatorChar)), Bitmap)

            Dim stratusRGB As Bitmap = CType(System.Drawing.Image.FromFile((FSXE_Texture_Set_Props.mStratusPath & FSXE_Texture_Set_Props.mStratus & "\texture.bmp").Replace("\"c, IO.Path.DirectorySeparatorChar)), Bitmap)
            Dim stratusAlpha As Bitmap = CType(System.Drawing.Image.FromFile((FSXE_Texture_Set_Props.mStratusPath & FSXE_Texture_Set_Props.mStratus & "\texture_alpha.bmp").Replace("\"c, IO.Path.DirectorySeparatorChar)), Bitmap)

            Dim wispyRGB As Bitmap = CType(System.Drawing.Image.FromFile((FSXE_Texture_Set_Props.mWispyPath & FSXE_Texture_Set_Props.mWispy & "\texture.bmp").Replace("\"c, IO.Path.DirectorySeparatorChar)), Bitmap)
            Dim wispyAlpha As Bitmap = CType(System.Drawing.Image.FromFile((FSXE_Texture_Set_Props.mWispyPath & FSXE_Texture_Set_Props.mWispy & "\texture_alpha.bmp").Replace("\"c, IO.Path.DirectorySeparatorChar)), Bitmap)

            FSXE_Logging.LogMessage("Building Cumulus01.bmp", "InstallThemeLog.txt")

            ' All six images go to the FSImaging Manipulate class in the order cumulus, stratus,
            ' wispy, each as RGB then alpha. The result holds a separate RGB image and alpha
            ' image.
            Dim resultCloud As Manipulate.RGBAndAlpha = Manipulate.Build_Cumulus01(cumulusRGB, cumulusAlpha, stratusRGB, stratusAlpha, wispyRGB, wispyAlpha)
            ' 4 percent marks the combined image as built. Together with 5 and 7 below, it fills
            ' the part of the bar that lies below the copy loop's starting value of 7.
            bg.ReportProgress(4)

            FSXE_Logging.LogMessage("Resizing Cumulus01.bmp", "InstallThemeLog.txt")

            ' Both planes are resized to the same square size so they stay aligned when written
            ' out together.
            resultCloud.RGBImage = Manipulate.Resize_Image(resultCloud.RGBImage, FSXE_Data_Class.cloudSize, FSXE_Data_Class.cloudSize)
            resultCloud.AlphaImage = Manipulate.Resize_Image(resultCloud.AlphaImage, FSXE_Data_Class.cloudSize, FSXE_Data_Class.cloudSize)
            bg.ReportProgress(5)

            ' The file is written only when both planes exist after resizing. Otherwise a message
            ' is logged and no cloud file is produced.
            If Not resultCloud.RGBImage Is Nothing And Not resultCloud.AlphaImage Is Nothing Then

                Dim cloudResult As String

                ' A cloudOutput value of 0 selects an uncompressed 32-bit bitmap. Any other value
                ' selects DXT5, yet the file name still ends in .bmp.
                If FSXE_Data_Class.cloudOutput = 0 Then

                    FSXE_Logging.LogMessage("Installing 32bit, " & FSXE_Data_Class.cloudSize & " x " & FSXE_Data_Class.cloudSize & ", Cumulus01.bmp", "InstallThemeLog.txt")
                    cloudResult = Output.Output_32BitBMP_FS_Format(resultCloud, FSXE_Data_Class.FSXPath & "Texture\cumulus01.bmp")

                Else

                    FSXE_Logging.LogMessage("Installing DXT5, " & FSXE_Data_Class.cloudSize & " x " & FSXE_Data_Class.cloudSize & ", Cumulus01.bmp", "InstallThemeLog.txt")
                    cloudResult = Output.Output_DXT_Format(resultCloud, FSXE_Data_Class.FSXPath & "Texture\cumulus01.bmp", DXT.DXT_Format.DXT5)

                End If

                ' The output routines return the string "True" on success. Any other string is
                ' their error text and is logged to both files.
                If Not cloudResult = "True" Then

                    FSXE_Logging.LogMessage("Cumulus01.bmp Creation Failed: " & cloudResult, "error_log.txt")
                    FSXE_Logging.LogMessage("Cumulus01.bmp Creation Failed: " & cloudResult, "InstallThemeLog.txt")


                Else

                    FSXE_Logging.LogMessage("Cumulus01.bmp Creation Success:", "InstallThemeLog.txt")

                End If

                ' Reported whether or not the write succeeded, so the bar moves to the copy phase
                ' either way.
                bg.ReportProgress(7)

            Else

                FSXE_Logging.LogMessage("RGB and Alpha Bitmaps are empty - Cumulus01.bmp not created", "InstallThemeLog.txt")

            End If

        Catch ex As Exception

            ' Any exception, such as a missing variant image, is logged to both logs and
            ' swallowed. The worker then goes on to copy the queued files.
            FSXE_Logging.LogMessage("Cumulus01.bmp Creation Failed: " & ex.Message, "InstallThemeLog.txt")
            FSXE_Logging.LogMessage("Cumulus01.bmp Creation Failed: " & ex.Message, "error_log.txt")

        End Try

    End Sub

    ''' <summary>
    ''' Recolours each image in the selected day-sky variant folder through
    ''' sky_Colorize.processSkyTexture and saves the result as a BMP, under the same file name, in
    ''' the Temp folder under the application data folder. Any failure stops the loop and is logged.
    ''' </summary>
    Public Shared Sub SaveSkyTetxures()

        Try

            Dim fileArray() As String

            ' Reads the folder from the day-sky properties, so those must be loaded through
            ' PopCurrSetDetails first.
            For Each foundFile As String In Directory.GetFiles(FSXE_Texture_Set_Props.mSkyDayPath & FSXE_Texture_Set_Props.mSkyDay)

                ' Right compares the last three characters, so a file ending in ".db" is skipped.
                ' Every other file is opened as an image, and a non-image file throws and ends the
                ' whole loop.
                If Not Microsoft.VisualBasic.Right(foundFile, 3) = ".db" Then

                    Dim tBitMap As System.Drawing.Bitmap = CType(System.Drawing.Image.FromFile(foundFile.Replace("\"c, IO.Path.DirectorySeparatorChar)), System.Drawing.Bitmap)

                    Dim tSkyBitMap As System.Drawing.Bitmap = sky_Colorize.processSkyTexture(tBitMap)

                    ' Splitting on both separators takes the bare file name whichever separator
                    ' the path uses. For example, C:\a\b\sky_noon_0.bmp gives sky_noon_0.bmp as
                    ' the last element.
                    fileArray = foundFile.Split("\"c, "/"c)

                    Dim fileName As String

                    If Not fileArray Is Nothing Then

                        fileName = fileArray(fileArray.Length - 1)

                        ' Creates the Temp folder on first use so that Save has a folder to write
                        ' into.
                        If Not Directory.Exists(FSXE_Data_Class.FSXEAppData & "\Temp") Then

                            Directory.CreateDirectory(FSXE_Data_Class.FSXEAppData & "\Temp")

                        End If

                        ' Saves in BMP format regardless of the source file's format, overwriting
                        ' any earlier output of the same name.
                        tSkyBitMap.Save((FSXE_Data_Class.FSXEAppData & "\Temp\" & fileName).Replace("\"c, IO.Path.DirectorySeparatorChar), System.Drawing.Imaging.ImageFormat.Bmp)

                    End If

                End If

            Next

        Catch ex As Exception

            FSXE_Error_Logging.LogError(ex.Message, "Get Texture Screenshots Error!")

        End Try

    End Sub

    ''' <summary>
    ''' Creates the set folder under sets in the application data folder. The name is used as given,
    ''' without trimming.
    ''' </summary>
    Public Shared Sub CreateNewSetFolder(ByVal tsName As String)

        Try

            Dim filePath As String = FSXE_Data_Class.FSXEAppData & "\sets\" & tsName

            Dim di As IO.DirectoryInfo
            ' Directory.CreateDirectory also creates missing parent folders and does nothing when
            ' the folder already exists, so calling it twice is harmless.
            di = System.IO.Directory.CreateDirectory(filePath)

        Catch ex As Exception

            FSXE_Error_Logging.LogError(ex.Message, "Create New Set Folder Error!")

        End Try

    End Sub

    ''' <summary>
    ''' Lists the variants available for one texture category. The result always starts with "X
    ''' Graphics Default", followed by the names of the subfolders under
    ''' AppPath\Data\textureCategory\value.
    ''' </summary>
    Public Shared Function getDirNames(ByVal value As String, ByVal textureCategory As String) As String()

        Dim di As IO.DirectoryInfo
        Dim dir As IO.DirectoryInfo
        Dim currCount As Integer

        Dim folders As String() = Nothing

        'Add in default Folder
        ReDim folders(0)
        ' The default entry is added before the Try, so it is returned even when the category
        ' folder is missing and the lookup throws.
        folders(0) = "X Graphics Default"

        Try

            ' The value argument is the sub_directory name inside the category folder, for example
            ' Airports and aptsign.
            di = New IO.DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\" & textureCategory & "\" & value)

            For Each dir In di.GetDirectories()

                ' A subfolder with the default name is skipped so that the default appears only
                ' once, at index 0. For example, folders A, X Graphics Default and B give X
                ' Graphics Default, A, B.
                If Not dir.Name.Trim = "X Graphics Default" Then

                    currCount += 1

                    ' The array grows by one for each name kept. currCount is the index of the
                    ' newest entry, so the final length is currCount plus one.
                    ReDim Preserve folders(currCount)
                    folders(currCount) = dir.Name.Trim

                End If

            Next

        Catch ex As Exception

            FSXE_Error_Logging.LogError(ex.Message, "Get Directory Names Error!")

        End Try

        Return folders

    End Function

    ''' <summary>
    ''' Returns the first JPEG in the variant's screenshots\small folder, or the bundled
    ''' NoScreenSmall.jpg when there is none or the folder cannot be read.
    ''' </summary>
    Public Shared Function getThumbImage(ByVal tsPath As String, ByVal variantName As String) As System.Drawing.Image

        ' tsPath is joined directly to the variant name, so it must end with a separator, as the
        ' paths built in getProps do.
        Dim filePath As String = tsPath & variantName & "\screenshots\small"
        Dim tImage As System.Drawing.Image = Nothing

        Try

            For Each foundFile As String In Directory.GetFiles(filePath)

                ' Only the last three characters are compared, so a name ending in "jpg" matches
                ' but one ending in ".jpeg" does not. The order of files returned by
                ' Directory.GetFiles is not guaranteed, so which matching file counts as first is
                ' not fixed.
                If Microsoft.VisualBasic.Right(foundFile, 3) = "jpg" Then

                    ' Image.FromFile keeps the file open until the image is disposed, so the
                    ' caller owns the returned image and its file lock.
                    tImage = System.Drawing.Image.FromFile(foundFile.Replace("\"c, IO.Path.DirectorySeparatorChar))
                    Exit For

                End If

            Next

        Catch ex As Exception

            FSXE_Error_Logging.LogError(ex.Message, "Get Thumbnail Image Error!")

        End Try

        ' The fallback runs after the Try, so a missing screenshots folder still produces an
        ' image. It is loaded outside any Try, however, so a missing NoScreenSmall.jpg throws to
        ' the caller.
        If tImage Is Nothing Then

            tImage = Image.FromFile((FSXE_Data_Class.AppPath & "\Data\NoScreenSmall.jpg").Replace("\"c, IO.Path.DirectorySeparatorChar))

        End If

        Return tImage

    End Function

    ''' <summary>
    ''' Loads every file in the variant's screenshots\large folder as an image, skipping names that
    ''' end in ".db". When none are found it returns a single NoScreenLarge.jpg.
    ''' </summary>
    Public Shared Function GetTextureScreenShots(ByVal variantName As String, ByVal tsPath As String) As System.Drawing.Image()

        Dim filePath As String = tsPath & variantName & "\screenshots\large"

        Dim returnImage() As System.Drawing.Image = Nothing
        Dim currCount As Integer

        Try

            ' Images loaded before an error are kept. A non-image file throws from FromFile, ends
            ' the loop, and only the images read up to that point are returned.
            For Each foundFile As String In Directory.GetFiles(filePath)

                If Not Microsoft.VisualBasic.Right(foundFile, 3) = ".db" Then

                    ' The array grows by one for each image, so an empty folder leaves it Nothing.
                    ' That case triggers the fallback below.
                    ReDim Preserve returnImage(currCount)
                    returnImage(currCount) = System.Drawing.Image.FromFile(foundFile.Replace("\"c, IO.Path.DirectorySeparatorChar))
                    currCount += 1

                End If

            Next

        Catch ex As Exception

            FSXE_Error_Logging.LogError(ex.Message, "Get Texture Screenshots Error!")

        End Try

        ' The fallback image comes from the application's Data folder and is the only entry
        ' returned.
        If returnImage Is Nothing Then

            ReDim returnImage(0)
            returnImage(0) = Image.FromFile((FSXE_Data_Class.AppPath & "\Data\NoScreenLarge.jpg").Replace("\"c, IO.Path.DirectorySeparatorChar))

        End If

        Return returnImage

    End Function

    ''' <summary>
    ''' Returns a one-element array holding the path of the variant's preview\preview.wav. Whether
    ''' that file exists is not checked here.
    ''' </summary>
    Public Shared Function GetSoundFileNames(ByVal variantName As String, ByVal tsPath As String) As String()

        Dim fileNames As String() = Nothing
        Dim filePath As String = tsPath & variantName

        ReDim fileNames(0)
        fileNames(0) = filePath & "\preview\preview.wav"

        If fileNames Is Nothing Then

            ReDim fileNames(0)
            fileNames(0) = "No Preview Available"

        End If

        Return fileNames

    End Function

    ''' <summary>
    ''' Reads data.xml of the set named by FSXE_Data_Class.CurrSelName and hands each category
    ''' element to GetFileDetails when bInstallSet is True, or to getProps otherwise. A missing or
    ''' malformed file is logged, and nothing is filled in.
    ''' </summary>
    Public Shared Sub PopCurrSetDetails()

        Dim X As Integer
        Dim xNode As XmlNode

        Dim rootNode As XmlNode
        Dim nodeCount As Integer

        Dim xDoc As New XmlDocument
        ' The set folder is built from CurrSelName without trimming, as CreateNewSetFolder does.
        Dim CurrentPath As String = FSXE_Data_Class.FSXEAppData & "\sets\" & FSXE_Data_Class.CurrSelName

        Try

            xDoc.Load(CurrentPath & "\data.xml")

            ' Index 2 skips the XML declaration and the comment that CreateNewSetXml writes before
            ' the Texture_Set root. A file with a different set of leading nodes would pick up the
            ' wrong node here.
            rootNode = xDoc.ChildNodes(2)
            nodeCount = rootNode.ChildNodes.Count

            For X = 0 To (nodeCount - 1)

                xNode = rootNode.ChildNodes(X)

                ' The flag is checked for every category, but it does not change during the loop,
                ' so all categories take the same path.
                If bInstallSet = True Then

                    GetFileDetails(xNode, xNode.LocalName)

                Else

                    getProps(xNode, xNode.LocalName)

                End If

            Next

        Catch ex As Exception

            FSXE_Error_Logging.LogError(ex.Message, "Pop Current Set Details Error!")

        End Try

    End Sub

    ''' <summary>
    ''' Loads one category's choices into FSXE_Texture_Set_Props. For each Folder it reads the Name,
    ''' a source path ending with a separator, and the variant, then passes them to the pop helper
    ''' for that category.
    ''' </summary>
    Private Shared Sub getProps(ByVal catNode As XmlNode, ByVal catName As String)

        Dim xNode As XmlNode
        Dim propPath As String
        Dim propName As String
        Dim propVariant As String

        Dim nodeCount As Integer = catNode.ChildNodes.Count

        For i As Integer = 0 To nodeCount - 1

            xNode = catNode.ChildNodes.Item(i)

            propName = xNode.Item("Name").InnerText
            ' The path stops at the sub_directory with a trailing separator. The variant is stored
            ' separately, so code such as CreateCumulus_01 can join path and variant to reach the
            ' variant folder.
            propPath = FSXE_Data_Class.AppPath & "\Data\" & xNode.Item("directory").InnerText & "\" & xNode.Item("sub_directory").InnerText & "\"
            propVariant = xNode.Item("variant").InnerText

            ' The category names here must match the elements written by CreateNewSetXml.
            ' Categories with no match are ignored.
            Select Case catName

                Case "Airports"

                    popAirportProperties(propName, propPath, propVariant)

                Case "Lights"

                    popLightsProperties(propName, propPath, propVariant)

                Case "Sounds"

                    popSoundsProperties(propName, propPath, propVariant)

                Case "Cirrus_Clouds"

                    popCirrusProperties(propName, propPath, propVariant)

                Case "Solid_Clouds"

                    popSolidProperties(propName, propPath, propVariant)

                Case "Roads_And_Rail"

                    popRoadsAndRailProperties(propName, propPath, propVariant)

                Case "Sun_And_Moon"

                    popSunAndMoonProperties(propName, propPath, propVariant)

                Case "Lightning_And_Flare"

                    popLightningAndFlareProperties(propName, propPath, propVariant)

                Case "Sky"

                    popSkyProperties(propName, propPath, propVariant)

                Case "Water"

                    popWaterProperties(propName, propPath, propVariant)

            End Select

        Next

    End Sub

    ''' <summary>
    ''' Stores the variant name and its parent path for each airport texture. Names with no Case
    ''' leave the properties as they were.
    ''' </summary>
    Private Shared Sub popAirportProperties(ByVal propName As String, ByVal location As String, ByVal variants As String)

        Select Case propName

            Case "airport_clutter"

                FSXE_Texture_Set_Props.mAirportClutter = variants
                FSXE_Texture_Set_Props.mAirportClutterPath = location

            Case "aptsign"

                FSXE_Texture_Set_Props.mAptsign = variants
                FSXE_Texture_Set_Props.mAptsignPath = location

            Case "detail1"

                FSXE_Texture_Set_Props.mDetail1 = variants
                FSXE_Texture_Set_Props.mDetail1Path = location

            Case "runway12"

                FSXE_Texture_Set_Props.mRwyAsphalt = variants
                FSXE_Texture_Set_Props.mRwyAsphaltPath = location

            Case "runway12_hw"

                FSXE_Texture_Set_Props.mRwyAsphaltHw = variants
                FSXE_Texture_Set_Props.mRwyAsphaltHwPath = location

            Case "runway_bump"

                FSXE_Texture_Set_Props.mRwyBump = variants
                FSXE_Texture_Set_Props.mRwyBumpPath = location

            Case "runway11"

                FSXE_Texture_Set_Props.mRwyConcrete = variants
                FSXE_Texture_Set_Props.mRwyConcretePath = location

            Case "runway11_hw"

                FSXE_Texture_Set_Props.mRwyConcreteHw = variants
                FSXE_Texture_Set_Props.mRwyConcreteHwPath = location

            Case "runway_marks"

                FSXE_Texture_Set_Props.mRwyMarks = variants
                FSXE_Texture_Set_Props.mRwyMarksPath = location

            Case "taxi_asphalt"

                FSXE_Texture_Set_Props.mTwyAsphalt = variants
                FSXE_Texture_Set_Props.mTwyAsphaltPath = location

            Case "taxi_concrete"

                FSXE_Texture_Set_Props.mTwyConcrete = variants
                FSXE_Texture_Set_Props.mTwyConcretePath = location

            Case "taxiway_marks"

                FSXE_Texture_Set_Props.mTwyMarks = variants
                FSXE_Texture_Set_Props.mTwyMarksPath = location

        End Select

    End Sub

    ''' <summary>
    ''' Same pattern for the light textures. The fx_2 folder fills the strobe properties.
    ''' </summary>
    Private Shared Sub popLightsProperties(ByVal propName As String, ByVal location As String, ByVal variants As String)

        Select Case propName

            Case "halo"

                FSXE_Texture_Set_Props.mHalo = variants
                FSXE_Texture_Set_Props.mHaloPath = location

            Case "fx_2"

                FSXE_Texture_Set_Props.mStrobe = variants
                FSXE_Texture_Set_Props.mStrobePath = location

            Case "spotlight"

                FSXE_Texture_Set_Props.mSpot = variants
                FSXE_Texture_Set_Props.mSpotPath = location

        End Select

    End Sub

    ''' <summary>
    ''' Stores the chosen variants for the three precipitation and thunder sound groups.
    ''' </summary>
    Private Shared Sub popSoundsProperties(ByVal propName As String, ByVal location As String, ByVal variants As String)

        Select Case propName

            Case "precip_cockpit"

                FSXE_Texture_Set_Props.mCockpitPrecip = variants
                FSXE_Texture_Set_Props.mCockpitPrecipPath = location

            Case "precip_external"

                FSXE_Texture_Set_Props.mExternalPrecip = variants
                FSXE_Texture_Set_Props.mExternalPrecipPath = location

            Case "thunderstorm"

                FSXE_Texture_Set_Props.mThunderstorm = variants
                FSXE_Texture_Set_Props.mThunderstormPath = location

        End Select

    End Sub

    ''' <summary>
    ''' Stores the variant and path for each of the four cirrus cover levels.
    ''' </summary>
    Private Shared Sub popCirrusProperties(ByVal propName As String, ByVal location As String, ByVal variants As String)

        Select Case propName

            Case "cirrus_few"

                FSXE_Texture_Set_Props.mCirrusFew = variants
                FSXE_Texture_Set_Props.mCirrusFewPath = location

            Case "cirrus_scattered"

                FSXE_Texture_Set_Props.mCirrusSct = variants
                FSXE_Texture_Set_Props.mCirrusSctPath = location

            Case "cirrus_broken"

                FSXE_Texture_Set_Props.mCirrusBkn = variants
                FSXE_Texture_Set_Props.mCirrusBknPath = location

            Case "cirrus_overcast"

                FSXE_Texture_Set_Props.mCirrusOvc = variants
                FSXE_Texture_Set_Props.mCirrusOvcPath = location

        End Select

    End Sub

    ''' <summary>
    ''' Fills the stratus, wispy and cumulus properties that CreateCumulus_01 reads to build the
    ''' combined cloud image.
    ''' </summary>
    Private Shared Sub popSolidProperties(ByVal propName As String, ByVal location As String, ByVal variants As String)

        Select Case propName

            Case "stratus"

                FSXE_Texture_Set_Props.mStratus = variants
                FSXE_Texture_Set_Props.mStratusPath = location

            Case "wispy"

                FSXE_Texture_Set_Props.mWispy = variants
                FSXE_Texture_Set_Props.mWispyPath = location

            Case "cumulus"

                FSXE_Texture_Set_Props.mCumulus = variants
                FSXE_Texture_Set_Props.mCumulusPath = location

        End Select

    End Sub

    ''' <summary>
    ''' Stores the road, highway and railroad variant choices.
    ''' </summary>
    Private Shared Sub popRoadsAndRailProperties(ByVal propName As String, ByVal location As String, ByVal variants As String)

        Select Case propName

            Case "Road"

                FSXE_Texture_Set_Props.mRoads = variants
                FSXE_Texture_Set_Props.mRoadsPath = location

            Case "Road_Hw"

                FSXE_Texture_Set_Props.mRoadsHw = variants
                FSXE_Texture_Set_Props.mRoadsHwPath = location

            Case "Railroad"

                FSXE_Texture_Set_Props.mRail = variants
                FSXE_Texture_Set_Props.mRailPath = location

        End Select

    End Sub

    ''' <summary>
    ''' Stores the sun and moon variant choices.
    ''' </summary>
    Private Shared Sub popSunAndMoonProperties(ByVal propName As String, ByVal location As String, ByVal variants As String)

        Select Case propName

            Case "Sun"

                FSXE_Texture_Set_Props.mSun = variants
                FSXE_Texture_Set_Props.mSunPath = location

            Case "Moon"

                FSXE_Texture_Set_Props.mMoon = variants
                FSXE_Texture_Set_Props.mMoonPath = location

        End Select

    End Sub

    ''' <summary>
    ''' data.xml has two Folder elements named Lightning with the same sub_directory and variant, so
    ''' the second one simply overwrites the first with identical values.
    ''' </summary>
    Private Shared Sub popLightningAndFlareProperties(ByVal propName As String, ByVal location As String, ByVal variants As String)

        Select Case propName

            Case "Lightning"

                FSXE_Texture_Set_Props.mLightning = variants
                FSXE_Texture_Set_Props.mLightningPath = location

            Case "Flare"

                FSXE_Texture_Set_Props.mFlare = variants
                FSXE_Texture_Set_Props.mFlarePath = location

        End Select

    End Sub

    ''' <summary>
    ''' Stores one variant for each of the four sky time groups. SaveSkyTetxures reads the day
    ''' entry.
    ''' </summary>
    Private Shared Sub popSkyProperties(ByVal propName As String, ByVal location As String, ByVal variants As String)

        Select Case propName

            Case "sky_dawn"

                FSXE_Texture_Set_Props.mSkyDawn = variants
                FSXE_Texture_Set_Props.mSkyDawnPath = location

            Case "sky_day"

                FSXE_Texture_Set_Props.mSkyDay = variants
                FSXE_Texture_Set_Props.mSkyDayPath = location

            Case "sky_dusk"

                FSXE_Texture_Set_Props.mSkyDusk = variants
                FSXE_Texture_Set_Props.mSkyDuskPath = location

            Case "sky_night"

                FSXE_Texture_Set_Props.mSkyNight = variants
                FSXE_Texture_Set_Props.mSkyNightPath = location

        End Select

    End Sub

    ''' <summary>
    ''' Stores the wave, reflection and water colour band choices, each as a variant name and its
    ''' parent path.
    ''' </summary>
    Private Shared Sub popWaterProperties(ByVal propName As String, ByVal location As String, ByVal variants As String)

        Select Case propName

            Case "wave"

                FSXE_Texture_Set_Props.mWaterWave = variants
                FSXE_Texture_Set_Props.mWaterWavePath = location

            Case "colorInlandBlue"

                FSXE_Texture_Set_Props.mWaterColorInlandBlue = variants
                FSXE_Texture_Set_Props.mWaterColorInlandBluePath = location

            Case "colorInlandBrown"

                FSXE_Texture_Set_Props.mWaterColorInlandBrown = variants
                FSXE_Texture_Set_Props.mWaterColorInlandBrownPath = location

            Case "colorOceanLow"

                FSXE_Texture_Set_Props.mWaterColorOceanLow = variants
                FSXE_Texture_Set_Props.mWaterColorOceanLowPath = location

            Case "colorOceanMed"

                FSXE_Texture_Set_Props.mWaterColorOceanMed = variants
                FSXE_Texture_Set_Props.mWaterColorOceanMedPath = location

            Case "colorOceanHigh"

                FSXE_Texture_Set_Props.mWaterColorOceanHigh = variants
                FSXE_Texture_Set_Props.mWaterColorOceanHighPath = location

            Case "colorTropicalOceanLow"

                FSXE_Texture_Set_Props.mWaterColorTropicalOceanLow = variants
                FSXE_Texture_Set_Props.mWaterColorTropicalOceanLowPath = location

            Case "colorTropicalOceanMed"

                FSXE_Texture_Set_Props.mWaterColorTropicalOceanMed = variants
                FSXE_Texture_Set_Props.mWaterColorTropicalOceanMedPath = location

            Case "colorTropicalOceanHigh"

                FSXE_Texture_Set_Props.mWaterColorTropicalOceanHigh = variants
                FSXE_Texture_Set_Props.mWaterColorTropicalOceanHighPath = location

            Case "reflection"

                FSXE_Texture_Set_Props.mWaterReflection = variants
                FSXE_Texture_Set_Props.mWaterReflectionPath = location

        End Select

    End Sub

    ''' <summary>
    ''' Writes sets\tsName\data.xml from the current FSXE_Texture_Set_Props values. The file has a
    ''' declaration, a comment and a Texture_Set root with ten category elements in a fixed order.
    ''' PopCurrSetDetails and GetFileDetails find nodes by position, so the node order written here
    ''' is what they depend on.
    ''' </summary>
    Public Shared Sub CreateNewSetXml(ByVal tsName As String)

        Dim myWriter As XmlTextWriter
        Dim CurrentPath As String = FSXE_Data_Class.FSXEAppData & "\sets\" & tsName & "\data.xml"


        Try

            ' With a Nothing encoding, XmlTextWriter writes UTF-8 without adding an encoding
            ' attribute to the declaration. An existing file at this path is overwritten.
            myWriter = New XmlTextWriter(CurrentPath, Nothing)

            'format
            With myWriter

                .Indentation = 4
                .IndentChar = " "c
                .Formatting = Formatting.Indented

                ' The declaration and the comment become the first two document children, which is
                ' why the reader takes child 2 as the root.
                .WriteStartDocument()
                ' The set name is placed in a comment. If the name contains two consecutive
                ' hyphens, the writer throws, and the error is logged.
                .WriteComment("This Is The " & tsName & " Tetxure Set Data")
                ' Each category element below is opened here, filled by its Write helper and
                ' closed. The helper writes only Folder children, so the nesting stays balanced.
                .WriteStartElement("Texture_Set")

                .WriteStartElement("Airports")

                WriteAirports(myWriter)

                .WriteEndElement()

                .WriteStartElement("Lights")

                WriteLights(myWriter)

                .WriteEndElement()

                .WriteStartElement("Sounds")

                WriteSounds(myWriter)

                .WriteEndElement()

                .WriteStartElement("Cirrus_Clouds")

                WriteCirrus(myWriter)

                .WriteEndElement()

                .WriteStartElement("Solid_Clouds")

                WriteSolid(myWriter)

                .WriteEndElement()

                .WriteStartElement("Roads_And_Rail")

                WriteRoadsAndRail(myWriter)

                .WriteEndElement()

                .WriteStartElement("Sun_And_Moon")

                WriteSunAndMoon(myWriter)

                .WriteEndElement()

                .WriteStartElement("Lightning_And_Flare")

                WriteLightningAndFlare(myWriter)

                .WriteEndElement()

                .WriteStartElement("Sky")

                WriteSky(myWriter)

                .WriteEndElement()

                .WriteStartElement("Water")

                WriteWater(myWriter)

                .WriteEndElement()

                ' Closes Texture_Set. WriteEndDocument then closes anything still open.
                .WriteEndElement()

                .WriteEndDocument()

            End With

            ' Flush and Close run only on success, which is when the file is completed on disk.
            myWriter.Flush()
            myWriter.Close()

        Catch ex As Exception

            FSXE_Error_Logging.LogError(ex.Message, "Create New Set Xml Error!")

        End Try

    End Sub

    ''' <summary>
    ''' Writes one Folder for each airport texture. Each Folder has six children in the fixed order
    ''' Name, directory, sub_directory, variant, destination and Files, and GetFileDetails relies on
    ''' that order.
    ''' </summary>
    Private Shared Sub WriteAirports(ByVal mywriter As XmlTextWriter)

        With mywriter

            ' Name is the key that InstallFile and the pop helpers match on. directory and
            ' sub_directory locate the source under AppPath\Data, and destination is a token that
            ' CopyFile turns into a target folder.
            .WriteStartElement("Folder")
            .WriteElementString("Name", "airport_clutter")
            .WriteElementString("directory", "Airports")
            .WriteElementString("sub_directory", "airport_clutter")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mAirportClutter)
            .WriteElementString("destination", "scenery_world_texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "136b2su1.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "aptsign")
            .WriteElementString("directory", "Airports")
            .WriteElementString("sub_directory", "aptsign")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mAptsign)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "aptsign.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "detail1")
            .WriteElementString("directory", "Airports")
            .WriteElementString("sub_directory", "detail1")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mDetail1)
            .WriteElementString("destination", "scenery_world_texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "detail1.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "runway11")
            .WriteElementString("directory", "Airports")
            .WriteElementString("sub_directory", "runway11")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mRwyConcrete)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "runway11.dds")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "runway12")
            .WriteElementString("directory", "Airports")
            .WriteElementString("sub_directory", "runway12")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mRwyAsphalt)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "runway12.dds")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "runway11_hw")
            .WriteElementString("directory", "Airports")
            .WriteElementString("sub_directory", "runway11_hw")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mRwyConcreteHw)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "runway11_hw.dds")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "runway12_hw")
            .WriteElementString("directory", "Airports")
            .WriteElementString("sub_directory", "runway12_hw")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mRwyAsphaltHw)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "runway12_hw.dds")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "runway_bump")
            .WriteElementString("directory", "Airports")
            .WriteElementString("sub_directory", "runway_bump")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mRwyBump)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "runway_bump.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "runway_marks")
            .WriteElementString("directory", "Airports")
            .WriteElementString("sub_directory", "runway_marks")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mRwyMarks)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "runway_marks.dds")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "taxi_asphalt")
            .WriteElementString("directory", "Airports")
            .WriteElementString("sub_directory", "taxi_asphalt")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mTwyAsphalt)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "taxi_asphalt.dds")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "taxi_concrete")
            .WriteElementString("directory", "Airports")
            .WriteElementString("sub_directory", "taxi_concrete")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mTwyConcrete)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "taxi_concrete.dds")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "taxiway_marks")
            .WriteElementString("directory", "Airports")
            .WriteElementString("sub_directory", "taxiway_marks")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mTwyMarks)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "taxiway_marks.dds")
            .WriteEndElement()
            .WriteEndElement()

        End With

    End Sub

    ''' <summary>
    ''' Writes the three light folders. Their Name and sub_directory values differ for strobe and
    ''' spotlight, because the Name must match the installed file and the switch keys, while
    ''' sub_directory names the folder in the Data tree.
    ''' </summary>
    Private Shared Sub WriteLights(ByVal mywriter As XmlTextWriter)

        With mywriter

            .WriteStartElement("Folder")
            .WriteElementString("Name", "halo")
            .WriteElementString("directory", "Lights")
            .WriteElementString("sub_directory", "halo")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mHalo)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "halo.bmp")
            .WriteEndElement()
            .WriteEndElement()

            ' The sub_directory strobe holds fx_2.bmp, which goes to the effects_texture
            ' destination, that is, FSXPath\Effects\texture.
            .WriteStartElement("Folder")
            .WriteElementString("Name", "fx_2")
            .WriteElementString("directory", "Lights")
            .WriteElementString("sub_directory", "strobe")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mStrobe)
            .WriteElementString("destination", "effects_texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "fx_2.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "spotlight")
            .WriteElementString("directory", "Lights")
            .WriteElementString("sub_directory", "spot")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mSpot)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "spotlight.bmp")
            .WriteEndElement()
            .WriteEndElement()

        End With

    End Sub

    ''' <summary>
    ''' Writes the sound folders. The Files lists name the wave files copied into the Sound\precip
    ''' and Sound\thunder folders.
    ''' </summary>
    Private Shared Sub WriteSounds(ByVal mywriter As XmlTextWriter)

        With mywriter

            .WriteStartElement("Folder")
            .WriteElementString("Name", "precip_cockpit")
            .WriteElementString("directory", "Sounds")
            .WriteElementString("sub_directory", "precip_cockpit")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mCockpitPrecip)
            .WriteElementString("destination", "sound_precip")
            .WriteStartElement("Files")
            ' Eight cockpit precipitation files, four in each of two groups.
            .WriteElementString("Name", "c1prec1.wav")
            .WriteElementString("Name", "c1prec2.wav")
            .WriteElementString("Name", "c1prec3.wav")
            .WriteElementString("Name", "c1prec4.wav")
            .WriteElementString("Name", "c2prec1.wav")
            .WriteElementString("Name", "c2prec2.wav")
            .WriteElementString("Name", "c2prec3.wav")
            .WriteElementString("Name", "c2prec4.wav")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "precip_external")
            .WriteElementString("directory", "Sounds")
            .WriteElementString("sub_directory", "precip_external")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mExternalPrecip)
            .WriteElementString("destination", "sound_precip")
            .WriteStartElement("Files")
            .WriteElementString("Name", "xpreca1.wav")
            .WriteElementString("Name", "xpreca2.wav")
            .WriteElementString("Name", "xpreca3.wav")
            .WriteElementString("Name", "xpreca4.wav")
            .WriteElementString("Name", "xprecg1.wav")
            .WriteElementString("Name", "xprecg2.wav")
            .WriteElementString("Name", "xprecg3.wav")
            .WriteElementString("Name", "xprecg4.wav")
            .WriteEndElement()
            .WriteEndElement()

            ' Forty-five thunder files: numbers 1 to 5 with suffixes a to c, for each of three
            ' prefixes.
            .WriteStartElement("Folder")
            .WriteElementString("Name", "thunderstorm")
            .WriteElementString("directory", "Sounds")
            .WriteElementString("sub_directory", "thunderstorm")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mThunderstorm)
            .WriteElementString("destination", "sound_thunder")
            .WriteStartElement("Files")
            .WriteElementString("Name", "c1thun1a.wav")
            .WriteElementString("Name", "c1thun1b.wav")
            .WriteElementString("Name", "c1thun1c.wav")
            .WriteElementString("Name", "c1thun2a.wav")
            .WriteElementString("Name", "c1thun2b.wav")
            .WriteElementString("Name", "c1thun2c.wav")
            .WriteElementString("Name", "c1thun3a.wav")
            .WriteElementString("Name", "c1thun3b.wav")
            .WriteElementString("Name", "c1thun3c.wav")
            .WriteElementString("Name", "c1thun4a.wav")
            .WriteElementString("Name", "c1thun4b.wav")
            .WriteElementString("Name", "c1thun4c.wav")
            .WriteElementString("Name", "c1thun5a.wav")
            .WriteElementString("Name", "c1thun5b.wav")
            .WriteElementString("Name", "c1thun5c.wav")
            .WriteElementString("Name", "c2thun1a.wav")
            .WriteElementString("Name", "c2thun1b.wav")
            .WriteElementString("Name", "c2thun1c.wav")
            .WriteElementString("Name", "c2thun2a.wav")
            .WriteElementString("Name", "c2thun2b.wav")
            .WriteElementString("Name", "c2thun2c.wav")
            .WriteElementString("Name", "c2thun3a.wav")
            .WriteElementString("Name", "c2thun3b.wav")
            .WriteElementString("Name", "c2thun3c.wav")
            .WriteElementString("Name", "c2thun4a.wav")
            .WriteElementString("Name", "c2thun4b.wav")
            .WriteElementString("Name", "c2thun4c.wav")
            .WriteElementString("Name", "c2thun5a.wav")
            .WriteElementString("Name", "c2thun5b.wav")
            .WriteElementString("Name", "c2thun5c.wav")
            .WriteElementString("Name", "xthun1a.wav")
            .WriteElementString("Name", "xthun1b.wav")
            .WriteElementString("Name", "xthun1c.wav")
            .WriteElementString("Name", "xthun2a.wav")
            .WriteElementString("Name", "xthun2b.wav")
            .WriteElementString("Name", "xthun2c.wav")
            .WriteElementString("Name", "xthun3a.wav")
            .WriteElementString("Name", "xthun3b.wav")
            .WriteElementString("Name", "xthun3c.wav")
            .WriteElementString("Name", "xthun4a.wav")
            .WriteElementString("Name", "xthun4b.wav")
            .WriteElementString("Name", "xthun4c.wav")
            .WriteElementString("Name", "xthun5a.wav")
            .WriteElementString("Name", "xthun5b.wav")
            .WriteElementString("Name", "xthun5c.wav")
            .WriteEndElement()
            .WriteEndElement()

        End With

    End Sub

    ''' <summary>
    ''' Writes the four cirrus cover levels. Each has one base image and three numbered images,
    ''' copied to the Texture folder.
    ''' </summary>
    Private Shared Sub WriteCirrus(ByVal myWriter As XmlTextWriter)

        With myWriter

            .WriteStartElement("Folder")
            .WriteElementString("Name", "cirrus_few")
            .WriteElementString("directory", "Clouds")
            .WriteElementString("sub_directory", "cirrus_few")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mCirrusFew)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "cirrus_few.bmp")
            .WriteElementString("Name", "cirrus_few01.bmp")
            .WriteElementString("Name", "cirrus_few02.bmp")
            .WriteElementString("Name", "cirrus_few03.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "cirrus_scattered")
            .WriteElementString("directory", "Clouds")
            .WriteElementString("sub_directory", "cirrus_scattered")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mCirrusSct)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "cirrus_scattered.bmp")
            .WriteElementString("Name", "cirrus_scattered01.bmp")
            .WriteElementString("Name", "cirrus_scattered02.bmp")
            .WriteElementString("Name", "cirrus_scattered03.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "cirrus_broken")
            .WriteElementString("directory", "Clouds")
            .WriteElementString("sub_directory", "cirrus_broken")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mCirrusBkn)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "cirrus_broken.bmp")
            .WriteElementString("Name", "cirrus_broken01.bmp")
            .WriteElementString("Name", "cirrus_broken02.bmp")
            .WriteElementString("Name", "cirrus_broken03.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "cirrus_overcast")
            .WriteElementString("directory", "Clouds")
            .WriteElementString("sub_directory", "cirrus_overcast")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mCirrusOvc)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "cirrus_overcast.bmp")
            .WriteElementString("Name", "cirrus_overcast01.bmp")
            .WriteElementString("Name", "cirrus_overcast02.bmp")
            .WriteElementString("Name", "cirrus_overcast03.bmp")
            .WriteEndElement()
            .WriteEndElement()

        End With

    End Sub

    ''' <summary>
    ''' The solid cloud folders list only texture.bmp and texture_alpha.bmp. CopyFile never queues
    ''' those names, and InstallFile has no case for these folders, so they are inputs to the
    ''' combined cloud image only.
    ''' </summary>
    Private Shared Sub WriteSolid(ByVal myWriter As XmlTextWriter)

        With myWriter

            .WriteStartElement("Folder")
            .WriteElementString("Name", "stratus")
            .WriteElementString("directory", "Clouds")
            .WriteElementString("sub_directory", "stratus")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mStratus)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "texture.bmp")
            .WriteElementString("Name", "texture_alpha.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "wispy")
            .WriteElementString("directory", "Clouds")
            .WriteElementString("sub_directory", "wispy")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mWispy)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "texture.bmp")
            .WriteElementString("Name", "texture_alpha.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "cumulus")
            .WriteElementString("directory", "Clouds")
            .WriteElementString("sub_directory", "cumulus")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mCumulus)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "texture.bmp")
            .WriteElementString("Name", "texture_alpha.bmp")
            .WriteEndElement()
            .WriteEndElement()

        End With

    End Sub

    ''' <summary>
    ''' Writes the road, highway and railroad folders. All of them go to the scenery world texture
    ''' folder.
    ''' </summary>
    Private Shared Sub WriteRoadsAndRail(ByVal mywriter As XmlTextWriter)

        With mywriter

            .WriteStartElement("Folder")
            .WriteElementString("Name", "Road")
            .WriteElementString("directory", "Road_And_Rail")
            .WriteElementString("sub_directory", "Road")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mRoads)
            .WriteElementString("destination", "scenery_world_texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "hiway_1_lane_asphalt_su.bmp")
            .WriteElementString("Name", "hiway_1_lane_su.bmp")
            .WriteElementString("Name", "hiway_2_lane_asphalt_su.bmp")
            .WriteElementString("Name", "hiway_2_lane_su.bmp")
            .WriteElementString("Name", "hiway_4_lane_su.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "Road_Hw")
            .WriteElementString("directory", "Road_And_Rail")
            .WriteElementString("sub_directory", "Road_Hw")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mRoadsHw)
            .WriteElementString("destination", "scenery_world_texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "hiway_1_lane_hw.bmp")
            .WriteElementString("Name", "hiway_2_lane_asphalt_hw.bmp")
            .WriteElementString("Name", "hiway_2_lane_hw.bmp")
            .WriteElementString("Name", "hiway_4_lane_hw.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "Railroad")
            .WriteElementString("directory", "Road_And_Rail")
            .WriteElementString("sub_directory", "Railroad")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mRail)
            .WriteElementString("destination", "scenery_world_texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "railroadsu.bmp")
            .WriteEndElement()
            .WriteEndElement()

        End With

    End Sub

    ''' <summary>
    ''' Writes the sun folder with three images and the moon folder with fifteen phase images plus
    ''' three glow images.
    ''' </summary>
    Private Shared Sub WriteSunAndMoon(ByVal mywriter As XmlTextWriter)

        With mywriter

            .WriteStartElement("Folder")
            .WriteElementString("Name", "Sun")
            .WriteElementString("directory", "Sun_And_Moon")
            .WriteElementString("sub_directory", "Sun")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mSun)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "sunglow.bmp")
            .WriteElementString("Name", "corona1.bmp")
            .WriteElementString("Name", "sun.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "Moon")
            .WriteElementString("directory", "Sun_And_Moon")
            .WriteElementString("sub_directory", "Moon")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mMoon)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "moon1.bmp")
            .WriteElementString("Name", "moon2.bmp")
            .WriteElementString("Name", "moon3.bmp")
            .WriteElementString("Name", "moon4.bmp")
            .WriteElementString("Name", "moon5.bmp")
            .WriteElementString("Name", "moon6.bmp")
            .WriteElementString("Name", "moon7.bmp")
            .WriteElementString("Name", "moon8.bmp")
            .WriteElementString("Name", "moon9.bmp")
            .WriteElementString("Name", "moon10.bmp")
            .WriteElementString("Name", "moon11.bmp")
            .WriteElementString("Name", "moon12.bmp")
            .WriteElementString("Name", "moon13.bmp")
            .WriteElementString("Name", "moon14.bmp")
            .WriteElementString("Name", "moon15.bmp")
            .WriteElementString("Name", "moonglow.bmp")
            .WriteElementString("Name", "moonglow_left.bmp")
            .WriteElementString("Name", "moonglow_right.bmp")
            .WriteEndElement()
            .WriteEndElement()

        End With

    End Sub

    ''' <summary>
    ''' Writes two Folder elements named Lightning that share a source folder but have different
    ''' destinations, effects and effects_texture, followed by the flare folder. A single Name can
    ''' only map to one destination, so the lightning files are split into two entries.
    ''' </summary>
    Private Shared Sub WriteLightningAndFlare(ByVal mywriter As XmlTextWriter)

        With mywriter

            .WriteStartElement("Folder")
            .WriteElementString("Name", "Lightning")
            .WriteElementString("directory", "Lightning_And_Flare")
            .WriteElementString("sub_directory", "Lightning")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mLightning)
            .WriteElementString("destination", "effects")
            .WriteStartElement("Files")
            ' Pads one-digit numbers with a zero. X from 1 to 9 gives fx_cloudlightning01.fx to
            ' fx_cloudlightning09.fx, and X equal to 10 gives fx_cloudlightning10.fx, for ten
            ' files in all.
            Dim X As Integer = 1

            Do Until X > 10

                If X < 10 Then .WriteElementString("Name", "fx_cloudlightning0" & X & ".fx") Else .WriteElementString("Name", "fx_cloudlightning" & X & ".fx")

                X += 1

            Loop

            X = 1

            ' Six more effect files, fx_lightning01.fx to fx_lightning06.fx. The zero is always
            ' added because X never exceeds 6.
            Do Until X > 6

                .WriteElementString("Name", "fx_lightning0" & X & ".fx")

                X += 1

            Loop

            .WriteEndElement()
            .WriteEndElement()

            ' The second Lightning entry lists the two bitmap textures used by those effects,
            ' which are copied to the Effects\texture folder.
            .WriteStartElement("Folder")
            .WriteElementString("Name", "Lightning")
            .WriteElementString("directory", "Lightning_And_Flare")
            .WriteElementString("sub_directory", "Lightning")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mLightning)
            .WriteElementString("destination", "effects_texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "fx_flash.bmp")
            .WriteElementString("Name", "fx_lightning1.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "Flare")
            .WriteElementString("directory", "Lightning_And_Flare")
            .WriteElementString("sub_directory", "Flare")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mFlare)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "flare1.bmp")
            .WriteElementString("Name", "flare2.bmp")
            .WriteElementString("Name", "flare3.bmp")
            .WriteEndElement()
            .WriteEndElement()

        End With

    End Sub

    ''' <summary>
    ''' Writes the four sky folders. Each file name is a time-of-day stage followed by the indices 0
    ''' to 9, which gives 30, 40, 30 and 10 files.
    ''' </summary>
    Private Shared Sub WriteSky(ByVal myWriter As XmlTextWriter)

        With myWriter

            .WriteStartElement("Folder")
            .WriteElementString("Name", "sky_dawn")
            .WriteElementString("directory", "Sky")
            .WriteElementString("sub_directory", "sky_dawn")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mSkyDawn)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "sky_dawn_0.bmp")
            .WriteElementString("Name", "sky_dawn_1.bmp")
            .WriteElementString("Name", "sky_dawn_2.bmp")
            .WriteElementString("Name", "sky_dawn_3.bmp")
            .WriteElementString("Name", "sky_dawn_4.bmp")
            .WriteElementString("Name", "sky_dawn_5.bmp")
            .WriteElementString("Name", "sky_dawn_6.bmp")
            .WriteElementString("Name", "sky_dawn_7.bmp")
            .WriteElementString("Name", "sky_dawn_8.bmp")
            .WriteElementString("Name", "sky_dawn_9.bmp")
            .WriteElementString("Name", "sky_postdawn1_0.bmp")
            .WriteElementString("Name", "sky_postdawn1_1.bmp")
            .WriteElementString("Name", "sky_postdawn1_2.bmp")
            .WriteElementString("Name", "sky_postdawn1_3.bmp")
            .WriteElementString("Name", "sky_postdawn1_4.bmp")
            .WriteElementString("Name", "sky_postdawn1_5.bmp")
            .WriteElementString("Name", "sky_postdawn1_6.bmp")
            .WriteElementString("Name", "sky_postdawn1_7.bmp")
            .WriteElementString("Name", "sky_postdawn1_8.bmp")
            .WriteElementString("Name", "sky_postdawn1_9.bmp")
            .WriteElementString("Name", "sky_predawn2_0.bmp")
            .WriteElementString("Name", "sky_predawn2_1.bmp")
            .WriteElementString("Name", "sky_predawn2_2.bmp")
            .WriteElementString("Name", "sky_predawn2_3.bmp")
            .WriteElementString("Name", "sky_predawn2_4.bmp")
            .WriteElementString("Name", "sky_predawn2_5.bmp")
            .WriteElementString("Name", "sky_predawn2_6.bmp")
            .WriteElementString("Name", "sky_predawn2_7.bmp")
            .WriteElementString("Name", "sky_predawn2_8.bmp")
            .WriteElementString("Name", "sky_predawn2_9.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "sky_day")
            .WriteElementString("directory", "Sky")
            .WriteElementString("sub_directory", "sky_day")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mSkyDay)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "sky_afternoon_0.bmp")
            .WriteElementString("Name", "sky_afternoon_1.bmp")
            .WriteElementString("Name", "sky_afternoon_2.bmp")
            .WriteElementString("Name", "sky_afternoon_3.bmp")
            .WriteElementString("Name", "sky_afternoon_4.bmp")
            .WriteElementString("Name", "sky_afternoon_5.bmp")
            .WriteElementString("Name", "sky_afternoon_6.bmp")
            .WriteElementString("Name", "sky_afternoon_7.bmp")
            .WriteElementString("Name", "sky_afternoon_8.bmp")
            .WriteElementString("Name", "sky_afternoon_9.bmp")
            .WriteElementString("Name", "sky_morning_0.bmp")
            .WriteElementString("Name", "sky_morning_1.bmp")
            .WriteElementString("Name", "sky_morning_2.bmp")
            .WriteElementString("Name", "sky_morning_3.bmp")
            .WriteElementString("Name", "sky_morning_4.bmp")
            .WriteElementString("Name", "sky_morning_5.bmp")
            .WriteElementString("Name", "sky_morning_6.bmp")
            .WriteElementString("Name", "sky_morning_7.bmp")
            .WriteElementString("Name", "sky_morning_8.bmp")
            .WriteElementString("Name", "sky_morning_9.bmp")
            .WriteElementString("Name", "sky_noon_0.bmp")
            .WriteElementString("Name", "sky_noon_1.bmp")
            .WriteElementString("Name", "sky_noon_2.bmp")
            .WriteElementString("Name", "sky_noon_3.bmp")
            .WriteElementString("Name", "sky_noon_4.bmp")
            .WriteElementString("Name", "sky_noon_5.bmp")
            .WriteElementString("Name", "sky_noon_6.bmp")
            .WriteElementString("Name", "sky_noon_7.bmp")
            .WriteElementString("Name", "sky_noon_8.bmp")
            .WriteElementString("Name", "sky_noon_9.bmp")
            .WriteElementString("Name", "sky_presunset1_0.bmp")
            .WriteElementString("Name", "sky_presunset1_1.bmp")
            .WriteElementString("Name", "sky_presunset1_2.bmp")
            .WriteElementString("Name", "sky_presunset1_3.bmp")
            .WriteElementString("Name", "sky_presunset1_4.bmp")
            .WriteElementString("Name", "sky_presunset1_5.bmp")
            .WriteElementString("Name", "sky_presunset1_6.bmp")
            .WriteElementString("Name", "sky_presunset1_7.bmp")
            .WriteElementString("Name", "sky_presunset1_8.bmp")
            .WriteElementString("Name", "sky_presunset1_9.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "sky_dusk")
            .WriteElementString("directory", "Sky")
            .WriteElementString("sub_directory", "sky_dusk")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mSkyDusk)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "sky_postsunset1_0.bmp")
            .WriteElementString("Name", "sky_postsunset1_1.bmp")
            .WriteElementString("Name", "sky_postsunset1_2.bmp")
            .WriteElementString("Name", "sky_postsunset1_3.bmp")
            .WriteElementString("Name", "sky_postsunset1_4.bmp")
            .WriteElementString("Name", "sky_postsunset1_5.bmp")
            .WriteElementString("Name", "sky_postsunset1_6.bmp")
            .WriteElementString("Name", "sky_postsunset1_7.bmp")
            .WriteElementString("Name", "sky_postsunset1_8.bmp")
            .WriteElementString("Name", "sky_postsunset1_9.bmp")
            .WriteElementString("Name", "sky_presunset2_0.bmp")
            .WriteElementString("Name", "sky_presunset2_1.bmp")
            .WriteElementString("Name", "sky_presunset2_2.bmp")
            .WriteElementString("Name", "sky_presunset2_3.bmp")
            .WriteElementString("Name", "sky_presunset2_4.bmp")
            .WriteElementString("Name", "sky_presunset2_5.bmp")
            .WriteElementString("Name", "sky_presunset2_6.bmp")
            .WriteElementString("Name", "sky_presunset2_7.bmp")
            .WriteElementString("Name", "sky_presunset2_8.bmp")
            .WriteElementString("Name", "sky_presunset2_9.bmp")
            .WriteElementString("Name", "sky_sunset_0.bmp")
            .WriteElementString("Name", "sky_sunset_1.bmp")
            .WriteElementString("Name", "sky_sunset_2.bmp")
            .WriteElementString("Name", "sky_sunset_3.bmp")
            .WriteElementString("Name", "sky_sunset_4.bmp")
            .WriteElementString("Name", "sky_sunset_5.bmp")
            .WriteElementString("Name", "sky_sunset_6.bmp")
            .WriteElementString("Name", "sky_sunset_7.bmp")
            .WriteElementString("Name", "sky_sunset_8.bmp")
            .WriteElementString("Name", "sky_sunset_9.bmp")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "sky_night")
            .WriteElementString("directory", "Sky")
            .WriteElementString("sub_directory", "sky_night")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mSkyNight)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "sky_midnight_0.bmp")
            .WriteElementString("Name", "sky_midnight_1.bmp")
            .WriteElementString("Name", "sky_midnight_2.bmp")
            .WriteElementString("Name", "sky_midnight_3.bmp")
            .WriteElementString("Name", "sky_midnight_4.bmp")
            .WriteElementString("Name", "sky_midnight_5.bmp")
            .WriteElementString("Name", "sky_midnight_6.bmp")
            .WriteElementString("Name", "sky_midnight_7.bmp")
            .WriteElementString("Name", "sky_midnight_8.bmp")
            .WriteElementString("Name", "sky_midnight_9.bmp")
            .WriteEndElement()
            .WriteEndElement()

        End With

    End Sub

    ''' <summary>
    ''' Writes the water folders. The wave and reflection lists are fixed, and the colour bands
    ''' build numbered scenery file names in loops, each band covering its own numeric range.
    ''' </summary>
    Private Shared Sub WriteWater(ByVal myWriter As XmlTextWriter)

        With myWriter

            .WriteStartElement("Folder")
            .WriteElementString("Name", "wave")
            .WriteElementString("directory", "Water")
            .WriteElementString("sub_directory", "wave")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mWaterWave)
            .WriteElementString("destination", "texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "OceanHeight20FieldLayer.dds")
            .WriteElementString("Name", "OceanHeight20FieldLayer1.dds")
            .WriteElementString("Name", "OceanHeight20FieldLayer2.dds")
            .WriteElementString("Name", "OceanHeight20FieldLayer3.dds")
            .WriteElementString("Name", "OceanHeight20FieldLayer4.dds")
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "colorInlandBlue")
            .WriteElementString("directory", "Water")
            .WriteElementString("sub_directory", "colorInlandBlue")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mWaterColorInlandBlue)
            .WriteElementString("destination", "scenery_world_texture")
            .WriteStartElement("Files")

            ' The prefix "30" plus iCount gives 301b2su1.bmp through 306b2su1.bmp for the inland
            ' blue band.
            Dim iCount As Integer = 1

            Do Until iCount > 6

                .WriteElementString("Name", "30" & iCount & "b2su1.bmp")
                iCount += 1

            Loop

            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "colorInlandBrown")
            .WriteElementString("directory", "Water")
            .WriteElementString("sub_directory", "colorInlandBrown")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mWaterColorInlandBrown)
            .WriteElementString("destination", "scenery_world_texture")
            .WriteStartElement("Files")

            ' Numbers below 10 take the prefix "30" and the others take "3". So 7 gives
            ' 307b2su1.bmp, and 10 to 12 give 310b2su1.bmp to 312b2su1.bmp, keeping every name to
            ' three digits.
            iCount = 7

            Do Until iCount > 12

                If iCount < 10 Then .WriteElementString("Name", "30" & iCount & "b2su1.bmp") Else .WriteElementString("Name", "3" & iCount & "b2su1.bmp")

                iCount += 1

            Loop

            .WriteEndElement()
            .WriteEndElement()


            .WriteStartElement("Folder")
            .WriteElementString("Name", "colorOceanLow")
            .WriteElementString("directory", "Water")
            .WriteElementString("sub_directory", "colorOceanLow")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mWaterColorOceanLow)
            .WriteElementString("destination", "scenery_world_texture")
            .WriteStartElement("Files")

            ' Numbers 31 to 36 give 331b2su1.bmp to 336b2su1.bmp for the low ocean band.
            iCount = 31

            Do Until iCount > 36

                .WriteElementString("Name", "3" & iCount & "b2su1.bmp")

                iCount += 1

            Loop

            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "colorOceanMed")
            .WriteElementString("directory", "Water")
            .WriteElementString("sub_directory", "colorOceanMed")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mWaterColorOceanMed)
            .WriteElementString("destination", "scenery_world_texture")
            .WriteStartElement("Files")

            ' Numbers 19 to 30 give twelve files, 319b2su1.bmp to 330b2su1.bmp.
            iCount = 19

            Do Until iCount > 30

                .WriteElementString("Name", "3" & iCount & "b2su1.bmp")

                iCount += 1

            Loop

            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "colorOceanHigh")
            .WriteElementString("directory", "Water")
            .WriteElementString("sub_directory", "colorOceanHigh")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mWaterColorOceanHigh)
            .WriteElementString("destination", "scenery_world_texture")
            .WriteStartElement("Files")

            ' Numbers 13 to 18 give 313b2su1.bmp to 318b2su1.bmp for the high ocean band.
            iCount = 13

            Do Until iCount > 18

                .WriteElementString("Name", "3" & iCount & "b2su1.bmp")

                iCount += 1

            Loop

            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "colorTropicalOceanLow")
            .WriteElementString("directory", "Water")
            .WriteElementString("sub_directory", "colorTropicalOceanLow")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mWaterColorTropicalOceanLow)
            .WriteElementString("destination", "scenery_world_texture")
            .WriteStartElement("Files")

            ' Numbers 55 to 59 each get seven files ending su1 to su7, and 60 gets only
            ' 360b2su1.bmp. That is 36 names in all, for example 355b2su1.bmp to 355b2su7.bmp.
            iCount = 55

            Do Until iCount > 60

                If Not iCount = 60 Then

                    Dim cCount As Integer = 1

                    Do Until cCount > 7

                        .WriteElementString("Name", "3" & iCount & "b2su" & cCount & ".bmp")

                        cCount += 1

                    Loop

                Else

                    .WriteElementString("Name", "3" & iCount & "b2su1.bmp")

                End If

                iCount += 1

            Loop

            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "colorTropicalOceanMed")
            .WriteElementString("directory", "Water")
            .WriteElementString("sub_directory", "colorTropicalOceanMed")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mWaterColorTropicalOceanMed)
            .WriteElementString("destination", "scenery_world_texture")
            .WriteStartElement("Files")

            ' Covers numbers 43 to 54. The condition below picks out 48 and 54 for the single-file
            ' form.
            iCount = 43

            Do Until iCount > 54

                ' Numbers 48 and 54 get a single su1 file. The other ten get seven files each, for
                ' 72 names. Number 42 never occurs in this range.
                If Not iCount = 42 And Not iCount = 48 And Not iCount = 54 Then

                    Dim cCount As Integer = 1

                    Do Until cCount > 7

                        .WriteElementString("Name", "3" & iCount & "b2su" & cCount & ".bmp")
                        cCount += 1

                    Loop

                Else

                    .WriteElementString("Name", "3" & iCount & "b2su1.bmp")

                End If

                iCount += 1

            Loop

            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "colorTropicalOceanHigh")
            .WriteElementString("directory", "Water")
            .WriteElementString("sub_directory", "colorTropicalOceanHigh")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mWaterColorTropicalOceanHigh)
            .WriteElementString("destination", "scenery_world_texture")
            .WriteStartElement("Files")

            ' Covers numbers 37 to 42. Of the three numbers in the shared condition, only 42 falls
            ' in this range.
            iCount = 37

            Do Until iCount > 42

                ' Numbers 37 to 41 get seven files each, and 42 gets only 342b2su1.bmp, giving 36
                ' names.
                If Not iCount = 42 And Not iCount = 48 And Not iCount = 54 Then

                    Dim cCount As Integer = 1

                    Do Until cCount > 7

                        .WriteElementString("Name", "3" & iCount & "b2su" & cCount & ".bmp")

                        cCount += 1

                    Loop

                Else

                    .WriteElementString("Name", "3" & iCount & "b2su1.bmp")

                End If

                iCount += 1

            Loop

            .WriteEndElement()
            .WriteEndElement()

            ' The reflection folder lists eleven fixed environment images, copied to the scenery
            ' world texture folder like the colour bands.
            .WriteStartElement("Folder")
            .WriteElementString("Name", "reflection")
            .WriteElementString("directory", "Water")
            .WriteElementString("sub_directory", "reflection")
            .WriteElementString("variant", FSXE_Texture_Set_Props.mWaterReflection)
            .WriteElementString("destination", "scenery_world_texture")
            .WriteStartElement("Files")
            .WriteElementString("Name", "env_dawn.bmp")
            .WriteElementString("Name", "env_dusk.bmp")

            .WriteElementString("Name", "env_highmoon.bmp")
            .WriteElementString("Name", "env_highnoon.bmp")
            .WriteElementString("Name", "env_lowmoon.bmp")
            .WriteElementString("Name", "env_lowsun.bmp")
            .WriteElementString("Name", "env_midsun.bmp")
            .WriteElementString("Name", "env_newmoon.bmp")
            .WriteElementString("Name", "env_overcast.bmp")
            .WriteElementString("Name", "env_postdusk.bmp")
            .WriteElementString("Name", "env_predawn.bmp")
            .WriteEndElement()
            .WriteEndElement()

        End With

    End Sub

End Class
