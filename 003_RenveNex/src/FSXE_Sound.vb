' Plays sound file previews in one of two ways: blocking through the winmm PlaySound function, or
' in the background through a single SoundPlayer instance. A new background request stops and
' replaces the previous player, and AsyncPlayStop stops it and releases it.
Imports System.Media

Public Class FSXE_Sound

    Private Declare Auto Function PlaySound Lib "winmm.dll" Alias "PlaySound" (ByVal name As String, ByVal hmod As System.Int32, ByVal flags As System.Int32) As System.Int32
    Private Declare Auto Function PlaySound Lib "winmm.dll" Alias "PlaySound" (ByVal name As Byte(), ByVal hmod As Integer, ByVal flags As Integer) As Integer

    Private Const SND_SYNC As Integer = 0
    Private Const SND_ASYNC As Integer = 1
    Private Const SND_MEMORY As Integer = 4
    Private Const SND_ALIAS As Integer = 65536
    Private Const SND_NODEFAULT As Integer = 2
    Private Const SND_FILENAME As Integer = 131072
    Private Const SND_RESOURCE As Integer = 262148

    Public WithEvents SoundPlayer As System.Media.SoundPlayer = Nothing

    Public Sub PlayPreview(ByVal filename As String)

        Dim ret As System.Int32
        Dim msg As String

        Try
            ' SND_FILENAME treats the string as a file path, and without SND_ASYNC the call
            ' returns only after playback ends; exceptions are logged to error_log.txt.
            ret = PlaySound(filename, 0, SND_FILENAME)
        Catch ex As Exception
            msg = ex.Message
            FSXE_Logging.LogMessage(msg, "error_log.txt")
        End Try

    End Sub

    Public Sub AsyncPlayPreview(ByVal filename As String)

        ' Stopping the previous player keeps only one background preview playing.
        If SoundPlayer IsNot Nothing Then
            SoundPlayer.Stop()
        End If

        SoundPlayer = New System.Media.SoundPlayer(filename)
        ' Play runs in the background, and unlike PlayPreview, exceptions from a missing or
        ' invalid file reach the caller.
        SoundPlayer.Play()

    End Sub

    Public Sub AsyncPlayStop()

        If SoundPlayer IsNot Nothing Then
            SoundPlayer.Stop()
            ' Clearing the field makes the next AsyncPlayPreview skip its Stop call.
            SoundPlayer = Nothing
        End If

    End Sub

End Class
