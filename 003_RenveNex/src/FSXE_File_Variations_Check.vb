' Checks that every variant of every option in the default set's data.xml has its files on disk,
' and returns how many problems were found. CheckFiles resets the shared counter and walks the
' categories, and CheckCategories passes each option node to CheckFilesExist. That method collects
' the variant subfolders and the listed file names, then CheckVariants tests each combination.
' Each gap is written to missingFileListLog.txt and adds one to missingCount.
Imports RenveNex

Public Class FSXE_File_Variations_Check
    ''' <summary>
    ''' Shared by all the helper methods and only meaningful once CheckFiles has returned, since
    ''' each call starts it again from zero.
    ''' </summary>
    Private Shared missingCount As Integer
    Public Shared Function CheckFiles() As Integer
        ' Each check counts its own missing files.
        missingCount = 0
        Dim mSetXML As New Xml.XmlDocument
        mSetXML.Load(FSXE_Data_Class.FSXEAppData & "\sets\X Graphics Default\data.xml")
        Dim catName As String
        ' Takes the third top-level node of the document as the container whose children are the
        ' categories.
        Dim catNode As Xml.XmlNode = mSetXML.ChildNodes(2)
        Dim catCount As Integer = catNode.ChildNodes.Count
        Dim modelNode As Xml.XmlNode
        For q = 0 To catCount - 1
            modelNode = catNode.ChildNodes(q)
            ' Both cloud kinds live under the single Clouds data folder.
            If modelNode.LocalName = "Cirrus_Clouds" Or modelNode.LocalName = "Solid_Clouds" Then
                catName = "Clouds"
            Else
                catName = modelNode.LocalName
            End If
            CheckCategories(modelNode, catName)
        Next
        Return missingCount
    End Function

    Private Shared Sub CheckCategories(ByVal catNode As Xml.XmlNode, ByVal catName As String)
        Dim modelCount As Integer = catNode.ChildNodes.Count
        Dim optNode As Xml.XmlNode
        For q = 0 To modelCount - 1
            optNode = catNode.ChildNodes(q)
            CheckFilesExist(catName, optNode)
        Next
    End Sub

    Private Shared Sub CheckFilesExist(ByVal catName As String, ByVal mNode As Xml.XmlNode)
        'this checks that all files exist, logs any missing files in a text file
        Dim varList() As String
        Dim missingFiles() As String
        Dim textureCat As String
        ' The option's first child names its texture folder, with fx_2 and spotlight mapped to the
        ' folder names strobe and spot.
        If mNode.ChildNodes(0).InnerText = "fx_2" Then
            textureCat = "strobe"
        ElseIf mNode.ChildNodes(0).InnerText = "spotlight" Then
            textureCat = "spot"
        Else
            textureCat = mNode.ChildNodes(0).InnerText
        End If
        ' The data folder is spelled Road_And_Rail, unlike the XML name.
        If catName = "Roads_And_Rail" Then catName = "Road_And_Rail"
        Dim varDir As New IO.DirectoryInfo(FSXE_Data_Class.AppPath & "\Data\" & catName & "\" & textureCat)
        Dim varSub As IO.DirectoryInfo
        Dim varArray() As String
        Dim varCount2 As Integer
        ' A missing folder gives an empty loop, so varArray stays Nothing and CheckVariants checks
        ' nothing for this option.
        For Each varSub In If(varDir.Exists, varDir.GetDirectories, New IO.DirectoryInfo() {})
            ' Grows the array one slot per subfolder, so three variant folders give a
            ' three-element varArray.
            If varCount2 = 0 Then
                ReDim varArray(0)
                varArray(varCount2) = varSub.Name
            Else
                ReDim Preserve varArray(varCount2)
                varArray(varCount2) = varSub.Name
            End If
            varCount2 += 1
        Next
        ' The sixth child lists the file names each variant must contain; with no entries varList
        ' stays Nothing and only the preview or screenshot test runs.
        Dim fileListNode As Xml.XmlNode = mNode.ChildNodes(5)
        For q = 0 To fileListNode.ChildNodes.Count - 1
            If q = 0 Then
                ReDim varList(0)
            Else
                ReDim Preserve varList(q)
            End If
            varList(q) = fileListNode.ChildNodes(q).InnerText
        Next
        CheckVariants(catName, textureCat, varArray, varList, missingFiles)
        ReDim varArray(0)
        varArray = Nothing
        ReDim varList(0)
        varList = Nothing
        fileListNode = Nothing
    End Sub

    Private Shared Sub CheckVariants(ByVal catName As String, ByVal textureCat As String, ByVal varArray() As String, ByVal fileList() As String, ByVal missingFiles() As String)
        ' Declared outside the variant loop, so it is reset after each variant to keep counts from
        ' carrying over.
        Dim screenCount As Integer
        If Not varArray Is Nothing Then
            Dim varCheck As Boolean
            For q = 0 To varArray.Length - 1
                If Not fileList Is Nothing Then
                    For v = 0 To fileList.Length - 1
                        'code to check that file actually exists
                        If Not IO.File.Exists(FSXE_Data_Class.AppPath & "\Data\" & catName & "\" & textureCat & "\" & varArray(q) & "\" & fileList(v)) Then
                            ' Logged as texture folder, variant and file joined by semicolons, one
                            ' entry and one count per missing file.
                            FSXE_Logging.LogMessage("File missing is: " & textureCat & ";" & varArray(q) & ";" & fileList(v), "missingFileListLog.txt")
                            missingCount += 1
                        End If
                    Next
                End If
                ' Sound variants need preview\preview.wav instead of screenshots.
                If catName = "Sounds" Then
                    Dim checkPath As String = FSXE_Data_Class.AppPath & "\Data\" & catName & "\" & textureCat & "\" & varArray(q) & "\preview"
                    'check for the existance of a preview.wav file to check for the preview files
                    If IO.File.Exists(FSXE_Data_Class.AppPath & "\Data\" & catName & "\" & textureCat & "\" & varArray(q) & "\preview\preview.wav") Then
                        varCheck = True
                    Else
                        varCheck = False
                    End If
                    If Not varCheck Then
                        FSXE_Logging.LogMessage("File missing is: " & textureCat & ";" & varArray(q) & ";preview.wav", "missingFileListLog.txt")
                        missingCount += 1
                    End If
                    varCheck = Nothing
                Else
                    Dim checkPath As String = FSXE_Data_Class.AppPath & "\Data\" & catName & "\" & textureCat & "\" & varArray(q) & "\screenshots\large"
                    For Each screenFile As String In If(IO.Directory.Exists(checkPath), IO.Directory.GetFiles(checkPath), New String() {})
                        ' The comparison is case-sensitive, so with a.jpg and b.JPG only one file
                        ' counts and the variant is reported.
                        If Right(screenFile, 3) = "jpg" Then
                            screenCount += 1
                        End If
                    Next
                    ' A variant short of screenshots adds just one to the count, whether it has
                    ' one jpg or none.
                    If screenCount < 2 Then
                        FSXE_Logging.LogMessage("There are less than 2 large screenshots: " & textureCat & ";" & varArray(q), "missingFileListLog.txt")
                        missingCount += 1
                    End If
                    screenCount = Nothing
                End If
            Next
        End If
    End Sub

End Class
