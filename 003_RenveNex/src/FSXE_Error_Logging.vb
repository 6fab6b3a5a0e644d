#Region "Imports"

Imports RenveNex.FSXE_Msg

#End Region

Public Class FSXE_Error_Logging
    'this class logs and handles errors that are thrown when things go wrong
    #Region "Declares"

    Private Shared errMessage As String
    Private Shared errTitle As String
    Private Shared errIcon As eMessageIcon = eMessageIcon.msgError
    Private Shared errButtons As eButtonStyle = eButtonStyle.OkOnly
    Private Shared MsgBox As New FSXE_Msg

    #End Region

    #Region "Public routines"

    ''' <summary>
    ''' Writes to the log before showing the dialog, so the error is recorded even if the dialog
    ''' fails. LogError returns only after the user closes the modal box.
    ''' </summary>
    Public Shared Sub LogError(ByVal message As String, ByVal title As String)
        'this handles the logging of the error and displaying of the error message
        errTitle = title
        ' WriteToLog and ShowErrMsg read these shared fields, so both must be set before either
        ' call.
        errMessage = message
        'first write out to a logfile so that there's a record for future checking
        WriteToLog()
        'then show a message box to let the user know what's happened
        ShowErrMsg()
    End Sub

    #End Region

    #Region "Private routines"

    Private Shared Sub WriteToLog()
        'this writes the error message to the log file
        FSXE_Logging.LogMessage(errMessage, "error_log.txt")
    End Sub

    Private Shared Sub ShowErrMsg()
        'this displays the error message to the user
        MsgBox.Title = errTitle
        ' Only the dialog adds the pointer to the log; the log file gets the bare message.
        MsgBox.Message = errMessage & vbCrLf & "Please see error log for details"
        MsgBox.ButtonStyle = errButtons
        MsgBox.MessageIcon = errIcon
        MsgBox.ShowDialog()
    End Sub

    #End Region

End Class
