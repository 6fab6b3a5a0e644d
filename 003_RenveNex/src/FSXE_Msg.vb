''' <summary>
''' A dialog form that shows a titled message with an icon, and either buttons or a progress bar,
''' with an optional text box for entering a new name. Callers set the properties before the form
''' loads. Msg_Load then copies the title and message into labels, loads the icon bitmap from the
''' Media folder under the startup path, and calls setUpButtons to lay out the controls. A button
''' click records ButtonDialogResult, and with the text box shown, OK also stores the trimmed text
''' in FSXE_Data_Class.NewName. In progress mode the caller drives updateProgress, which closes the
''' form at 100; Cancel sets Canceled, and with Delayed_Cancel the form stays open showing a waiting
''' message.
''' </summary>
Public Class FSXE_Msg
#Region "Enumerations"
    ''' <summary>
    ''' Only applies when ProgressStyle is False; OkCancel and YesNo share one layout and differ
    ''' only in button captions.
    ''' </summary>
    Public Enum eButtonStyle
        OkOnly = 0
        OkCancel = 1
        YesNo = 2
        None = 3
    End Enum
    ''' <summary>
    ''' YesNo reuses the same two buttons, so Yes reports OK and No reports Cancel.
    ''' </summary>
    Public Enum eResult
        OK = 0
        Cancel = 1
    End Enum
    Public Enum eMessageIcon
        msgInformation = 0
        msgExclamation = 1
        msgQuestion = 2
        msgError = 3
        msgProgress = 4
    End Enum
#End Region
#Region "Private Data Area"
    Private appPath As String
    Private sMessage As String
    Private sTitle As String
    ''' <summary>
    ''' When True, a Cancel click leaves the form open instead of closing it.
    ''' </summary>
    Private sDelayedCancel As Boolean = False
    Private sCancel As Boolean = False
    Private buttons As eButtonStyle = eButtonStyle.OkCancel
    ''' <summary>
    ''' Written only by the button click handlers; until then it holds the enum default, 0, which is
    ''' OK.
    ''' </summary>
    Private sResult As eResult
    Private IconImage As eMessageIcon
    Private bIsProgress As Boolean = False
    Private bIsTextbox As Boolean = False
    Private bCancelRequired As Boolean = False
#End Region
#Region "Public Properties"
    Public Property Message() As String
        Get
            Message = sMessage
        End Get
        Set(ByVal value As String)
            sMessage = value
        End Set
    End Property
    Public Property Title() As String
        Get
            Title = sTitle
        End Get
        Set(ByVal value As String)
            sTitle = value
        End Set
    End Property
    Public Property ButtonStyle() As eButtonStyle
        Get
            ButtonStyle = buttons
        End Get
        Set(ByVal value As eButtonStyle)
            buttons = value
        End Set
    End Property

    Public Property ProgressStyle() As Boolean
        Get
            ProgressStyle = bIsProgress
        End Get
        Set(ByVal value As Boolean)
            bIsProgress = value
        End Set
    End Property

    Public Property TextboxRequired() As Boolean
        Get
            TextboxRequired = bIsTextbox
        End Get
        Set(ByVal value As Boolean)
            bIsTextbox = value
        End Set
    End Property

    ''' <summary>
    ''' Reads OK if the form closed by any path other than a button click, such as updateProgress
    ''' reaching 100.
    ''' </summary>
    ReadOnly Property ButtonDialogResult() As eResult
        Get
            ' see button click events
            ButtonDialogResult = sResult
        End Get
    End Property
    Public Property MessageIcon() As eMessageIcon
        Get
            MessageIcon = IconImage
        End Get
        Set(ByVal value As eMessageIcon)
            IconImage = value
        End Set
    End Property

    Public Property CancelRequired() As Boolean
        Get
            CancelRequired = bCancelRequired
        End Get
        Set(ByVal value As Boolean)
            bCancelRequired = value
        End Set
    End Property

    ''' <summary>
    ''' Set True by a Cancel click and never cleared inside this class, so a reused instance stays
    ''' canceled until the caller resets it.
    ''' </summary>
    Public Property Canceled() As Boolean
        Get
            Canceled = sCancel
        End Get
        Set(ByVal value As Boolean)
            sCancel = value
        End Set
    End Property

    Public Property Delayed_Cancel() As Boolean
        Get
            Delayed_Cancel = sDelayedCancel
        End Get
        Set(ByVal value As Boolean)
            sDelayedCancel = value
        End Set
    End Property
#End Region
#Region "Private Methods"

    ''' <summary>
    ''' Progress mode ignores ButtonStyle entirely. Positions are design coordinates multiplied by
    ''' autoScaleSize, which Msg_Load forces to be nonzero first; with a scale of 2, Cancel lands at
    ''' Left 610, Top 364.
    ''' </summary>
    Private Sub setUpButtons()
        If bIsProgress = False Then
            Select Case buttons
                Case eButtonStyle.OkOnly
                    btn_OK.Text = "OK"
                    pg_bar.Visible = False
                    btn_Cancel.Enabled = False
                    btn_Cancel.Visible = False
                    ' The lone OK button takes the place where Cancel would sit.
                    btn_OK.Left = btn_Cancel.Left
                    ' The text box is visible only when TextboxRequired is True.
                    txt_NewName.Visible = IIf(bIsTextbox = True, True, False)

                Case eButtonStyle.OkCancel
                    btn_OK.Text = "Ok"
                    btn_Cancel.Text = "Cancel"
                    btn_Cancel.TextAlign = ContentAlignment.MiddleCenter
                    btn_Cancel.Left = 305 * FSXE_Data_Class.autoScaleSize
                    btn_Cancel.Top = 182 * FSXE_Data_Class.autoScaleSize
                    pg_bar.Visible = False
                    txt_NewName.Visible = IIf(bIsTextbox = True, True, False)

                Case eButtonStyle.YesNo
                    btn_OK.Text = "Yes"
                    btn_Cancel.Text = "No"
                    btn_Cancel.TextAlign = ContentAlignment.MiddleCenter
                    btn_Cancel.Left = 305 * FSXE_Data_Class.autoScaleSize
                    btn_Cancel.Top = 182 * FSXE_Data_Class.autoScaleSize
                    pg_bar.Visible = False
                    txt_NewName.Visible = IIf(bIsTextbox = True, True, False)

                ' With no buttons, the form can only be closed by the caller or the window itself.
                Case eButtonStyle.None
                    btn_OK.Visible = False
                    btn_Cancel.Visible = False
                    pg_bar.Visible = False
                    txt_NewName.Visible = IIf(bIsTextbox = True, True, False)

            End Select
        Else
            ' OK is hidden, and Cancel is shown higher (151 instead of 182) only when
            ' CancelRequired; the bar starts at 0.
            btn_OK.Visible = False
            If bCancelRequired = True Then
                btn_Cancel.Left = 305 * FSXE_Data_Class.autoScaleSize
                btn_Cancel.Top = 151 * FSXE_Data_Class.autoScaleSize
                btn_Cancel.Enabled = True
            Else
                btn_Cancel.Visible = False
            End If
            pg_bar.Visible = True
            pg_bar.Value = 0
        End If
    End Sub
    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        sResult = eResult.OK

        ' The entered name goes to shared FSXE_Data_Class state before closing. Clearing
        ' bIsTextbox stops a reused instance from showing the text box again.
        If bIsTextbox = True Then

            ' get new file name.  
            FSXE_Data_Class.NewName = txt_NewName.Text.Trim
            bIsTextbox = False

        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' Sets both the result and the Canceled flag. In delayed mode, Update repaints the label
    ''' immediately rather than waiting for the message loop.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        sResult = eResult.Cancel
        sCancel = True
        If sDelayedCancel = True Then
            lbl_Message.Text = "Canceling process... Please wait..."
            lbl_Message.Update()
        Else
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Reads the properties set by the caller, so they must be assigned before the form is shown.
    ''' </summary>
    Private Sub Msg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        appPath = Application.StartupPath
        lbl_Header.Text = sTitle
        lbl_Message.Text = sMessage

        ' get icon
        Select Case IconImage
            Case eMessageIcon.msgInformation
                ' The path is written with backslashes and then converted to the platform
                ' separator; the Bitmap constructor throws if the file is absent.
                pic_Icon.Image = New Bitmap((appPath & "\Media\Information.gif").Replace("\"c, IO.Path.DirectorySeparatorChar))
            Case eMessageIcon.msgExclamation
                pic_Icon.Image = New Bitmap((appPath & "\Media\Exclamation.gif").Replace("\"c, IO.Path.DirectorySeparatorChar))
            Case eMessageIcon.msgError
                pic_Icon.Image = New Bitmap((appPath & "\Media\Error.gif").Replace("\"c, IO.Path.DirectorySeparatorChar))
            Case eMessageIcon.msgProgress
                pic_Icon.Image = New Bitmap((appPath & "\Media\Progress.gif").Replace("\"c, IO.Path.DirectorySeparatorChar))
            Case eMessageIcon.msgQuestion
                pic_Icon.Image = New Bitmap((appPath & "\Media\Question.gif").Replace("\"c, IO.Path.DirectorySeparatorChar))
            ' Any value outside the enum falls back to the information icon.
            Case Else
                pic_Icon.Image = New Bitmap((appPath & "\Media\Information.gif").Replace("\"c, IO.Path.DirectorySeparatorChar))
        End Select

        ' A zero scale would collapse every scaled position to 0, so it defaults to 1.0 before the
        ' layout runs.
        If FSXE_Data_Class.autoScaleSize = 0.0 Then FSXE_Data_Class.autoScaleSize = 1.0
        setUpButtons()
    End Sub
#End Region
#Region "Public Methods"
    ''' <summary>
    ''' value must lie within the bar's Minimum..Maximum, or ProgressBar throws. For example, value
    ''' 40 with msg "Copying" shows "Copying" and then "40% complete" on the next line; Refresh
    ''' repaints both controls synchronously.
    ''' </summary>
    Public Sub updateProgress(ByVal value As Integer, ByVal msg As String)
        pg_bar.Value = value
        lbl_Message.Text = msg & vbCrLf & value & "% complete"
        lbl_Message.Refresh()
        pg_bar.Refresh()
        ' Reaching 100 closes the form automatically.
        If pg_bar.Value = 100 Then
            Me.Close()
        End If
    End Sub
#End Region

End Class
