' Appends timestamped lines to a named file under FSXE_Data_Class.FSXEAppData. LogMessage opens
' that file for appending and hands the writer to Log, which formats and flushes one line.
Imports System.IO

Public Class FSXE_Logging

    Public Shared Sub LogMessage(ByVal message As String, ByVal logname As String)

        Using w As StreamWriter = File.AppendText(FSXE_Data_Class.FSXEAppData & "\" & logname)
            Log(message, w)
            w.Close()
        End Using

    End Sub

    Public Shared Sub Log(ByVal logMessage As String, ByVal w As TextWriter)
        Dim logentry As String = System.DateTime.Now.ToLongTimeString()
        logentry = logentry & " " & System.DateTime.Now.ToLongDateString()
        w.WriteLine(logentry & " - " & logMessage)
        w.Flush()

    End Sub

End Class
