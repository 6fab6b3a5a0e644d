' Reads a DXT texture file. FileGet pulls two fixed header structures from byte positions 1 and
' 55, then reads the compressed blocks from position 75, sizing them from the header's width and
' height. The bytes are passed to the DXT decoders, which work out the square side from the byte
' count alone, so the header is expected to describe a square image with sides divisible by 4.
' Errors are shown in a message box and not rethrown.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO

Public Class Input

#Region "DXT"
    Public Shared Function Read_DXT(ByVal Infile As String, ByVal DXTType As DXT.DXT_Format) As System.Drawing.Bitmap
        Dim openfileint As Integer = 0
        Try
            openfileint = FreeFile()

            Dim objDic As New Output.BitMapHeader
            Dim objDic2 As New Output.FSBitMapHeader


            FileOpen(openfileint, Infile, OpenMode.Binary)
            ' In Binary mode, FileGet positions count from 1.
            FileGet(openfileint, objDic, 1)
            FileGet(openfileint, objDic2, 55)
            ' DXT1 takes half a byte per pixel, so 256 by 256 gives 32768 bytes, and DXT5 one byte.
            ' Because "/" yields a Double, an odd product is rounded to even when converted to Int64.
            Dim imagesize As Int64 = (objDic.biHeight * objDic.biWidth) / If(DXTType = DXT.DXT_Format.DXT5, 1, 2)
            Dim FinalBitMap As New System.Drawing.Bitmap(objDic.biWidth, objDic.biHeight, PixelFormat.Format32bppArgb)


            Dim DXTStream(imagesize - 1) As Byte
            ' FileGet fills the whole array, so this byte count alone decides the side the decoder
            ' computes: 32768 bytes of DXT1 make 4096 blocks and a side of 256.
            FileGet(openfileint, DXTStream, 75)
            FileClose(openfileint)


            Dim MemBytes As New IO.MemoryStream(DXTStream)
            Dim CompressedImage As Bitmap
            CompressedImage = DXT.Convert_From_DXT_Stream(MemBytes, DXTType)
            Return (CompressedImage)
        Catch ex As Exception
            ' Closes the file if a file number was obtained, then reports the error and returns
            ' Nothing, so callers must test for Nothing.
            If openfileint <> 0 Then FileClose(openfileint)
            MsgBox("Error during DXT input function: " & ex.Message)
            Return Nothing
        End Try
    End Function
    Public Shared Function Read_DXT_Raw(ByVal Infile As String, ByVal DXTType As DXT.DXT_Format) As Output.RawBMPStreamStruct
        Dim openfileint As Integer = 0
        Try
            openfileint = FreeFile()

            Dim objDic As New Output.BitMapHeader
            Dim objDic2 As New Output.FSBitMapHeader


            FileOpen(openfileint, Infile, OpenMode.Binary)
            FileGet(openfileint, objDic, 1)
            FileGet(openfileint, objDic2, 55)
            Dim imagesize As Int64 = (objDic.biHeight * objDic.biWidth) / If(DXTType = DXT.DXT_Format.DXT5, 1, 2)
            Dim FinalBitMap As New System.Drawing.Bitmap(objDic.biWidth, objDic.biHeight, PixelFormat.Format32bppArgb)


            Dim DXTStream(imagesize - 1) As Byte
            FileGet(openfileint, DXTStream, 75)
            FileClose(openfileint)


            Dim MemBytes As New IO.MemoryStream(DXTStream)
            Dim CompressedImage As Output.RawBMPStreamStruct
            CompressedImage = DXT.Convert_From_DXT_Stream_To_Raw_Stream(MemBytes, DXTType)
            Return (CompressedImage)
        Catch ex As Exception
            If openfileint <> 0 Then FileClose(openfileint)
            MsgBox("Error during DXT Raw input function: " & ex.Message)
            ' On failure this returns a newly created RawBMPStreamStruct instead of Nothing.
            Dim temp As New FSImaging.Output.RawBMPStreamStruct
            Return (temp)
        End Try
    End Function

#End Region


End Class
