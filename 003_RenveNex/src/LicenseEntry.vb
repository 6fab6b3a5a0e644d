''' <summary>
''' The licence key dialog that License.Verify shows until a key is accepted or it is cancelled.
''' </summary>
Public Class LicenseEntry

    ''' <summary>
    ''' The trimmed key after OK; Nothing after Cancel.
    ''' </summary>
    Public ThisKey As String
    ''' <summary>
    ''' True once the user has cancelled, which ends License.Verify's loop.
    ''' </summary>
    Public Cancel As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btn_OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_OK.Click
        ThisKey = txt_key.Text.Trim
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Cancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Cancel, or closing the dialog any other way than OK, cancels the entry.
    ''' </summary>
    Private Sub LicenseEntry_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> DialogResult.OK Then
            ThisKey = Nothing
            Cancel = True
        End If
    End Sub

End Class
