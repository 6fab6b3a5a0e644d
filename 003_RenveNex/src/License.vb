Imports System
Imports Microsoft.Win32

''' <summary>
''' Checks the licence and stores a valid key in the current user's registry.
''' </summary>
Public Class License
    ''' <summary>
    ''' One shared checker instance is used for every verification in this class.
    ''' </summary>
    Public Shared LC As New LicenseCheck         ' Use the License checking library
    ''' <summary>
    ''' Holds the key from the last Verify call, or Nothing when no key was found or accepted.
    ''' </summary>
    Public Shared Licensekey As String = Nothing ' Holds the License key.

    '------- Verify -------------------------------------------------
    'PURPOSE: Checks the license key from the registry to determine
    '         if the program is licensed and can run.
    '-------------------------------------------------------------------
    Public Shared Function Verify(Optional ByVal ForceExit As Boolean = True) As Boolean

        ' Returns True only when a key passes the check for at least one of the two product
        ' editions.
        Try

            '------------------------------------------------------
            ' Attempt to obtain the license from the registry
            '------------------------------------------------------
            Licensekey = GetLicDetails()             ' Obtain the license from the  registry

            ' GetLicDetails returns Nothing when the subkey or value is missing or reading fails,
            ' so all three cases lead to the entry dialog.
            If Licensekey Is Nothing Then
                '------------------------------------------------------
                ' A license key is not stored in the registry so ask
                ' the user for the license
                '------------------------------------------------------
                Dim License_Enter As New LicenseEntry

                ' Keeps prompting until a key is both accepted and saved, or the user cancels. A
                ' valid key that cannot be saved is treated like an invalid one.
                While Licensekey Is Nothing And License_Enter.Cancel = False

                    With License_Enter
                        .StartPosition = FormStartPosition.CenterScreen
                        .BringToFront()
                        .ShowDialog()
                        Licensekey = .ThisKey               ' Retrieve the user entered key

                        ' Test it against both ASX & FSX - call either a success
                        If LC.Verify_License(Licensekey, LicenseCheck.Product_Name.FSXE) = True _
                        Or LC.Verify_License(Licensekey, LicenseCheck.Product_Name.ASXFSXEBundle) = True Then

                            ' License key exists - write the new license key to the registry

                            If WriteLicDetails(Licensekey) = True Then
                                ' Registry write successful.

                                Dim f As New FSXE_Msg
                                f.StartPosition = FormStartPosition.CenterScreen
                                f.Message = "Thank you!  License key is valid and accepted.  Enjoy using X Graphics!"
                                f.Title = "Success"
                                f.ButtonStyle = FSXE_Msg.eButtonStyle.OkOnly
                                f.MessageIcon = FSXE_Msg.eMessageIcon.msgInformation
                                f.ShowDialog()
                                f.Close()
                                f.Dispose()


                            Else

                                ' License Entry is set as an unsuccessful key so keep trying
                                Licensekey = Nothing

                                ' Resetting the key above keeps the loop running. The label text
                                ' set next is shown when the dialog opens again.
                                System.Media.SystemSounds.Exclamation.Play()

                                .Label1.Text = "There was a problem writing your license key.  Please enter again." & vbCrLf & _
                                              "If this problem persists please contact Brightline Support"

                            End If

                        Else

                            ' License Entry is set as an unsuccessful key so keep trying
                            Licensekey = Nothing

                            ' This takes the same retry path as a failed save, but with a
                            ' different message.
                            System.Media.SystemSounds.Exclamation.Play()

                            .Label1.Text = "This license key is invalid.  Please enter again."

                        End If

                    End With

                End While

                ' The same form is reused for every attempt and disposed only once, after the loop
                ' ends.
                License_Enter.Close()
                License_Enter.Dispose()

            End If

            ' if the license key fails areas of the test, show friendly message.
            If (LC.Verify_License(Licensekey, LicenseCheck.Product_Name.FSXE) = False And _
            LC.Verify_License(Licensekey, LicenseCheck.Product_Name.ASXFSXEBundle) = False) _
            Or Licensekey Is Nothing Then

                ' A key read from the registry is checked here as well, so a stored key that no
                ' longer passes fails. A cancelled entry leaves the key as Nothing and also fails.
                ' ForceExit only decides whether the error message is shown, and both paths return
                ' False.
                If ForceExit = False Then
                    Return False
                Else
                    System.Media.SystemSounds.Exclamation.Play()
                    Dim t As New FSXE_Msg
                    t.StartPosition = FormStartPosition.CenterScreen
                    t.Message = "Your license key is invalid.  Please contact Brightline customer support at support@brightline.example."
                    t.Title = "Invalid"
                    t.ButtonStyle = FSXE_Msg.eButtonStyle.OkOnly
                    t.MessageIcon = FSXE_Msg.eMessageIcon.msgError
                    t.ShowDialog()
                    t.Close()
                    t.Dispose()

                    Return False
                End If
            End If

            Return True

        Catch ex As Exception
            ' If anything goes wrong while checking the license
            FSXE_Logging.LogMessage(ex.Message, "error_log.txt")
            ' Any exception from the registry, the checker or the dialogs ends up here. It always
            ' returns False, whatever the value of ForceExit.
            Dim msg As New FSXE_Msg
            msg.StartPosition = FormStartPosition.CenterScreen
            msg.Message = "There was a problem accessing the registry.  Please contact Brightline customer support at support@brightline.example with error log details."
            msg.Title = "Registry Access Problem"
            msg.ButtonStyle = FSXE_Msg.eButtonStyle.OkOnly
            msg.MessageIcon = FSXE_Msg.eMessageIcon.msgError
            msg.ShowDialog()
            msg.Close()

            msg.Dispose()
            If ForceExit = False Then
                Return False
            Else

                Return False
            End If
        End Try


    End Function

    '------- GetLicDetails -------------------------------------------------
    'PURPOSE: Read the License registry key 
    '-------------------------------------------------------------------
    Private Shared Function GetLicDetails() As String
        ' Returns Nothing when the subkey or value is absent or any error occurs. A stored value
        ' that cannot convert to String also ends here.
        Try

            ' Open Registry Key for reading
            Dim regKey As RegistryKey

            ' The key is opened read-only, so this read never changes the registry.
            regKey = Registry.CurrentUser.OpenSubKey("Software\\HiFi\\RenveNex\\", False)  ' open for reading only

            If Not regKey Is Nothing Then

                ' read the license key from the registry
                GetLicDetails = CType(regKey.GetValue("License"), String)

            Else

                '-----------------------------------------
                ' Could not find the license key in the 
                ' registry
                '-----------------------------------------
                GetLicDetails = Nothing

            End If    'Not regKey  Is Nothing 

        Catch ex As Exception
            GetLicDetails = Nothing

            FSXE_Logging.LogMessage(ex.Message, "error_log.txt")

        End Try

    End Function


    '------- WriteLicDetails -------------------------------------------------
    'PURPOSE: Write the license key to the registry
    '-------------------------------------------------------------------
    Private Shared Function WriteLicDetails(ByVal Licensekey As String) As Boolean
        Try
            ' Open Registry Key for write access
            Dim regKey As RegistryKey

            ' OpenSubKey only opens an existing subkey. If the subkey is absent, nothing is
            ' created and the method returns False.
            regKey = Registry.CurrentUser.OpenSubKey("Software\\HiFi\\RenveNex\\", True) ' Open for write access

            If Not regKey Is Nothing Then

                ' The key is stored as a string value, which GetLicDetails reads back with CType
                ' to String.
                regKey.SetValue("License", Licensekey, RegistryValueKind.String)
                Return True

            Else   ' Could not find the Licensekey  key in the registry

                ' Record what went wrong
                FSXE_Logging.LogMessage("License Registry Write Failed", "error_log.txt")
                Return False

            End If

        Catch ex As Exception
            ' If anything goes wrong with writing to the registry
            WriteLicDetails = False
            ' The error is logged and the method returns False, so Verify shows its save-failure
            ' message and prompts again.
            FSXE_Logging.LogMessage(ex.Message, "error_log.txt")
        End Try

    End Function ' WriteLicDetails

End Class
