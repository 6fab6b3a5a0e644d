' Builds WxVariants.xml in the application data folder: an indented XML document with one element
' per weather-related category. Each category holds named texture folders, and each folder has a
' VariantList with one variant entry for every subdirectory found under the application's Data
' folder. CreateWxVariantsXml writes the categories in a fixed order and passes the same
' XmlTextWriter to one Write helper per category. Every helper scans its folders and writes each
' variant through WriteDefaults or WriteUpdate, depending on the shared bIsUpdate flag.
' UpdateWxVariantsXml wraps that run: it copies the old file to WxVariantsCopy.xml, sets the flag
' so WriteUpdate carries each variant's six values over from that copy, then deletes the copy and
' clears the flag. If the write fails during an update, the copy is put back over the half-written
' file.
Imports System.IO
Imports System.xml


''' <summary>
''' All members are Shared and no instance state exists, so the mode flag below is a single value
''' for the whole process, seen by every helper during a run.
''' </summary>
Public Class FSXE_WxVariants
    ''' <summary>
    ''' Read by every Write helper and by the error path in CreateWxVariantsXml. It is True only
    ''' between the two assignments in UpdateWxVariantsXml, so a direct call to CreateWxVariantsXml
    ''' writes every variant with defaults and never restores a backup.
    ''' </summary>
    Shared bIsUpdate As Boolean
    Shared valueArray() As Integer
    ''' <summary>
    ''' Rebuilds the file while keeping earlier per-variant values. The backup must exist before
    ''' CreateWxVariantsXml runs, because that method's writer replaces WxVariants.xml as soon as it
    ''' is constructed. WriteUpdate (through popWxTextureArray) and the failure path both read the
    ''' backup by its fixed name.
    ''' </summary>
    Shared Sub UpdateWxVariantsXml()
        ' When no file exists yet there is nothing to back up, so a failed write in this run has
        ' nothing to restore.
        If File.Exists(FSXE_Data_Class.FSXEAppData & "\WxVariants.xml") = True Then
            ' File.Copy is called without the overwrite argument, so it throws if
            ' WxVariantsCopy.xml is already present. That exception leaves this method before
            ' bIsUpdate is set.
            File.Copy(FSXE_Data_Class.FSXEAppData & "\WxVariants.xml", FSXE_Data_Class.FSXEAppData & "\WxVariantsCopy.xml")
        End If
        ' Must be set before CreateWxVariantsXml so the helpers call WriteUpdate instead of
        ' WriteDefaults.
        bIsUpdate = True
        ' Exceptions raised while writing are caught inside CreateWxVariantsXml, so after such a
        ' failure control still returns here and the cleanup below runs.
        CreateWxVariantsXml()
        ' The backup is removed only after the whole write, because WriteUpdate reads it for every
        ' variant and the error path may copy it back.
        If File.Exists(FSXE_Data_Class.FSXEAppData & "\WxVariantsCopy.xml") = True Then
            ' Kill is the Visual Basic runtime statement that deletes files. Removing the copy
            ' here also keeps the non-overwriting File.Copy above from throwing on the next
            ' update.
            Kill(FSXE_Data_Class.FSXEAppData & "\WxVariantsCopy.xml")
        End If

        ' Cleared so that later direct calls to CreateWxVariantsXml produce default values again.
        bIsUpdate = False
    End Sub
    ''' <summary>
    ''' Writes the whole document in one pass with a single writer: the XML declaration, a comment,
    ''' then the root element holding ten category elements in a fixed order, each filled by its
    ''' helper. The category element names are the same strings the helpers pass to WriteUpdate as
    ''' the category, which the backup lookup depends on.
    ''' </summary>
    Shared Sub CreateWxVariantsXml()
        ' Not assigned until the constructor succeeds, so it is still Nothing if the constructor
        ' throws. That is why both the Catch and the Finally check it before closing.
        Dim ThisWriter As XmlTextWriter
        Try
            ' Passing Nothing as the encoding leaves the choice to XmlTextWriter's default.
            ' Opening this path replaces any existing WxVariants.xml, so from here on the previous
            ' content survives only in the backup made by UpdateWxVariantsXml.
            ThisWriter = New XmlTextWriter(FSXE_Data_Class.FSXEAppData & "\WxVariants.xml", Nothing)
            With ThisWriter
                ' Four spaces per nesting level. These settings change only the layout, not the
                ' data read back.
                .Indentation = 4
                .IndentChar = " "c
                .Formatting = System.Xml.Formatting.Indented
                .WriteStartDocument()
                .WriteComment("This Is The Wx Related Variants Xml")
                ' Each category start element is paired with the end element after its helper, and
                ' each helper closes everything it opens. If a helper left an element open, every
                ' later category would end up nested inside it.
                .WriteStartElement("Wx_Related_Variations")
                .WriteStartElement("Airports")
                ' Airports folders are written as Texture elements; every other helper writes
                ' Folder elements, so code that reads this file must accept both names.
                WriteAirports(ThisWriter)
                .WriteEndElement()
                .WriteStartElement("Lights")
                WriteLights(ThisWriter)
                .WriteEndElement()
                .WriteStartElement("Sounds")
                WriteSounds(ThisWriter)
                .WriteEndElement()
                .WriteStartElement("Cirrus_Clouds")
                WriteCirrus(ThisWriter)
                .WriteEndElement()
                .WriteStartElement("Solid_Clouds")
                WriteSolid(ThisWriter)
                .WriteEndElement()
                .WriteStartElement("Road_And_Rail")
                WriteRoadsAndRail(ThisWriter)
                .WriteEndElement()
                .WriteStartElement("Sun_And_Moon")
                WriteSunAndMoon(ThisWriter)
                .WriteEndElement()
                .WriteStartElement("Lightning_And_Flare")
                WriteLightningAndFlare(ThisWriter)
                .WriteEndElement()

                ' Sky is written ninth even though WriteSky is defined before WriteSunAndMoon.
                ' Element order in the file follows these calls, not the order of the method
                ' definitions.
                .WriteStartElement("Sky")
                WriteSky(ThisWriter)
                .WriteEndElement()
                .WriteStartElement("Water")
                WriteWater(ThisWriter)
                .WriteEndElement()

                ' Closes the root Wx_Related_Variations element.
                .WriteEndElement()
                ' WriteEndDocument also closes any element that is still open, so the document is
                ' well formed even if nesting were unbalanced.
                .WriteEndDocument()
            End With
            ' The file is complete on disk only after Close. If an exception occurs, the writer is
            ' closed in Finally.
            ThisWriter.Flush()
        Catch ex As Exception
            ' Only the exception message is logged. The exception is not rethrown, so callers of
            ' this method and of UpdateWxVariantsXml never see it.
            FSXE_Error_Logging.LogError(ex.Message, "Create Wx Variants Xml Error!")
            ' Restores only in update mode and only when a backup exists. A failed plain create
            ' leaves whatever part of the file was already written.
            If bIsUpdate = True AndAlso File.Exists(FSXE_Data_Class.FSXEAppData & "\WxVariantsCopy.xml") = True Then
                ' The writer still holds WxVariants.xml open, so it is closed before the copy.
                ' Without this, File.Copy would find the target file in use; the Finally then
                ' calls Close a second time.
                If ThisWriter IsNot Nothing Then ThisWriter.Close()
                ' Overwrite is True here, unlike the backup copy, so the partial file is replaced
                ' by the previous contents.
                File.Copy(FSXE_Data_Class.FSXEAppData & "\WxVariantsCopy.xml", FSXE_Data_Class.FSXEAppData & "\WxVariants.xml", True)
            End If
        Finally
            ' Runs after both success and failure, flushing and releasing the file.
            If ThisWriter IsNot Nothing Then ThisWriter.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Writes the Airports category: twelve Texture elements, each with a Name and a VariantList
    ''' holding one variant per subdirectory of AppPath\Data\Airports\&lt;name&gt;. The same string
    ''' is used as the Name, the folder to scan and the texture key given to WriteUpdate. Changing
    ''' one without the others breaks the lookup of earlier values.
    ''' </summary>
    Private Shared Sub WriteAirports(ByVal mywriter As XmlTextWriter)
        Dim dInfo As DirectoryInfo
        Dim varName As String
        With mywriter
            .WriteStartElement("Texture")
            ' This Name text is what popWxTextureArray and the props match compare against as the
            ' texture, so it must equal the fourth argument to WriteUpdate below.
            .WriteElementString("Name", "airport_clutter")

            ' GetDirectories throws if this folder is missing. That exception ends the whole
            ' document write and is handled in CreateWxVariantsXml, which restores the backup in
            ' update mode. An existing but empty folder just produces an empty VariantList.
            Dim myInfo As New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Airports\airport_clutter")
            .WriteStartElement("VariantList")
            ' Only immediate subdirectories become variants. Files in the folder are ignored, and
            ' entries are written in the order the file system returns them.
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                ' The flag does not change during a run, so every variant in the document goes
                ' down the same branch.
                If bIsUpdate = True Then
                    ' In update mode the variant keeps its six values from the backup, or takes
                    ' the edited values when it is the variant named by FSXE_Wx_influenced_Props.
                    WriteUpdate(mywriter, varName, "Airports", "airport_clutter")
                Else
                    ' Fresh create: the variant gets 5 in all six fields.
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            ' The first call closes VariantList and the second closes Texture. The same pair
            ' follows every folder in every helper.
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Texture")
            .WriteElementString("Name", "aptsign")

            .WriteStartElement("VariantList")
            ' From this block on, VariantList is opened before the DirectoryInfo is created. The
            ' directory is read only at GetDirectories, so the order makes no difference to the
            ' output.
            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Airports\aptsign")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Airports", "aptsign")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Texture")
            .WriteElementString("Name", "detail1")

            .WriteStartElement("VariantList")
            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Airports\detail1")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Airports", "detail1")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Texture")
            ' runway11 and runway12 and their _hw counterparts are four separate entries, each
            ' scanning its own folder and keeping its own variant values.
            .WriteElementString("Name", "runway11")

            .WriteStartElement("VariantList")
            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Airports\runway11")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Airports", "runway11")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Texture")
            .WriteElementString("Name", "runway12")

            .WriteStartElement("VariantList")
            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Airports\runway12")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Airports", "runway12")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Texture")
            .WriteElementString("Name", "runway11_hw")

            .WriteStartElement("VariantList")
            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Airports\runway11_hw")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Airports", "runway11_hw")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Texture")
            .WriteElementString("Name", "runway12_hw")

            .WriteStartElement("VariantList")
            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Airports\runway12_hw")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Airports", "runway12_hw")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Texture")
            ' Written like the other textures; only the folder and key change.
            .WriteElementString("Name", "runway_bump")

            .WriteStartElement("VariantList")
            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Airports\runway_bump")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Airports", "runway_bump")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Texture")
            .WriteElementString("Name", "runway_marks")

            .WriteStartElement("VariantList")
            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Airports\runway_marks")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Airports", "runway_marks")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Texture")
            .WriteElementString("Name", "taxi_asphalt")

            .WriteStartElement("VariantList")
            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Airports\taxi_asphalt")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Airports", "taxi_asphalt")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Texture")
            .WriteElementString("Name", "taxi_concrete")

            .WriteStartElement("VariantList")
            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Airports\taxi_concrete")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Airports", "taxi_concrete")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Texture")
            .WriteElementString("Name", "taxiway_marks")

            .WriteStartElement("VariantList")
            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Airports\taxiway_marks")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Airports", "taxiway_marks")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
        End With
    End Sub
    ''' <summary>
    ''' Writes the Lights category: three Folder elements read from AppPath\Data\Lights, otherwise
    ''' in the same pattern as WriteAirports.
    ''' </summary>
    Private Shared Sub WriteLights(ByVal mywriter As XmlTextWriter)
        Dim dInfo As DirectoryInfo
        Dim varName As String
        With mywriter
            .WriteStartElement("Folder")
            .WriteElementString("Name", "halo")

            ' Here the DirectoryInfo is created before VariantList is opened, which gives the same
            ' output, as the disk is read only in the loop.
            Dim myInfo As New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Lights\halo")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    ' The category passed is Lights, matching the element CreateWxVariantsXml
                    ' opened around this helper.
                    WriteUpdate(mywriter, varName, "Lights", "halo")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Folder")
            .WriteElementString("Name", "strobe")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Lights\strobe")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Lights", "strobe")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Folder")
            .WriteElementString("Name", "spot")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Lights\spot")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Lights", "spot")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
        End With
    End Sub
    ''' <summary>
    ''' Writes the Sounds category: three Folder elements for the folders under AppPath\Data\Sounds,
    ''' each listing its subdirectories as variants.
    ''' </summary>
    Private Shared Sub WriteSounds(ByVal mywriter As XmlTextWriter)
        Dim dInfo As DirectoryInfo
        Dim varName As String
        With mywriter
            .WriteStartElement("Folder")
            .WriteElementString("Name", "precip_cockpit")

            Dim myInfo As New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Sounds\precip_cockpit")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    ' Each sound folder's variants are looked up in the backup under category
                    ' Sounds and the folder's own name.
                    WriteUpdate(mywriter, varName, "Sounds", "precip_cockpit")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Folder")
            .WriteElementString("Name", "precip_external")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Sounds\precip_external")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Sounds", "precip_external")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Folder")
            .WriteElementString("Name", "thunderstorm")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Sounds\thunderstorm")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Sounds", "thunderstorm")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
        End With
    End Sub
    ''' <summary>
    ''' Writes the Cirrus_Clouds category from four folders under AppPath\Data\Clouds. For three of
    ''' them, the Name written and the texture key differ from the directory scanned. The backup
    ''' lookup and the props match use the Name form, so a rename must keep Name and key equal while
    ''' the path may differ.
    ''' </summary>
    Private Shared Sub WriteCirrus(ByVal myWriter As XmlTextWriter)
        Dim dInfo As DirectoryInfo
        Dim varName As String
        With myWriter
            .WriteStartElement("Folder")
            ' For this first folder, the Name, key and directory name are identical.
            .WriteElementString("Name", "cirrus_few")

            Dim myInfo As New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Clouds\cirrus_few")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Cirrus_Clouds", "cirrus_few")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            ' Name and key are cirrus_sct, while the scan below reads the cirrus_scattered
            ' directory.
            .WriteElementString("Name", "cirrus_sct")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Clouds\cirrus_scattered")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Cirrus_Clouds", "cirrus_sct")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Folder")
            ' Name and key cirrus_bkn, directory cirrus_broken: the same split as above.
            .WriteElementString("Name", "cirrus_bkn")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Clouds\cirrus_broken")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Cirrus_Clouds", "cirrus_bkn")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Folder")
            ' Name and key cirrus_ovc, directory cirrus_overcast.
            .WriteElementString("Name", "cirrus_ovc")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Clouds\cirrus_overcast")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Cirrus_Clouds", "cirrus_ovc")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
        End With
    End Sub
    ''' <summary>
    ''' Writes the Solid_Clouds category. Its three directories also sit under AppPath\Data\Clouds,
    ''' next to the cirrus folders, but are written under their own category element and looked up
    ''' with category Solid_Clouds.
    ''' </summary>
    Private Shared Sub WriteSolid(ByVal myWriter As XmlTextWriter)
        Dim dInfo As DirectoryInfo
        Dim varName As String
        With myWriter
            .WriteStartElement("Folder")
            .WriteElementString("Name", "stratus")

            Dim myInfo As New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Clouds\stratus")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    ' The category key is Solid_Clouds, not the Clouds folder name on disk, so the
                    ' two categories stay separate in the backup lookup.
                    WriteUpdate(myWriter, varName, "Solid_Clouds", "stratus")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Folder")
            .WriteElementString("Name", "wispy")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Clouds\wispy")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Solid_Clouds", "wispy")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "cumulus")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Clouds\cumulus")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Solid_Clouds", "cumulus")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
        End With
    End Sub
    ''' <summary>
    ''' Writes the Road_And_Rail category: Road, Road_Hw and Railroad under
    ''' AppPath\Data\Road_And_Rail. Here the category, folder path and Name all use the same
    ''' spelling.
    ''' </summary>
    Private Shared Sub WriteRoadsAndRail(ByVal mywriter As XmlTextWriter)
        Dim dInfo As DirectoryInfo
        Dim varName As String
        With mywriter
            .WriteStartElement("Folder")
            .WriteElementString("Name", "Road")

            Dim myInfo As New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Road_And_Rail\Road")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    ' The category argument equals the element name opened in CreateWxVariantsXml,
                    ' as in every helper.
                    WriteUpdate(mywriter, varName, "Road_And_Rail", "Road")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "Road_Hw")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Road_And_Rail\Road_Hw")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Road_And_Rail", "Road_Hw")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "Railroad")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Road_And_Rail\Railroad")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Road_And_Rail", "Railroad")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
        End With
    End Sub
    ''' <summary>
    ''' Writes the Sky category: four Folder elements from AppPath\Data\Sky. It is called after
    ''' WriteLightningAndFlare, so this block appears ninth in the file.
    ''' </summary>
    Private Shared Sub WriteSky(ByVal myWriter As XmlTextWriter)
        Dim dInfo As DirectoryInfo
        Dim varName As String
        With myWriter
            .WriteStartElement("Folder")
            .WriteElementString("Name", "sky_dawn")

            Dim myInfo As New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Sky\sky_dawn")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    ' Variants of each sky folder are matched by category Sky and the folder's
                    ' Name.
                    WriteUpdate(myWriter, varName, "Sky", "sky_dawn")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Folder")
            .WriteElementString("Name", "sky_day")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Sky\sky_day")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Sky", "sky_day")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "sky_dusk")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Sky\sky_dusk")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Sky", "sky_dusk")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "sky_night")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Sky\sky_night")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Sky", "sky_night")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
        End With
    End Sub
    ''' <summary>
    ''' Writes the Sun_And_Moon category from the Sun and Moon folders under
    ''' AppPath\Data\Sun_And_Moon.
    ''' </summary>
    Private Shared Sub WriteSunAndMoon(ByVal mywriter As XmlTextWriter)
        Dim dInfo As DirectoryInfo
        Dim varName As String
        With mywriter
            .WriteStartElement("Folder")
            .WriteElementString("Name", "Sun")

            Dim myInfo As New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Sun_And_Moon\Sun")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    ' The texture key here is Sun with a capital letter, exactly as written in
                    ' Name and in the folder path.
                    WriteUpdate(mywriter, varName, "Sun_And_Moon", "Sun")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "Moon")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Sun_And_Moon\Moon")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Sun_And_Moon", "Moon")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

        End With
    End Sub
    ''' <summary>
    ''' Writes the Lightning_And_Flare category from the Lightning and Flare folders under
    ''' AppPath\Data\Lightning_And_Flare.
    ''' </summary>
    Private Shared Sub WriteLightningAndFlare(ByVal mywriter As XmlTextWriter)
        Dim dInfo As DirectoryInfo
        Dim varName As String
        With mywriter
            .WriteStartElement("Folder")
            .WriteElementString("Name", "Lightning")

            Dim myInfo As New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Lightning_And_Flare\Lightning")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    ' Lookups use category Lightning_And_Flare and texture Lightning or Flare.
                    WriteUpdate(mywriter, varName, "Lightning_And_Flare", "Lightning")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Folder")
            .WriteElementString("Name", "Flare")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Lightning_And_Flare\Flare")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(mywriter, varName, "Lightning_And_Flare", "Flare")
                Else
                    WriteDefaults(mywriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

        End With

    End Sub
    ''' <summary>
    ''' Writes the Water category, the largest helper: ten Folder elements from AppPath\Data\Water.
    ''' They cover the wave folder, the inland, ocean and tropical ocean colour folders, and
    ''' reflection. The Name, key and directory are the same string for each.
    ''' </summary>
    Private Shared Sub WriteWater(ByVal myWriter As XmlTextWriter)
        Dim dInfo As DirectoryInfo
        Dim varName As String
        With myWriter
            .WriteStartElement("Folder")
            .WriteElementString("Name", "wave")

            Dim myInfo As New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Water\wave")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    ' Each water folder keeps its earlier values through the backup lookup under
                    ' category Water.
                    WriteUpdate(myWriter, varName, "Water", "wave")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Folder")
            ' The colour folders follow the same three-way naming rule, so the Name text, the path
            ' segment and the key must change together.
            .WriteElementString("Name", "colorInlandBlue")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Water\colorInlandBlue")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Water", "colorInlandBlue")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "colorInlandBrown")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Water\colorInlandBrown")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Water", "colorInlandBrown")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "colorOceanLow")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Water\colorOceanLow")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Water", "colorOceanLow")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "colorOceanMed")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Water\colorOceanMed")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Water", "colorOceanMed")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "colorOceanHigh")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Water\colorOceanHigh")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Water", "colorOceanHigh")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "colorTropicalOceanLow")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Water\colorTropicalOceanLow")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Water", "colorTropicalOceanLow")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "colorTropicalOceanMed")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Water\colorTropicalOceanMed")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Water", "colorTropicalOceanMed")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()

            .WriteStartElement("Folder")
            .WriteElementString("Name", "colorTropicalOceanHigh")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Water\colorTropicalOceanHigh")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Water", "colorTropicalOceanHigh")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
            .WriteStartElement("Folder")
            ' The last Folder of the last category. After it, CreateWxVariantsXml closes Water and
            ' then the root.
            .WriteElementString("Name", "reflection")

            myInfo = New DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\Water\reflection")
            .WriteStartElement("VariantList")
            For Each dInfo In myInfo.GetDirectories
                varName = dInfo.Name
                If bIsUpdate = True Then
                    WriteUpdate(myWriter, varName, "Water", "reflection")
                Else
                    WriteDefaults(myWriter, varName)
                End If
            Next
            myInfo = Nothing
            .WriteEndElement()
            .WriteEndElement()
        End With
    End Sub
    ''' <summary>
    ''' Writes one variant element whose varName is the subdirectory name and whose six weather
    ''' fields are the text 5. The fields are written in the same order as in WriteUpdate, so files
    ''' from both modes have the same layout. Values are stored as strings, so a reader must parse
    ''' them back to numbers.
    ''' </summary>
    Private Shared Sub WriteDefaults(ByVal mywriter As XmlTextWriter, ByVal fldrName As String)
        With mywriter
            ' One variant element per subdirectory; duplicate names cannot occur within one folder
            ' because they come from one directory listing.
            .WriteStartElement("variant")
            .WriteElementString("varName", fldrName)
            .WriteElementString("cloudVal", "5")
            .WriteElementString("surfaceWindVal", "5")
            .WriteElementString("visibilityVal", "5")
            .WriteElementString("aloftWindVal", "5")
            .WriteElementString("snowIntensityVal", "5")
            .WriteElementString("rainIntensityVal", "5")
            .WriteEndElement()
        End With
    End Sub
    ''' <summary>
    ''' Writes one variant element like WriteDefaults, but with values carried over. category is the
    ''' enclosing category element name, texture is the folder's Name, and fldrName is the
    ''' subdirectory name; together they identify the variant. All six locals start at 5, so any
    ''' path that finds nothing still writes default values.
    ''' </summary>
    Private Shared Sub WriteUpdate(ByVal mywriter As XmlTextWriter, ByVal fldrName As String, ByVal category As String, ByVal texture As String)
        Dim wCover As Integer = 5
        Dim wSurface As Integer = 5
        Dim wAloft As Integer = 5
        Dim wVisible As Integer = 5
        Dim wSnow As Integer = 5
        Dim wRain As Integer = 5
        Dim tmpArray() As Integer
        ' When all three trimmed names equal those held in FSXE_Wx_influenced_Props, this is the
        ' variant being changed, and the new values from those properties replace the backup
        ' values. Surrounding spaces are ignored on both sides: a folder named "v1 " matches a
        ' TextureVariant of "v1". The three tests use And, so all are evaluated even after one
        ' fails.
        If fldrName.Trim = FSXE_Wx_influenced_Props.TextureVariant.Trim And category.Trim = FSXE_Wx_influenced_Props.TextureCategory.Trim And texture.Trim = FSXE_Wx_influenced_Props.TextureType.Trim Then
            ' The props are read here in the order cover, surface wind, aloft wind, visibility,
            ' snow, rain. Each value goes straight into the local of the same meaning, so no index
            ' mapping applies on this branch.
            wCover = FSXE_Wx_influenced_Props.CloudCover
            wSurface = FSXE_Wx_influenced_Props.SurfaceWind
            wAloft = FSXE_Wx_influenced_Props.AloftWind
            wVisible = FSXE_Wx_influenced_Props.Visibility
            wSnow = FSXE_Wx_influenced_Props.SnowIntensity
            wRain = FSXE_Wx_influenced_Props.RainIntensity
        Else
            ' Looks up this variant in WxVariantsCopy.xml by category, texture and folder name.
            ' The backup must still exist at this point, which UpdateWxVariantsXml ensures by
            ' deleting it only after the write.
            tmpArray = FSXE_Wx_Influenced.popWxTextureArray(category, texture, fldrName, "WxVariantsCopy.xml")
            ' When no earlier values come back, the six locals keep their starting value, so this
            ' variant is written with the 5 that WriteDefaults uses in every field.
            If tmpArray Is Nothing = False Then
                ' The array order is cover, visibility, surface wind, snow, rain, aloft wind,
                ' which differs from the order the elements are written. For example, {1, 2, 3, 4,
                ' 5, 6} gives cloudVal 1, surfaceWindVal 3, visibilityVal 2, aloftWindVal 6,
                ' snowIntensityVal 4 and rainIntensityVal 5. The array needs at least six
                ' elements, or indexing throws.
                wCover = tmpArray(0)
                wVisible = tmpArray(1)
                wSurface = tmpArray(2)
                wSnow = tmpArray(3)
                wRain = tmpArray(4)
                wAloft = tmpArray(5)

            End If
        End If
        ' Same element names and order as WriteDefaults, so later reads find the same layout
        ' whichever mode wrote the file.
        With mywriter
            .WriteStartElement("variant")
            ' varName is the untrimmed subdirectory name, although the props comparison above
            ' trimmed it.
            .WriteElementString("varName", fldrName)
            .WriteElementString("cloudVal", wCover.ToString)
            .WriteElementString("surfaceWindVal", wSurface.ToString)
            .WriteElementString("visibilityVal", wVisible.ToString)
            .WriteElementString("aloftWindVal", wAloft.ToString)
            .WriteElementString("snowIntensityVal", wSnow.ToString)
            .WriteElementString("rainIntensityVal", wRain.ToString)
            .WriteEndElement()
        End With
    End Sub
End Class
