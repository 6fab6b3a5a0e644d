' Stand-in for the outside licence checking library (LicenseCheck) that License.vb uses.
' It can't be had here, so as a stand-in for a licence check it refuses every key.

Public Class LicenseCheck
    Public Enum Product_Name
        FSXE
        ASXFSXEBundle
    End Enum

    ''' <summary>
    ''' Always False: no key, Nothing and "" included, passes this stand-in.
    ''' </summary>
    Public Function Verify_License(ByVal key As String, ByVal product As Product_Name) As Boolean
        Return False
    End Function
End Class
