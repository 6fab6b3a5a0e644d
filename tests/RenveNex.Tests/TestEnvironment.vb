Imports System.Xml

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests on one UI thread, behind the licence, on a data folder, texture library and
''' simulator folder made in a temp folder.
''' </summary>
Friend Module TestEnvironment
    ''' <summary>
    ''' Hidden form created on the UI thread; its handle ties it to that thread, and every Invoke in
    ''' OnUi goes through it.
    ''' </summary>
    Private host As Form
    ''' <summary>
    ''' Signalled once the host's handle exists, so the first OnUi cannot Invoke before the form can
    ''' take messages.
    ''' </summary>
    Private ReadOnly hostReady As New Threading.ManualResetEvent(False)

    ''' <summary>
    ''' Temp root of the current StartProgram run, deleted and replaced by the next call.
    ''' </summary>
    Public Root As String
    Public SimDir As String
    Public Engine As FSXE_Engine
    ''' <summary>
    ''' Variant names in the order the variants menus list them; the first is the default set's
    ''' name, which a fresh start loads.
    ''' </summary>
    Public ReadOnly Variants() As String = {"X Graphics Default", "Variant B"}

    ''' <summary>
    ''' Runs action on the UI thread and rethrows what it throws.
    ''' </summary>
    Public Sub OnUi(ByVal action As Action)
        ' The first call starts a background STA thread that creates the host, signals hostReady
        ' and runs a message loop with no main form, which serves every later test.
        If host Is Nothing Then
            Dim t As New Threading.Thread(Sub()
                                              host = New Form
                                              ' Reading Handle forces the window to be created on
                                              ' this thread.
                                              Dim h As IntPtr = host.Handle
                                              hostReady.Set()
                                              Application.Run()
                                          End Sub)
            ' At the end of the run the message loop ends before the runtime aborts its thread mid-paint;
            ' the main window then closes with nobody to answer its save prompt.
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                                FSXE_Data_Class.ignoreSave = True
                                                                host.BeginInvoke(New MethodInvoker(AddressOf Application.ExitThread))
                                                                ' The join is capped at ten seconds, so a stuck loop
                                                                ' cannot hold the process open.
                                                                t.Join(10000)
                                                            End Sub
            ' Windows Forms needs a single-threaded apartment; as a background thread the loop
            ' does not keep the process alive on its own.
            t.SetApartmentState(Threading.ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            hostReady.WaitOne()
        End If
        Dim failure As Exception = Nothing
        ' Invoke blocks until action finishes on the UI thread; the exception is caught there,
        ' because otherwise it would surface from the message loop instead of the test.
        host.Invoke(Sub()
                        Try
                            action()
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        ' ExceptionDispatchInfo rethrows on the test's thread with the original stack trace, so
        ' the failure is reported at the line that failed.
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Lets the message loop run until condition holds or the time is up.
    ''' </summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 30) As Boolean
        ' DoEvents every 10 ms keeps this thread's timers and posted calls running while the
        ' caller waits, so it only helps when called on the UI thread; WaitFor(Function() False,
        ' 1) is simply a one-second pump.
        Dim stopAt As Date = Now.AddSeconds(seconds)
        While Not condition() And Now < stopAt
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        ' The condition is checked once more, so a result that came true during the last pass is
        ' still reported.
        Return condition()
    End Function

    ''' <summary>
    ''' Answers every modal dialog that opens while action runs: OK / Yes when yes, otherwise Cancel
    ''' / No; a name box gets typedName. Returns the messages of the dialogs answered.
    ''' </summary>
    Public Function Answering(ByVal yes As Boolean, ByVal action As Action, Optional ByVal typedName As String = Nothing) As List(Of String)
        Dim messages As New List(Of String)
        ' A Windows Forms timer ticks on the UI thread whenever messages are pumped, such as
        ' inside a modal dialog's own loop or a WaitFor, so it can answer dialogs that action
        ' itself opened and is waiting on.
        Dim answerer As New Timer With {.Interval = 50}
        AddHandler answerer.Tick, Sub()
                                      ' OpenForms is copied with ToList, because a button click
                                      ' closes its form and would change the collection during the
                                      ' loop.
                                      For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                          Dim msg As FSXE_Msg = TryCast(f, FSXE_Msg)
                                          If msg IsNot Nothing AndAlso msg.Visible AndAlso msg.Modal Then
                                              messages.Add(msg.Message)
                                              If typedName IsNot Nothing Then msg.txt_NewName.Text = typedName
                                              If yes Then msg.btn_OK.PerformClick() Else msg.btn_Cancel.PerformClick()
                                          End If
                                          ' Whatever yes says, a visible licence entry window is
                                          ' always cancelled.
                                          Dim entry As LicenseEntry = TryCast(f, LicenseEntry)
                                          If entry IsNot Nothing AndAlso entry.Visible Then entry.btn_Cancel.PerformClick()
                                      Next
                                  End Sub
        answerer.Start()
        Try
            action()
        Finally
            answerer.Stop()
            answerer.Dispose()
        End Try
        Return messages
    End Function

    ''' <summary>
    ''' A fresh data folder, texture library (two variants of every texture, with screenshots) and
    ''' simulator folder, then the program's own start behind the licence.
    ''' </summary>
    Public Sub StartProgram(Optional ByVal configure As Action(Of XmlDocument) = Nothing)
        ' The previous main form is disposed, and shared flags that outlive a test (the dirty flag
        ' and the install counter) are reset.
        If FSXE_Engine.mainForm IsNot Nothing Then FSXE_Engine.mainForm.Dispose()
        FSXE_Texture_Set_Props.IsDirty = False
        FSXE_Data_Class.installConfigTrueCount = 0
        ' Each run gets a new GUID-named temp root, after the previous run's folder is deleted.
        If Root IsNot Nothing Then Directory.Delete(Root, True)
        Root = Path.Combine(Path.GetTempPath(), "renvenex-" & Guid.NewGuid().ToString("N"))
        SimDir = Root & "\fsx\"
        FSXE_Data_Class.AppPath = Root & "\app"
        FSXE_Data_Class.FSXEAppData = Root & "\data"
        ' Backups go into the same data folder.
        FSXE_Data_Class.FSXEBackupAppData = FSXE_Data_Class.FSXEAppData
        Directory.CreateDirectory(FSXE_Data_Class.AppPath & "\Data")
        Directory.CreateDirectory(FSXE_Data_Class.FSXEAppData)
        For Each art As String In {"NoScreenSmall.jpg", "NoScreenLarge.jpg"}
            File.Copy(Application.StartupPath & "\Data\" & art, FSXE_Data_Class.AppPath & "\Data\" & art)
        Next
        ' CreateSubKey creates the program's key under the current user, or opens it if it exists,
        ' and closes it at once.
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\HiFi\RenveNex").Close()

        Dim config As New XmlDocument
        ' The config.xml shipped with the tests is the base; FSXPath is pointed at the temp
        ' simulator folder, an FSXAppData entry is added, and configure may edit it before it is
        ' saved where the program reads it.
        config.Load(Application.StartupPath & "\config.xml")
        config.SelectSingleNode("/configuration/appSettings/add[@key='FSXPath']/@value").Value = SimDir
        Dim appData As XmlElement = config.CreateElement("add")
        appData.SetAttribute("key", "FSXAppData")
        appData.SetAttribute("value", Root & "\fsxappdata\")
        config.SelectSingleNode("/configuration/appSettings").AppendChild(appData)
        If configure IsNot Nothing Then configure(config)
        config.Save(FSXE_Data_Class.FSXEAppData & "\config.xml")

        ' The simulator's own files, as backup.xml lists them.
        FSXE_Data_Class.FSXPath = SimDir
        ' CreateXML writes backup.xml; each Name is paired with the Location at the same index,
        ' and a file is written in the matching simulator folder so the initial backup has
        ' something to copy.
        FSXE_Backup.CreateXML()
        Dim backupList As New XmlDocument
        backupList.Load(FSXE_Data_Class.FSXEAppData & "\backup.xml")
        Dim names As XmlNodeList = backupList.GetElementsByTagName("Name")
        Dim locations As XmlNodeList = backupList.GetElementsByTagName("Location")
        For i As Integer = 0 To names.Count - 1
            WriteFile(SimDir & SimFolder(locations(i).InnerText) & names(i).InnerText, "original")
        Next

        ' The texture library: every folder the default set names, in each variant.
        FSXE_FullSetXml.CreateFullSet("Library", True)
        Dim library As New XmlDocument
        library.Load(FSXE_Data_Class.FSXEAppData & "\sets\Library\data.xml")
        For Each folder As XmlNode In library.GetElementsByTagName("Folder")
            For Each variantName As String In Variants
                ' For folder Sky, sub-folder SkyDay and Variant B, this gives
                ' AppPath\Data\Sky\SkyDay\Variant B\. Each such folder gets its files, a
                ' thumbnail, two large screenshots and a preview sound.
                Dim variantDir As String = FSXE_Data_Class.AppPath & "\Data\" & folder("directory").InnerText & "\" & folder("sub_directory").InnerText & "\" & variantName & "\"
                For Each fileName As XmlNode In folder("Files").ChildNodes
                    WriteFile(variantDir & fileName.InnerText, variantName)
                Next
                SmallImage(variantName).Save(Native(variantDir & "screenshots\small\thumb.jpg"))
                SmallImage(variantName).Save(Native(variantDir & "screenshots\large\1.jpg"))
                SmallImage("second").Save(Native(variantDir & "screenshots\large\2.jpg"))
                WriteFile(variantDir & "preview\preview.wav", "wav")
            Next
        Next
        FSXE_Texture_Set_Functions.DeleteSet("Library")

        FSXE_Engine.mSplash = New FSXESplash
        Engine = New FSXE_Engine()
        ' A new splash and engine each run; Answering clicks OK on every message box during the
        ' start.
        Answering(True, Sub() Engine.StartBehindLicence())
    End Sub

    ''' <summary>
    ''' Clicks Install and waits for the install to finish, answering the dialogs it opens.
    ''' </summary>
    Public Function Install() As List(Of String)
        ' fResult is cleared first, so the wait sees this install's result and not an earlier one;
        ' the answerer then stays active for one more second of pumping.
        FSXE_Data_Class.fResult = Nothing
        Return Answering(True, Sub()
                                   FSXE_Engine.mainForm.btn_install.PerformClick()
                                   Assert.True(WaitFor(Function() FSXE_Data_Class.fResult IsNot Nothing))
                                   WaitFor(Function() False, 1)
                               End Sub)
    End Function

    ''' <summary>
    ''' Maps a backup.xml Location value to its folder under the simulator root; any other value
    ''' falls through to Scenery\World\Texture\.
    ''' </summary>
    Public Function SimFolder(ByVal location As String) As String
        Select Case location
            Case "texture" : Return "Texture\"
            Case "effects" : Return "Effects\"
            Case "effects_texture" : Return "Effects\texture\"
            Case "sounds_precip" : Return "Sound\precip\"
            Case "sounds_thunder" : Return "Sound\thunder\"
            Case Else : Return "Scenery\World\Texture\"
        End Select
    End Function

    ''' <summary>
    ''' Swaps backslashes for the platform's separator, so the Windows-style paths built here also
    ''' work elsewhere, and creates the parent folder so the caller can write at once.
    ''' </summary>
    Public Function Native(ByVal windowsPath As String) As String
        Dim result As String = windowsPath.Replace("\"c, Path.DirectorySeparatorChar)
        Directory.CreateDirectory(Path.GetDirectoryName(result))
        Return result
    End Function

    ''' <summary>
    ''' Bitmaps get a real image (the program loads some of them); other files the text.
    ''' </summary>
    Public Sub WriteFile(ByVal windowsPath As String, ByVal text As String)
        ' Files are chosen by extension: .bmp gets a 64 by 64 image, .wav a playable wave, and
        ' anything else the given text.
        If windowsPath.EndsWith(".bmp") Then
            SmallImage(text).Save(Native(windowsPath), Imaging.ImageFormat.Bmp)
        ElseIf windowsPath.EndsWith(".wav") Then
            File.WriteAllBytes(Native(windowsPath), Wave())
        Else
            File.WriteAllText(Native(windowsPath), text)
        End If
    End Sub

    Public Function SmallImage(ByVal text As String) As Bitmap
        Dim image As New Bitmap(64, 64)
        Using g As Graphics = Graphics.FromImage(image)
            ' The alpha byte is forced to fully opaque and the colour comes from the text's hash
            ' code, so the same text gives the same colour within one run.
            g.Clear(Color.FromArgb(text.GetHashCode() Or &HFF000000))
        End Using
        Return image
    End Function

    ''' <summary>
    ''' Builds a minimal PCM wave file. The RIFF size of 36 + 800 counts the WAVE tag, the fmt chunk
    ''' and the data chunk header plus the data. The format is 1 (PCM), one channel, 8000 samples
    ''' and 8000 bytes per second, 1-byte blocks and 8 bits per sample, followed by 800 zero bytes,
    ''' a tenth of a second.
    ''' </summary>
    Private Function Wave() As Byte()
        Dim data As New MemoryStream
        Dim w As New BinaryWriter(data)
        w.Write(Text.Encoding.ASCII.GetBytes("RIFF")) : w.Write(36 + 800) : w.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
        w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(8000) : w.Write(CShort(1)) : w.Write(CShort(8))
        w.Write(Text.Encoding.ASCII.GetBytes("data")) : w.Write(800) : w.Write(New Byte(799) {})
        Return data.ToArray
    End Function
End Module
