''' <summary>
''' Declares a structure of nine unsized arrays, three Integer and six Single, and one public shared
''' instance of it that any code in the program can read or replace.
''' </summary>
Public Class imaging_structs
#Region "Structs"

    Structure skyTextures
        Dim pixelXHigh() As Integer
        Dim pixelXLow() As Integer
        Dim pixelY() As Integer
        Dim red() As Single
        Dim green() As Single
        Dim blue() As Single
        Dim brightness() As Single
        Dim contrast() As Single
        Dim saturation() As Single
    End Structure
#End Region

#Region "Variables"
    Public Shared mySkyTextureSetSettings As skyTextures

#End Region
End Class
