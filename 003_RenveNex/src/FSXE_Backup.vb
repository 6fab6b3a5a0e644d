' Copies a fixed list of texture, effect and sound files from the folder in
' FSXE_Data_Class.FSXPath into a backup folder under FSXE_Data_Class.FSXEBackupAppData, and copies
' them back again on restore. The list lives in backup.xml as File elements, each with a Name and
' a Location. CreateXML writes that file when backupFiles finds it missing, and backupFiles and
' restoreFiles both read it, pairing the i-th Name with the i-th Location. Each Location value
' picks the matching subfolder on both sides, so the two Select Case blocks must mirror each other
' and the subfolders made for a new backup. Both copy loops report progress, log each file to
' their own log file, and return the string "True" on success or an error message otherwise.
Imports System.Xml
Imports System.IO
''' <summary>
''' Every member is Shared, so the class is used without an instance. Work passes between calls
''' through files on disk: backup.xml, the backups folder tree and the log files.
''' </summary>
Public Class FSXE_Backup
    Private Shared filenames() As String
    Private Shared filelocations() As String

    ' Function to create a backup
    Public Shared Function createBackup(Optional ByVal initialBackup As Boolean = False)
        ' Public entry point for a backup. No return type is declared, so it returns Object: the
        ' string "True" from backupFiles on success, or an error message string, and callers must
        ' test for that exact string. Passing True writes to the fixed initial_backup folder and
        ' reports on the splash screen. The default False writes to a dated folder and shows an
        ' FSXE_Msg progress dialog.
        Try
            Return backupFiles(initialBackup)
        Catch ex As Exception
            ' backupFiles catches its own errors, so this handler only sees exceptions that escape
            ' it, such as one raised while constructing its FSXE_Msg before its Try or one thrown
            ' inside its Catch. The message goes to error_log.txt and is also returned as the
            ' result.
            FSXE_Logging.LogMessage(ex.Message & vbNewLine & vbNewLine & _
            "Please view the error log from the options screen", "error_log.txt")
            Return ex.Message
        End Try
    End Function

    'Function to backup files to a specific location overwritting the files
    Private Shared Function backupFiles(ByVal initialBackup As Boolean) As String
        ' Runs the whole backup in a fixed order. It clears the previous createBackupLog.txt,
        ' makes sure the target folder tree exists, makes sure backup.xml exists, and then copies
        ' each listed file from FSXPath into the subfolder named by its Location, updating
        ' progress after each copy. A failure ends the loop at that file. Files copied before it
        ' stay in the backup folder, and the method returns the error text instead of "True".
        Dim myXMLDoc As New XmlDocument

        'Read the files listed in the xml file, and the associated location
        Dim nodesFileName As XmlNodeList
        Dim nodesFileLocation As XmlNodeList

        Dim backupFilesMax As Integer
        Dim i As Integer
        ' Source path of each copy; strDestFileName below is where that copy is written.
        Dim strFullFileName As String
        Dim strDestFileName As String
        Dim strDirectory As String
        Dim myMsg As New FSXE_Msg
        ' Set before each copy so the Catch can log which file the loop stopped on. It stays
        ' Nothing when the failure happens before the first file, and concatenating Nothing then
        ' adds an empty string to the log line.
        Dim currentFilename As String = Nothing
        Dim percentComplete As Integer
        Try
            ' Deletes the log left by the previous backup run before this run writes its own
            ' entries to it.
            If File.Exists(FSXE_Data_Class.FSXEBackupAppData & "\createBackupLog.txt") Then
                Kill(FSXE_Data_Class.FSXEBackupAppData & "\createBackupLog.txt")
            End If


            ' The parent backups folder is created first because the dated or initial folder is
            ' made inside it, and restoreBackup later looks up backups by name in this same
            ' folder.
            If Not Directory.Exists(FSXE_Data_Class.FSXEBackupAppData & "\backups") Then
                Directory.CreateDirectory(FSXE_Data_Class.FSXEBackupAppData & "\backups")
            End If

            If initialBackup Then
                ' The initial backup always uses the same folder name. Running it again therefore
                ' overwrites the files in that folder rather than keeping a second set.
                strDirectory = FSXE_Data_Class.FSXEBackupAppData & "\backups" & "\initial_backup"
            Else
                ' Dated folder name built from unpadded numbers in day-month-year order: a day of
                ' 5 in month 3 gives backup-5-3- followed by the year. Every backup taken on the
                ' same day lands in the same folder, and because File.Copy is called with
                ' overwrite True, it replaces that day's earlier copies.
                strDirectory = FSXE_Data_Class.FSXEBackupAppData & "\backups" & "\backup-" & DateAndTime.Day(Now()) & "-" & Month(Now()) & "-" & Year(Now())
            End If

            ' The six subfolders are only created together with a new backup folder. If the folder
            ' already exists but one of its subfolders has gone, the File.Copy into it throws and
            ' the Catch ends the backup. These subfolder names are the ones the Select Case below
            ' writes into.
            If Not Directory.Exists(strDirectory) Then
                ' Backup directory for date does not exist, so create the directory
                Directory.CreateDirectory(strDirectory)
                Directory.CreateDirectory(strDirectory & "\scenery_world_texture")
                Directory.CreateDirectory(strDirectory & "\effects")
                Directory.CreateDirectory(strDirectory & "\effects_texture")
                Directory.CreateDirectory(strDirectory & "\texture")
                Directory.CreateDirectory(strDirectory & "\sounds_precip")
                Directory.CreateDirectory(strDirectory & "\sounds_thunder")
            End If


            'Check the backup.xml file exits.  If not created it.
            If Not File.Exists(FSXE_Data_Class.FSXEBackupAppData & "\backup.xml") Then
                ' A missing backup.xml is regenerated from the built-in list. An existing one is
                ' used as it stands, so edits to that file change what gets backed up and
                ' restored.
                CreateXML()
            End If

            myXMLDoc.Load(FSXE_Data_Class.FSXEBackupAppData & "\backup.xml")

            'Get a list of the files to be backed up
            nodesFileName = myXMLDoc.GetElementsByTagName("Name")
            ' GetElementsByTagName returns every Name and every Location element in document
            ' order. Index i of the two lists therefore describes the same File only while each
            ' File holds exactly one of each. If the Location list is shorter,
            ' nodesFileLocation(i) returns Nothing, and reading its InnerText throws into the
            ' Catch.
            nodesFileLocation = myXMLDoc.GetElementsByTagName("Location")

            If initialBackup Then
                ' The initial backup reports on the splash form held by FSXE_Engine.mSplash
                ' instead of opening a dialog. Each change is followed by Refresh so it is painted
                ' straight away while the copy loop keeps running.
                FSXE_Engine.mSplash.lbl_Progress.Visible = True
                FSXE_Engine.mSplash.lbl_Progress.Text = "Carrying out initial backup.  Please Wait.........."
                FSXE_Engine.mSplash.lbl_Progress.Refresh()

                FSXE_Engine.mSplash.pg_splash.Visible = True
                FSXE_Engine.mSplash.pg_splash.Value = 0
                FSXE_Engine.mSplash.pg_splash.Refresh()
            Else
                ' A normal backup shows an FSXE_Msg dialog in its progress style, set to 0 before
                ' the first copy.
                myMsg.Title = "Backing Up FSX Textures"
                myMsg.MessageIcon = FSXE_Msg.eMessageIcon.msgProgress
                myMsg.ProgressStyle = True
                myMsg.Show()
                myMsg.Refresh()

                myMsg.updateProgress(0, "Backing Up FSX Textures." & vbNewLine & "Please Wait.............")
            End If

            ' Total used for the percentage. When backup.xml lists no files, the loop body never
            ' runs, so the division by this value never happens.
            backupFilesMax = nodesFileName.Count

            'Loop through listing backing up each one
            For i = 0 To nodesFileName.Count - 1
                ' Recorded before the copy so a failure inside File.Copy is logged against this
                ' file name.
                currentFilename = nodesFileName(i).InnerText
                ' Location picks both the source folder under FSXPath and the backup subfolder.
                ' FSXPath is joined with no separator, so it must already end in a backslash for
                ' these paths to be valid.
                Select Case CType(nodesFileLocation(i).InnerText, String)

                    Case "texture"
                        ' For the Name aptsign.bmp this copies FSXPath & "Texture\aptsign.bmp" to
                        ' strDirectory & "\texture\aptsign.bmp", overwriting any copy already
                        ' there.
                        strFullFileName = FSXE_Data_Class.FSXPath & "Texture\" & nodesFileName(i).InnerText
                        strDestFileName = strDirectory & "\texture\" & nodesFileName(i).InnerText
                        File.Copy(strFullFileName, strDestFileName, True)

                    Case "effects"
                        strFullFileName = FSXE_Data_Class.FSXPath & "Effects\" & nodesFileName(i).InnerText
                        strDestFileName = strDirectory & "\effects\" & nodesFileName(i).InnerText
                        File.Copy(strFullFileName, strDestFileName, True)

                    Case "effects_texture"
                        ' On the source side effects_texture is a folder nested inside Effects,
                        ' while in the backup it is a flat sibling of the effects subfolder.
                        strFullFileName = FSXE_Data_Class.FSXPath & "Effects\texture\" & nodesFileName(i).InnerText
                        strDestFileName = strDirectory & "\effects_texture\" & nodesFileName(i).InnerText
                        File.Copy(strFullFileName, strDestFileName, True)

                    Case "sounds_precip"
                        ' Sources come from Sound\precip under FSXPath, and copies go to the
                        ' sounds_precip subfolder.
                        strFullFileName = FSXE_Data_Class.FSXPath & "Sound\precip\" & nodesFileName(i).InnerText
                        strDestFileName = strDirectory & "\sounds_precip\" & nodesFileName(i).InnerText
                        File.Copy(strFullFileName, strDestFileName, True)

                    Case "sounds_thunder"
                        ' Sources come from Sound\thunder under FSXPath, and copies go to the
                        ' sounds_thunder subfolder.
                        strFullFileName = FSXE_Data_Class.FSXPath & "Sound\thunder\" & nodesFileName(i).InnerText
                        strDestFileName = strDirectory & "\sounds_thunder\" & nodesFileName(i).InnerText
                        File.Copy(strFullFileName, strDestFileName, True)

                    ' Any Location not matched above, including a misspelt one, is treated as
                    ' scenery_world_texture. A typo in backup.xml therefore makes the code look
                    ' for the file under Scenery\World\Texture rather than raising an error about
                    ' the Location.
                    Case Else ' scenery_world_texture
                        strFullFileName = FSXE_Data_Class.FSXPath & "Scenery\World\Texture\" & nodesFileName(i).InnerText
                        strDestFileName = strDirectory & "\scenery_world_texture\" & nodesFileName(i).InnerText
                        File.Copy(strFullFileName, strDestFileName, True)

                End Select

                ' i / backupFilesMax is floating-point division, and the conversion to Integer
                ' rounds to the nearest whole number, with halves going to the even neighbour.
                ' Because i is the zero-based index of the file just copied, the value lags one
                ' file behind. With 8 files the steps are 0, 12, 25, 38, 50, 62, 75 and 88, and
                ' 100 is only set after the loop.
                percentComplete = CType((i / backupFilesMax * 100), Integer)

                ' One log line per copied file, written after the copy. After a failure, the last
                ' name in createBackupLog.txt is the last file that copied successfully.
                FSXE_Logging.LogMessage("Backed Up Texture " & nodesFileName(i).InnerText, "createBackupLog.txt")

                If initialBackup Then
                    FSXE_Engine.mSplash.lbl_Progress.Text = "Carrying out initial backup (" & percentComplete & "%).  Please Wait.........."
                    FSXE_Engine.mSplash.lbl_Progress.Refresh()

                    ' percentComplete stays between 0 and 100 here because i is always below
                    ' backupFilesMax.
                    FSXE_Engine.mSplash.pg_splash.Value = percentComplete
                    FSXE_Engine.mSplash.pg_splash.Refresh()
                Else
                    myMsg.updateProgress(percentComplete, "Backing Up FSX Textures." & vbNewLine & "Please Wait.............")
                End If


            Next i

            ' After the loop both modes jump to 100. On the splash form the label gets a final
            ' text and is then hidden along with the progress bar.
            If initialBackup Then
                FSXE_Engine.mSplash.lbl_Progress.Text = "Processing Water Files (100%).  Please Wait.........."
                FSXE_Engine.mSplash.lbl_Progress.Refresh()

                FSXE_Engine.mSplash.pg_splash.Value = 100
                FSXE_Engine.mSplash.pg_splash.Visible = False

                FSXE_Engine.mSplash.lbl_Progress.Visible = False
            Else
                myMsg.updateProgress(100, "Backing Up FSX Textures." & vbNewLine & "Please Wait.............")
            End If


            ' Reached only when every listed file was copied without an exception.
            FSXE_Logging.LogMessage("Backup successfully completed", "createBackupLog.txt")

            ' Success is the string "True", not a Boolean. Failures return the message text, which
            ' is why createBackup passes this value straight through.
            Return "True"
        Catch ex As Exception

            ' Moves the progress dialog to 100 with a failure text.
            myMsg.updateProgress(100, "Back Up Failed.")

            ' The same text is written to error_log.txt and returned to the caller.
            Dim strError As String = ex.Message & vbNewLine & _
            "Please view the error log from the options screen"

            ' Names the file whose copy threw, or nothing when the failure came before the loop,
            ' for example while loading backup.xml.
            FSXE_Logging.LogMessage("Backed Failed at " & currentFilename, "createBackupLog.txt")

            FSXE_Logging.LogMessage(strError, "error_log.txt")
            Return strError

        End Try
    End Function

    ''' <summary>
    ''' Restores the backup folder named backupName, such as initial_backup or a dated
    ''' backup-day-month-year folder, looked up inside the backups folder. Only the existence of
    ''' that folder is checked here, and restoreFiles does the copying. The result is "True" or a
    ''' message, the same convention as createBackup.
    ''' </summary>
    Public Shared Function restoreBackup(ByVal backupName As String) As String

        Dim myResult As String

        If Directory.Exists(FSXE_Data_Class.FSXEBackupAppData & "\backups\" & backupName) Then
            myResult = restoreFiles(backupName)
        Else
            ' Returned as a plain message without any logging, so error_log.txt records nothing
            ' for a missing folder.
            myResult = "The selected directory cannot be found please select another backup to restore"
        End If
        Return myResult

    End Function

    ''' <summary>
    ''' Copies every file listed in the current backup.xml from the chosen backup folder back into
    ''' FSXPath, overwriting what is there. The list is read at restore time and not from the backup
    ''' folder. A backup taken with a different list can therefore fail on the first entry it lacks.
    ''' Files restored before a failure stay restored.
    ''' </summary>
    Private Shared Function restoreFiles(ByVal backupName As String) As String
        Dim myXMLDoc As New XmlDocument

        'Read the files listed in the xml file, and the associated location
        Dim strFullFileName As String
        Dim strDestFileName As String

        Dim nodesFileName As XmlNodeList
        Dim nodesFileLocation As XmlNodeList

        Dim backupFilesMax As Integer
        Dim i As Integer

        Dim strBackupDir As String
        Dim myMsg As New FSXE_Msg
        ' Holds the file being restored so the Catch can report where the restore stopped.
        Dim currentFilename As String = Nothing
        Dim percentComplete As Integer

        ' backup.xml must already exist here. Unlike backupFiles, this method does not call
        ' CreateXML, so a missing file makes Load throw, and the Catch returns the message.
        Try
            ' Clears the log of the previous restore so restoreBackupLog.txt only holds this run.
            If File.Exists(FSXE_Data_Class.FSXEBackupAppData & "\restoreBackupLog.txt") Then
                Kill(FSXE_Data_Class.FSXEBackupAppData & "\restoreBackupLog.txt")
            End If

            'Load the xml file 
            myXMLDoc.Load(FSXE_Data_Class.FSXEBackupAppData & "\backup.xml")

            'Get a list of the files to be restored
            nodesFileName = myXMLDoc.GetElementsByTagName("Name")
            nodesFileLocation = myXMLDoc.GetElementsByTagName("Location")
            ' Built the same way as the existence check in restoreBackup, so it points at the
            ' folder that check found.
            strBackupDir = FSXE_Data_Class.FSXEBackupAppData & "\backups\" & backupName

            ' Restore always reports through the FSXE_Msg dialog; it has no splash-screen mode.
            myMsg.Title = "Restoring FSX Textures"
            myMsg.MessageIcon = FSXE_Msg.eMessageIcon.msgProgress
            myMsg.ProgressStyle = True
            myMsg.Show()
            myMsg.Refresh()

            myMsg.updateProgress(0, "Restoring FSX Textures." & vbNewLine & "Please Wait.............")

            backupFilesMax = nodesFileName.Count

            'Loop through listing restoring each one
            For i = 0 To nodesFileName.Count - 1

                currentFilename = nodesFileName(i).InnerText


                ' Each case mirrors the matching backup case with source and target swapped. The
                ' path pairs must stay in step with backupFiles, or files are looked for in, or
                ' written to, the wrong folder.
                Select Case CType(nodesFileLocation(i).InnerText, String)

                    Case "texture"
                        strFullFileName = strBackupDir & "\texture\" & nodesFileName(i).InnerText
                        strDestFileName = FSXE_Data_Class.FSXPath & "Texture\" & nodesFileName(i).InnerText
                        ' For aptsign.bmp this copies strBackupDir & "\texture\aptsign.bmp" over
                        ' FSXPath & "Texture\aptsign.bmp".
                        File.Copy(strFullFileName, strDestFileName, True)

                    Case "effects"
                        strDestFileName = FSXE_Data_Class.FSXPath & "Effects\" & nodesFileName(i).InnerText
                        strFullFileName = strBackupDir & "\effects\" & nodesFileName(i).InnerText
                        File.Copy(strFullFileName, strDestFileName, True)

                    Case "effects_texture"
                        strDestFileName = FSXE_Data_Class.FSXPath & "Effects\texture\" & nodesFileName(i).InnerText
                        strFullFileName = strBackupDir & "\effects_texture\" & nodesFileName(i).InnerText
                        File.Copy(strFullFileName, strDestFileName, True)

                    Case "sounds_precip"
                        strDestFileName = FSXE_Data_Class.FSXPath & "Sound\precip\" & nodesFileName(i).InnerText
                        strFullFileName = strBackupDir & "\sounds_precip\" & nodesFileName(i).InnerText
                        File.Copy(strFullFileName, strDestFileName, True)

                    Case "sounds_thunder"
                        strDestFileName = FSXE_Data_Class.FSXPath & "Sound\thunder\" & nodesFileName(i).InnerText
                        strFullFileName = strBackupDir & "\sounds_thunder\" & nodesFileName(i).InnerText
                        File.Copy(strFullFileName, strDestFileName, True)

                    ' As in backupFiles, any unmatched Location is read from scenery_world_texture
                    ' and written to Scenery\World\Texture.
                    Case Else ' scenery_world_texture
                        strDestFileName = FSXE_Data_Class.FSXPath & "Scenery\World\Texture\" & nodesFileName(i).InnerText
                        strFullFileName = strBackupDir & "\scenery_world_texture\" & nodesFileName(i).InnerText
                        File.Copy(strFullFileName, strDestFileName, True)

                End Select
                ' Same lagging percentage as in backupFiles: with 4 files the dialog shows 0, 25,
                ' 50 and 75, and the call after the loop sets 100.
                percentComplete = CType((i / backupFilesMax * 100), Integer)

                myMsg.updateProgress(percentComplete, "Restoring FSX Textures." & vbNewLine & "Please Wait.............")

                ' Written after the copy, so it only lists files that were actually restored.
                FSXE_Logging.LogMessage("Restored texture " & nodesFileName(i).InnerText, "restoreBackupLog.txt")

            Next i

            ' The loop never shows 100 itself; reaching it closes the progress dialog.
            myMsg.updateProgress(100, "Restoring FSX Textures." & vbNewLine & "Please Wait.............")
            ' Reached only when every listed file was copied back.
            FSXE_Logging.LogMessage("Restore of backup " & backupName & " successfully completed", "restoreBackupLog.txt")

            Return "True"
        Catch ex As Exception

            ' Moves the progress dialog to 100 with a failure text, whichever step threw.
            myMsg.updateProgress(100, "Restore Up Failed.")

            Dim strError As String = ex.Message & vbNewLine & _
            "Please view the error log from the options screen"

            ' Names the backup and, through currentFilename, the file whose copy threw. That name
            ' is empty when the failure came before the loop, for example while loading
            ' backup.xml.
            FSXE_Logging.LogMessage("Restore of backup " & _
            backupName & " failed at " & currentFilename, "restoreBackupLog.txt")

            FSXE_Logging.LogMessage(strError, "error_log.txt")
            Return strError

        End Try
    End Function

    ''' <summary>
    ''' Writes backup.xml from scratch: a Backup root holding one File element per file, each with a
    ''' Name child followed by a Location child. The helpers run in a fixed order, and that order
    ''' becomes the order in which both copy loops process files and report progress. In full the
    ''' list holds 451 File entries. The target file is created or overwritten, and its folder must
    ''' already exist, which backupFiles guarantees by creating the backups folder inside it first.
    ''' </summary>
    Public Shared Sub CreateXML()
        ' Passing Nothing as the encoding makes the writer use UTF-8 and leave the encoding
        ' attribute out of the XML declaration.
        Dim xmlwrite As New XmlTextWriter(FSXE_Data_Class.FSXEBackupAppData & "\backup.xml", Nothing) 'constructor

        With xmlwrite
            ' Indentation only affects readability, because both readers find elements by tag
            ' name, not by position in the text.
            .Indentation = 4
            .IndentChar = " "c
            .Formatting = Formatting.Indented

            .WriteStartDocument()
            .WriteComment("This Is A List of required backup files")


            ' Everything written until the matching WriteEndElement becomes a child of Backup.
            ' Each helper must close every File element it opens, or the nesting and the later
            ' Load break.
            .WriteStartElement("Backup")

            ' Helper order sets list order: airport files first and night sky files last.
            writeAirport(xmlwrite)
            writeHighway(xmlwrite)
            WriteLights(xmlwrite)
            writeRailway(xmlwrite)
            writeWater(xmlwrite)
            writeCirrus(xmlwrite)
            writeCumulous_01(xmlwrite)
            WriteSoundsPrecip(xmlwrite)
            WriteSoundsThunder(xmlwrite)
            writeSun(xmlwrite)
            WriteMoon(xmlwrite)
            writeLightning(xmlwrite)
            WriteFlare(xmlwrite)
            WriteSkyDawn(xmlwrite)
            WriteSkyDay(xmlwrite)
            WriteSkyDusk(xmlwrite)
            WriteSkyNight(xmlwrite)

            ' Closes the Backup root opened above.
            .WriteEndElement()


            .WriteEndDocument()
        End With
        ' Flush and Close push the buffered text to disk and release the file, which backupFiles
        ' opens with Load straight after calling this.
        xmlwrite.Flush()
        xmlwrite.Close()
    End Sub

    'Function to write the created elements
    Private Shared Sub writeAirport(ByVal mywriter As XmlTextWriter)

        ' Twelve entries: the first two go to scenery_world_texture and the other ten to texture.
        ' Each entry is written as a File element with Name first and Location second, the pairing
        ' both readers rely on.
        With mywriter
            .WriteStartElement("File")
            .WriteElementString("Name", "136b2su1.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "detail1.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "aptsign.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "taxiway_marks.dds")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "taxi_concrete.dds")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "taxi_asphalt.dds")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "runway_bump.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "runway_marks.dds")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "runway11.dds")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "runway12.dds")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "runway11_hw.dds")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "runway12_hw.dds")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

        End With
    End Sub

    'Function to add light backup files to xml file
    Private Shared Sub WriteLights(ByVal mywriter As XmlTextWriter)

        ' Three entries. fx_2.bmp goes to effects_texture, which is FSXPath & "Effects\texture\"
        ' on the source side, and the other two go to texture.
        With mywriter

            .WriteStartElement("File")
            .WriteElementString("Name", "halo.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_2.bmp")
            .WriteElementString("Location", "effects_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "spotlight.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

        End With
    End Sub

    ''' <summary>
    ''' Sixteen wav entries, all under sounds_precip: four groups of four numbered 1 to 4.
    ''' </summary>
    Private Shared Sub WriteSoundsPrecip(ByVal mywriter As XmlTextWriter)

        With mywriter

            .WriteStartElement("File")
            .WriteElementString("Name", "c1prec1.wav")
            .WriteElementString("Location", "sounds_precip")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1prec2.wav")
            .WriteElementString("Location", "sounds_precip")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1prec3.wav")
            .WriteElementString("Location", "sounds_precip")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1prec4.wav")
            .WriteElementString("Location", "sounds_precip")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2prec1.wav")
            .WriteElementString("Location", "sounds_precip")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2prec2.wav")
            .WriteElementString("Location", "sounds_precip")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2prec3.wav")
            .WriteElementString("Location", "sounds_precip")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2prec4.wav")
            .WriteElementString("Location", "sounds_precip")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xpreca1.wav")
            .WriteElementString("Location", "sounds_precip")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xpreca2.wav")
            .WriteElementString("Location", "sounds_precip")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xpreca3.wav")
            .WriteElementString("Location", "sounds_precip")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xpreca4.wav")
            .WriteElementString("Location", "sounds_precip")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xprecg1.wav")
            .WriteElementString("Location", "sounds_precip")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xprecg2.wav")
            .WriteElementString("Location", "sounds_precip")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xprecg3.wav")
            .WriteElementString("Location", "sounds_precip")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xprecg4.wav")
            .WriteElementString("Location", "sounds_precip")
            .WriteEndElement()

        End With
    End Sub

    ''' <summary>
    ''' Forty-five wav entries under sounds_thunder. There are three prefixes, each with numbers 1
    ''' to 5 and suffixes a, b and c, so 3 times 5 times 3.
    ''' </summary>
    Private Shared Sub WriteSoundsThunder(ByVal mywriter As XmlTextWriter)

        With mywriter

            .WriteStartElement("File")
            .WriteElementString("Name", "c1thun1a.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1thun1b.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1thun1c.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1thun2a.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1thun2b.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1thun2c.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1thun3a.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1thun3b.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1thun3c.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1thun4a.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1thun4b.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1thun4c.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1thun5a.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1thun5b.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c1thun5c.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2thun1a.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2thun1b.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2thun1c.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2thun2a.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2thun2b.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2thun2c.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2thun3a.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2thun3b.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2thun3c.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2thun4a.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2thun4b.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2thun4c.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2thun5a.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2thun5b.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "c2thun5c.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xthun1a.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xthun1b.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xthun1c.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xthun2a.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xthun2b.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xthun2c.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xthun3a.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xthun3b.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xthun3c.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xthun4a.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xthun4b.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xthun4c.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xthun5a.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xthun5b.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "xthun5c.wav")
            .WriteElementString("Location", "sounds_thunder")
            .WriteEndElement()
        End With
    End Sub


    'Function to add highway backup files to xml file
    Private Shared Sub writeHighway(ByVal mywriter As XmlTextWriter)

        ' Nine entries, all under scenery_world_texture.
        With mywriter

            .WriteStartElement("File")
            .WriteElementString("Name", "hiway_4_lane_hw.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "hiway_1_lane_hw.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "hiway_2_lane_hw.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "hiway_2_lane_asphalt_hw.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "hiway_1_lane_asphalt_su.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "hiway_1_lane_su.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "hiway_2_lane_asphalt_su.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "hiway_2_lane_su.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "hiway_4_lane_su.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

        End With
    End Sub

    'Function to add railway backup files to xml file
    Private Shared Sub writeRailway(ByVal mywriter As XmlTextWriter)

        ' A single entry under scenery_world_texture.
        With mywriter

            .WriteStartElement("File")
            .WriteElementString("Name", "railroadsu.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

        End With
    End Sub

    'Function to write the created elements
    Private Shared Sub writeWater(ByVal mywriter As XmlTextWriter)
        ' Produces 196 entries: 60 from the first loop, 120 from the second, then 11 env_ files
        ' under scenery_world_texture and 5 OceanHeight files under texture.
        Dim i As Integer
        Dim j As Integer

        With mywriter

            ' Builds the names 301b2su1.bmp to 360b2su1.bmp. For i below 10 a 0 is inserted so the
            ' number always has three digits: i = 7 gives 307b2su1.bmp, while i = 42 gives
            ' 342b2su1.bmp.
            For i = 1 To 60
                .WriteStartElement("File")
                If i < 10 Then
                    .WriteElementString("Name", "30" & i & "b2su1.bmp")
                Else
                    .WriteElementString("Name", "3" & i & "b2su1.bmp")
                End If
                .WriteElementString("Location", "scenery_world_texture")
                .WriteEndElement()
            Next

            ' Adds variants 2 to 7 for the numbers 337 to 359, skipping 342, 348 and 354. That is
            ' 20 numbers times 6 variants, so 120 entries from 337b2su2.bmp to 359b2su7.bmp. The
            ' first loop already wrote su1 for these numbers, and j starts at 2, so no name is
            ' written twice. No zero padding is needed here because i is at least 37.
            For i = 37 To 59
                If i <> 42 And i <> 48 And i <> 54 Then
                    For j = 2 To 7
                        .WriteStartElement("File")
                        .WriteElementString("Name", "3" & i & "b2su" & j & ".bmp")
                        .WriteElementString("Location", "scenery_world_texture")
                        .WriteEndElement()
                    Next
                End If
            Next
            ' Eleven env_ bitmaps, all under scenery_world_texture.
            .WriteStartElement("File")
            .WriteElementString("Name", "env_dawn.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "env_dusk.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "env_highmoon.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "env_highnoon.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "env_lowmoon.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "env_lowsun.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "env_midsun.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "env_newmoon.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "env_overcast.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "env_postdusk.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "env_predawn.bmp")
            .WriteElementString("Location", "scenery_world_texture")
            .WriteEndElement()

            ' The five OceanHeight files go to texture, unlike the rest of this helper.
            .WriteStartElement("File")
            .WriteElementString("Name", "OceanHeight20FieldLayer.dds")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "OceanHeight20FieldLayer1.dds")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "OceanHeight20FieldLayer2.dds")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "OceanHeight20FieldLayer3.dds")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "OceanHeight20FieldLayer4.dds")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

        End With
    End Sub

    'Function to add cirrus backup files to xml file
    Private Shared Sub writeCirrus(ByVal myWriter As XmlTextWriter)
        ' Sixteen texture entries: four cirrus names, each written plain and with the suffixes 01,
        ' 02 and 03.
        With myWriter
            .WriteStartElement("File")
            .WriteElementString("Name", "cirrus_few.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "cirrus_few01.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "cirrus_few02.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()


            .WriteStartElement("File")
            .WriteElementString("Name", "cirrus_few03.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "cirrus_broken.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "cirrus_broken01.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "cirrus_broken02.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "cirrus_broken03.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "cirrus_scattered.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "cirrus_scattered01.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "cirrus_scattered02.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "cirrus_scattered03.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "cirrus_overcast.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "cirrus_overcast01.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "cirrus_overcast02.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "cirrus_overcast03.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()
        End With
    End Sub

    'Function to add cumulous 01 backup files to xml file
    Private Shared Sub writeCumulous_01(ByVal myWriter As XmlTextWriter)
        ' A single texture entry.
        With myWriter

            .WriteStartElement("File")
            .WriteElementString("Name", "cumulus01.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

        End With
    End Sub

    'Function to write the created elements
    Private Shared Sub writeSun(ByVal mywriter As XmlTextWriter)
        ' Three texture entries.
        With mywriter
            .WriteStartElement("File")
            .WriteElementString("Name", "sunglow.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "corona1.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "sun.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()
        End With
    End Sub

    'Function to write the created elements
    Private Shared Sub WriteMoon(ByVal myWriter As XmlTextWriter)
        ' Eighteen texture entries: moon1.bmp to moon15.bmp with no zero padding, so moon9.bmp is
        ' followed by moon10.bmp, then the three moonglow files.
        Dim i As Integer

        With myWriter

            For i = 1 To 15
                .WriteStartElement("File")
                .WriteElementString("Name", "moon" & i & ".bmp")
                .WriteElementString("Location", "texture")
                .WriteEndElement()
            Next

            .WriteStartElement("File")
            .WriteElementString("Name", "moonglow.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "moonglow_left.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "moonglow_right.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()
        End With
    End Sub



    'Function to add lightning backup files to xml file
    Private Shared Sub writeLightning(ByVal mywriter As XmlTextWriter)

        ' Eighteen entries: sixteen .fx files under effects, which is FSXPath & "Effects\",
        ' followed by two bitmaps under effects_texture.
        With mywriter
            .WriteStartElement("File")
            .WriteElementString("Name", "fx_cloudlightning01.fx")
            .WriteElementString("Location", "effects")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_cloudlightning02.fx")
            .WriteElementString("Location", "effects")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_cloudlightning03.fx")
            .WriteElementString("Location", "effects")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_cloudlightning04.fx")
            .WriteElementString("Location", "effects")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_cloudlightning05.fx")
            .WriteElementString("Location", "effects")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_cloudlightning06.fx")
            .WriteElementString("Location", "effects")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_cloudlightning07.fx")
            .WriteElementString("Location", "effects")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_cloudlightning08.fx")
            .WriteElementString("Location", "effects")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_cloudlightning09.fx")
            .WriteElementString("Location", "effects")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_cloudlightning10.fx")
            .WriteElementString("Location", "effects")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_lightning01.fx")
            .WriteElementString("Location", "effects")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_lightning02.fx")
            .WriteElementString("Location", "effects")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_lightning03.fx")
            .WriteElementString("Location", "effects")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_lightning04.fx")
            .WriteElementString("Location", "effects")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_lightning05.fx")
            .WriteElementString("Location", "effects")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_lightning06.fx")
            .WriteElementString("Location", "effects")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_lightning1.bmp")
            .WriteElementString("Location", "effects_texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "fx_flash.bmp")
            .WriteElementString("Location", "effects_texture")
            .WriteEndElement()
        End With
    End Sub

    ''' <summary>
    ''' Three texture entries, flare1.bmp to flare3.bmp.
    ''' </summary>
    Private Shared Sub WriteFlare(ByVal myWriter As XmlTextWriter)

        With myWriter

            .WriteStartElement("File")
            .WriteElementString("Name", "flare1.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "flare2.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()

            .WriteStartElement("File")
            .WriteElementString("Name", "flare3.bmp")
            .WriteElementString("Location", "texture")
            .WriteEndElement()
        End With

    End Sub

    ''' <summary>
    ''' Thirty texture entries from three loops of ten. For each prefix the suffix runs from 0 to 9,
    ''' giving sky_dawn_0.bmp to sky_dawn_9.bmp, and the same for sky_postdawn1_ and sky_predawn2_.
    ''' </summary>
    Private Shared Sub WriteSkyDawn(ByVal myWriter As XmlTextWriter)
        Dim i As Integer
        With myWriter
            For i = 0 To 9
                .WriteStartElement("File")
                .WriteElementString("Name", "sky_dawn_" & i & ".bmp")
                .WriteElementString("Location", "texture")
                .WriteEndElement()
            Next
            For i = 0 To 9
                .WriteStartElement("File")
                .WriteElementString("Name", "sky_postdawn1_" & i & ".bmp")
                .WriteElementString("Location", "texture")
                .WriteEndElement()
            Next
            For i = 0 To 9
                .WriteStartElement("File")
                .WriteElementString("Name", "sky_predawn2_" & i & ".bmp")
                .WriteElementString("Location", "texture")
                .WriteEndElement()
            Next
        End With
    End Sub

    ''' <summary>
    ''' Forty texture entries: the prefixes sky_afternoon_, sky_morning_, sky_noon_ and
    ''' sky_presunset1_, each with the suffixes 0 to 9.
    ''' </summary>
    Private Shared Sub WriteSkyDay(ByVal myWriter As XmlTextWriter)
        Dim i As Integer
        With myWriter
            For i = 0 To 9
                .WriteStartElement("File")
                .WriteElementString("Name", "sky_afternoon_" & i & ".bmp")
                .WriteElementString("Location", "texture")
                .WriteEndElement()
            Next
            For i = 0 To 9
                .WriteStartElement("File")
                .WriteElementString("Name", "sky_morning_" & i & ".bmp")
                .WriteElementString("Location", "texture")
                .WriteEndElement()
            Next
            For i = 0 To 9
                .WriteStartElement("File")
                .WriteElementString("Name", "sky_noon_" & i & ".bmp")
                .WriteElementString("Location", "texture")
                .WriteEndElement()
            Next
            For i = 0 To 9
                .WriteStartElement("File")
                .WriteElementString("Name", "sky_presunset1_" & i & ".bmp")
                .WriteElementString("Location", "texture")
                .WriteEndElement()
            Next
        End With
    End Sub

    ''' <summary>
    ''' Thirty texture entries: the prefixes sky_postsunset1_, sky_presunset2_ and sky_sunset_, each
    ''' with the suffixes 0 to 9.
    ''' </summary>
    Private Shared Sub WriteSkyDusk(ByVal myWriter As XmlTextWriter)
        Dim i As Integer
        With myWriter
            For i = 0 To 9
                .WriteStartElement("File")
                .WriteElementString("Name", "sky_postsunset1_" & i & ".bmp")
                .WriteElementString("Location", "texture")
                .WriteEndElement()
            Next
            For i = 0 To 9
                .WriteStartElement("File")
                .WriteElementString("Name", "sky_presunset2_" & i & ".bmp")
                .WriteElementString("Location", "texture")
                .WriteEndElement()
            Next
            For i = 0 To 9
                .WriteStartElement("File")
                .WriteElementString("Name", "sky_sunset_" & i & ".bmp")
                .WriteElementString("Location", "texture")
                .WriteEndElement()
            Next
        End With
    End Sub
    ''' <summary>
    ''' Ten texture entries, sky_midnight_0.bmp to sky_midnight_9.bmp, which are the last entries
    ''' written to backup.xml and so the last files copied.
    ''' </summary>
    Private Shared Sub WriteSkyNight(ByVal myWriter As XmlTextWriter)
        Dim i As Integer
        With myWriter
            For i = 0 To 9
                .WriteStartElement("File")
                .WriteElementString("Name", "sky_midnight_" & i & ".bmp")
                .WriteElementString("Location", "texture")
                .WriteEndElement()
            Next
        End With
    End Sub


End Class
