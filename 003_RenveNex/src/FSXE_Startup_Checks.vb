' Runs the application's startup housekeeping and loads and saves its settings file. StartupChecks
' first deletes two stale log files. It then has other classes create whatever is missing: the
' weather variants file, the default theme set, backup.xml and the initial backup. After that it
' reads the install config, flags a network FSX path and runs a one-time set-XML update gated by a
' registry value. PopAppSettings copies config.xml's appSettings entries into shared fields on
' FSXE_Data_Class, using defaults for absent keys, and WriteAppSettings writes the same keys back.
' StartupChecks reads FSXAppData and FSXPath, which are the fields PopAppSettings fills.
Imports System.Xml
Imports RenveNex.Hifisim.ImageTransitionControl
Imports Microsoft.Win32

Public Class FSXE_Startup_Checks

    Public Shared Sub StartupChecks()

        'kill error_log if it exists as its not relevant any more
        If IO.File.Exists(FSXE_Data_Class.FSXEAppData & "\error_log.txt") Then
            Kill(FSXE_Data_Class.FSXEAppData & "\error_log.txt")
        End If

        ' The missing-file list log is deleted the same way, so each run starts without the
        ' previous run's list.
        If IO.File.Exists(FSXE_Data_Class.FSXEAppData & "\missingFileListLog.txt") Then
            Kill(FSXE_Data_Class.FSXEAppData & "\missingFileListLog.txt")
        End If

        ' The variants file is generated only when absent, so an existing file is left untouched.
        If Not IO.File.Exists(FSXE_Data_Class.FSXEAppData & "\WxVariants.xml") Then
            FSXE_WxVariants.CreateWxVariantsXml()
        End If

        'check for ASX editor file
        If IO.File.Exists(FSXE_Data_Class.FSXAppData & "asx-wx-info.dat") Then
            FSXE_Data_Class.bASXFileValid = True
        End If

        'Default Set
        FSXE_Logging.LogMessage("Checking Default Theme Exists", "RenveNex_Log.txt")
        CheckDefaultSet()

        'Backup Xml
        FSXE_Logging.LogMessage("Checking Backup Xml Exists", "RenveNex_Log.txt")
        CheckBackupXml()

        'Initial Backup
        FSXE_Logging.LogMessage("Checking Initiall Backup Has Been Carried Out", "RenveNex_Log.txt")
        CheckInitialBackup()

        'Pop Install Props
        FSXE_Logging.LogMessage("Populating Theme Installation Config", "RenveNex_Log.txt")
        FSXE_Install_Config.ReadInstallConfig()

        ' Mid is 1-based, so this tests the first two characters: "\\server\FSX" gives "\\" and
        ' True, while "C:\FSX" gives "C:" and False.
        FSXE_Data_Class.bFSXNonLocal = IIf(Mid(FSXE_Data_Class.FSXPath, 1, 2) = "\\", True, False)

        CheckUpdateValue()
    End Sub
    ''' <summary>
    ''' Runs the set-XML update once per user, keyed on a RunOnce value under HKCU. CreateSubKey
    ''' opens the key or creates it, so it never comes back missing.
    ''' </summary>
    Private Shared Sub CheckUpdateValue()
        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = Registry.CurrentUser.CreateSubKey("Software\HiFi\RenveNex")
        ' A missing value defaults to "True", so a fresh install counts as a first run.
        If regKey.GetValue("RunOnce", "True") = "True" Then
            'run the update_set_xmls routine
            Try
                ' RunOnce is set to "False" only if the update returns normally. If it throws, the
                ' exception is swallowed, the value stays "True" and the update is tried again on
                ' the next start.
                FSXE_FullSetXml.UpdateSetXmls()
                'set RunOnce to false and write out to Registry
                regKey.SetValue("RunOnce", "False")
            Catch ex As Exception
            End Try
        End If
        regKey.Close()
    End Sub
    ''' <summary>
    ''' Rebuilds the default theme set when its data.xml is unusable. A missing folder calls
    ''' CreateFullSet with True. A present folder whose data.xml is missing or 0 bytes calls it with
    ''' False. A non-empty data.xml leaves everything alone.
    ''' </summary>
    Private Shared Sub CheckDefaultSet()

        Dim defaultFolder As String = FSXE_Data_Class.FSXEAppData & "\sets\X Graphics Default"
        Dim defaultDataXml As String = defaultFolder & "\data.xml"

        Dim defaultExists As Boolean = False
        Dim loopCount As Integer = 0

        'if theme exists then check for its xml
        'if not, create it
        'if Not xml, create it
        'if it is 0 bytes then create it

        If IO.Directory.Exists(defaultFolder) Then
            If IO.File.Exists(defaultDataXml) Then
                If New IO.FileInfo(defaultDataXml).Length = 0 Then
                    FSXE_FullSetXml.CreateFullSet("X Graphics Default", False)
                End If
            Else
                FSXE_FullSetXml.CreateFullSet("X Graphics Default", False)
            End If
        Else
            FSXE_FullSetXml.CreateFullSet("X Graphics Default", True)
        End If

    End Sub

    ''' <summary>
    ''' Makes sure the app data folder exists before FSXE_Backup.CreateXML is asked to produce
    ''' backup.xml there.
    ''' </summary>
    Public Shared Sub CheckBackupXml()

        If Not IO.Directory.Exists(FSXE_Data_Class.FSXEAppData) Then
            IO.Directory.CreateDirectory(FSXE_Data_Class.FSXEAppData)
        End If

        If Not IO.File.Exists(FSXE_Data_Class.FSXEAppData & "\backup.xml") Then
            FSXE_Backup.CreateXML()
        End If

    End Sub


    ''' <summary>
    ''' The initial_backup folder acts as the marker. It sits under FSXEBackupAppData, a different
    ''' root from FSXEAppData, and createBackup(True) runs only while that folder is absent.
    ''' </summary>
    Private Shared Sub CheckInitialBackup()

        If Not IO.Directory.Exists(FSXE_Data_Class.FSXEBackupAppData & "\backups\initial_backup") Then
            FSXE_Backup.createBackup(True)
        End If

    End Sub

    ''' <summary>
    ''' Loads config.xml and sets one shared field per key. Load is not guarded, so a missing or
    ''' malformed file throws to the caller. A key that is present but holds text CBool or CInt
    ''' cannot convert also throws, while an absent key falls back to the default in its Else
    ''' branch.
    ''' </summary>
    Public Shared Sub PopAppSettings()

        Dim strKey As String

        Dim _configXml As New Xml.XmlDocument
        Dim configXmlReturn As Xml.XmlNode

        _configXml.Load(FSXE_Data_Class.FSXEAppData & "\config.xml")

        FSXE_Logging.LogMessage("Populating FSX Launch After Theme Install Value", "RenveNex_Log.txt")
        strKey = "LaunchFSXAfterThemeInstall"
        ' The key is wrapped in doubled quotes, giving for example
        ' /configuration/appSettings/add[@key="LaunchFSXAfterThemeInstall"]. The absolute path is
        ' matched from the document root.
        configXmlReturn = _configXml.DocumentElement.SelectSingleNode("/configuration/appSettings/add[@key=""" + strKey + """]")
        If configXmlReturn IsNot Nothing Then
            FSXE_Data_Class.bLaunchFSXAfterThemeInstall = CBool(configXmlReturn.Attributes.GetNamedItem("value").Value)
        Else
            FSXE_Data_Class.bLaunchFSXAfterThemeInstall = False
        End If

        FSXE_Logging.LogMessage("Populating Close On FSX Launch Value", "RenveNex_Log.txt")
        strKey = "CloseOnFSXLaunch"
        configXmlReturn = _configXml.DocumentElement.SelectSingleNode("/configuration/appSettings/add[@key=""" + strKey + """]")
        If configXmlReturn IsNot Nothing Then
            FSXE_Data_Class.bCloseOnFSXLaunch = CBool(configXmlReturn.Attributes.GetNamedItem("value").Value)
        Else
            FSXE_Data_Class.bCloseOnFSXLaunch = False
        End If

        FSXE_Logging.LogMessage("Populating Cloud Output Value", "RenveNex_Log.txt")
        strKey = "CloudOutput"
        configXmlReturn = _configXml.DocumentElement.SelectSingleNode("/configuration/appSettings/add[@key=""" + strKey + """]")
        If configXmlReturn IsNot Nothing Then
            FSXE_Data_Class.cloudOutput = CInt(configXmlReturn.Attributes.GetNamedItem("value").Value)
        Else
            FSXE_Data_Class.cloudOutput = 1
        End If

        FSXE_Logging.LogMessage("Populating Cloud Size Value", "RenveNex_Log.txt")
        strKey = "CloudSize"
        configXmlReturn = _configXml.DocumentElement.SelectSingleNode("/configuration/appSettings/add[@key=""" + strKey + """]")
        If configXmlReturn IsNot Nothing Then
            FSXE_Data_Class.cloudSize = CInt(configXmlReturn.Attributes.GetNamedItem("value").Value)
        Else
            FSXE_Data_Class.cloudSize = 256
        End If

        FSXE_Logging.LogMessage("Populating FSX Path Value", "RenveNex_Log.txt")
        strKey = "FSXPath"
        configXmlReturn = _configXml.DocumentElement.SelectSingleNode("/configuration/appSettings/add[@key=""" + strKey + """]")
        If configXmlReturn IsNot Nothing Then
            ' FSXPath has no Else branch, so an absent key leaves whatever value the field already
            ' held. CurrInstalledSet below behaves the same way.
            FSXE_Data_Class.FSXPath = configXmlReturn.Attributes.GetNamedItem("value").Value
        End If

        FSXE_Logging.LogMessage("Populating FSX Application Data Path Value", "RenveNex_Log.txt")
        strKey = "FSXAppData"
        configXmlReturn = _configXml.DocumentElement.SelectSingleNode("/configuration/appSettings/add[@key=""" + strKey + """]")
        If configXmlReturn IsNot Nothing Then
            FSXE_Data_Class.FSXAppData = configXmlReturn.Attributes.GetNamedItem("value").Value
        Else
            ' The fallback is the roaming ApplicationData folder plus "\FSX\", keeping the
            ' trailing backslash that the ASX file check relies on.
            FSXE_Data_Class.FSXAppData = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\FSX\"
        End If

        FSXE_Logging.LogMessage("Populating Current Installed Theme Value", "RenveNex_Log.txt")
        strKey = "CurrInstalledSet"
        configXmlReturn = _configXml.DocumentElement.SelectSingleNode("/configuration/appSettings/add[@key=""" + strKey + """]")
        If configXmlReturn IsNot Nothing Then
            FSXE_Data_Class.CurrName = configXmlReturn.Attributes.GetNamedItem("value").Value
        End If

        FSXE_Logging.LogMessage("Populating Ignore Save Prompt Value", "RenveNex_Log.txt")
        strKey = "IgnoreSave"
        configXmlReturn = _configXml.DocumentElement.SelectSingleNode("/configuration/appSettings/add[@key=""" + strKey + """]")
        If configXmlReturn IsNot Nothing Then
            FSXE_Data_Class.ignoreSave = CBool(configXmlReturn.Attributes.GetNamedItem("value").Value)
        Else
            FSXE_Data_Class.ignoreSave = False
        End If

        FSXE_Logging.LogMessage("Populating Slide Show Transistion Value", "RenveNex_Log.txt")
        strKey = "SlideshowTransition"
        configXmlReturn = _configXml.DocumentElement.SelectSingleNode("/configuration/appSettings/add[@key=""" + strKey + """]")
        If configXmlReturn Is Nothing Then
            FSXE_Data_Class.transType = TransitionTypes.Fade
        Else
            ' Stored numbers 1 to 5 map to Fade, Iris, Slide, Spin and BarnDoor. Any other number,
            ' such as 0 or 9, falls back to Fade.
            Select Case CInt(configXmlReturn.Attributes.GetNamedItem("value").Value)
                Case 1
                    FSXE_Data_Class.transType = TransitionTypes.Fade
                Case 2
                    FSXE_Data_Class.transType = TransitionTypes.Iris
                Case 3
                    FSXE_Data_Class.transType = TransitionTypes.Slide
                Case 4
                    FSXE_Data_Class.transType = TransitionTypes.Spin
                Case 5
                    FSXE_Data_Class.transType = TransitionTypes.BarnDoor
                Case Else
                    FSXE_Data_Class.transType = TransitionTypes.Fade
            End Select
        End If

        FSXE_Logging.LogMessage("Populating Slide Show Interval Value", "RenveNex_Log.txt")
        strKey = "SlideshowInterval"
        configXmlReturn = _configXml.DocumentElement.SelectSingleNode("/configuration/appSettings/add[@key=""" + strKey + """]")
        If configXmlReturn IsNot Nothing Then
            FSXE_Data_Class.timerInterval = CInt(configXmlReturn.Attributes.GetNamedItem("value").Value)
        Else
            FSXE_Data_Class.timerInterval = 5
        End If
        ' A stored 0 is treated like a missing key and becomes 5. Negative values pass through
        ' unchanged.
        If FSXE_Data_Class.timerInterval = 0 Then
            FSXE_Data_Class.timerInterval = 5
        End If

        _configXml = Nothing

    End Sub

    ''' <summary>
    ''' Writes config.xml with the keys PopAppSettings reads, in the form it reads them.
    ''' </summary>
    Public Shared Sub WriteAppSettings()

        ' Booleans are written with ToString as "True" or "False", which CBool accepts when
        ' PopAppSettings reads them back. The transition is written as the enum's integer value.
        Dim settings As New Dictionary(Of String, String) From {
            {"LaunchFSXAfterThemeInstall", FSXE_Data_Class.bLaunchFSXAfterThemeInstall.ToString},
            {"CloseOnFSXLaunch", FSXE_Data_Class.bCloseOnFSXLaunch.ToString},
            {"CloudOutput", FSXE_Data_Class.cloudOutput.ToString},
            {"CloudSize", FSXE_Data_Class.cloudSize.ToString},
            {"FSXPath", FSXE_Data_Class.FSXPath},
            {"FSXAppData", FSXE_Data_Class.FSXAppData},
            {"CurrInstalledSet", FSXE_Data_Class.CurrName},
            {"IgnoreSave", FSXE_Data_Class.ignoreSave.ToString},
            {"SlideshowTransition", CInt(FSXE_Data_Class.transType).ToString},
            {"SlideshowInterval", FSXE_Data_Class.timerInterval.ToString}}

        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8, and the writer replaces
        ' any existing config.xml.
        Dim myWriter As New XmlTextWriter(FSXE_Data_Class.FSXEAppData & "\config.xml", Nothing)
        With myWriter
            .Formatting = Formatting.Indented
            .WriteStartDocument()
            .WriteStartElement("configuration")
            .WriteStartElement("appSettings")
            ' Each dictionary entry becomes one add element with key and value attributes, the
            ' exact shape PopAppSettings' XPath query looks for.
            For Each setting As KeyValuePair(Of String, String) In settings
                .WriteStartElement("add")
                .WriteAttributeString("key", setting.Key)
                .WriteAttributeString("value", setting.Value)
                .WriteEndElement()
            Next
            ' These two calls close appSettings and then configuration, in reverse order of
            ' opening.
            .WriteEndElement()
            .WriteEndElement()
            .WriteEndDocument()
        End With
        ' Close flushes the writer and releases the file. Without it, config.xml can be left
        ' incomplete or locked.
        myWriter.Close()

    End Sub

    ''' <summary>
    ''' Only forwards to FSXE_Install_Config.ReadInstallConfig. StartupChecks calls that method
    ''' directly rather than through here.
    ''' </summary>
    Private Shared Sub PopInstallProps()

        Call FSXE_Install_Config.ReadInstallConfig()

    End Sub


End Class
