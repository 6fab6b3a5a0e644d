''' <summary>
''' Writes a 54-byte bitmap header first. The simulator formats add a 20-byte header at byte offset
''' 54 and place the mip levels from offset 74. FilePut positions are 1-based, so position 55 is
''' offset 54.
''' </summary>
Public Class Output
    ''' <summary>
    ''' The field order and sizes make a 54-byte block: a 14-byte file header plus a 40-byte info
    ''' header, matching bfOffset 54 and biSize 40. Reordering or resizing any field shifts every
    ''' later byte in the file.
    ''' </summary>
    Public Structure BitMapHeader
        Public bfType1 As Byte 'bfType1 = 1 Byte
        Public bfType2 As Byte 'bfType2 = 1 Byte
        Public bfSize As Integer 'bfSize = 4 Bytes
        Public bfReserved As Integer 'bfReserved = 4 Bytes
        Public bfOffset As Integer 'bfOffset = 4 Bytes
        Public biSize As Integer 'biSize - 4 Bytes
        Public biWidth As Integer 'biWidth = 4 Bytes
        Public biHeight As Integer 'biHeight = 4 Bytes
        Public biPlanes As Short
        Public biBitCount As Short
        Public biCompression As Integer ' biCompression = 4 Bytes
        Public biSizeImage As Integer ' biSizeImage = 4 Bytes
        Public biXPPM As Integer 'biXPPM = 4 Bytes
        Public biYPPM As Integer 'biYPPM = 4 Bytes
        Public biClrUsed As Integer 'biClrUsed = 4 Bytes
        Public biClrImportant As Integer ' biClrImportant = 4 Bytes
    End Structure
    ''' <summary>
    ''' These fields make twenty bytes in this order, matching HeaderLength 20 and the data start at
    ''' offset 74.
    ''' </summary>
    Public Structure FSBitMapHeader
        Public ID1 As Byte
        Public ID2 As Byte
        Public ID3 As Byte
        Public ID4 As Byte
        Public HeaderLength As Integer
        Public ImageSize As Integer
        Public Unknown1 As Short
        Public MipCount As Short
        Public Unknown2 As Integer
    End Structure
    Public Structure RawBMPStreamStruct
        Public SizeX As Integer
        Public SizeY As Integer
        Public PixelArray As Integer(,)
    End Structure
    ''' <summary>
    ''' Writes a plain 32-bit bitmap with four bytes per Integer element of the array. For 256 by
    ''' 256, bfSize is 262144 + 54 = 262198. Failures are only reported in a message box.
    ''' </summary>
    Public Shared Sub Output_RawBMPStream(ByVal InBMPStream As RawBMPStreamStruct, ByVal OutFile As String)
        Try
            Dim BMPHeader As New BitMapHeader
            Dim iPosition As Long = 0
            Dim Seek As Long = 0
            Dim tmp1 As Integer = 0
            BMPHeader.bfType1 = 66 '"B" = 1 Byte; "M" 77 is = 1 Byte
            BMPHeader.bfType2 = 77
            BMPHeader.bfOffset = 54 'This is the offset of the data
            BMPHeader.biSize = 40 'This denotes the length of the InfoHeader, should be 40 bytes
            BMPHeader.biPlanes = &H1&
            BMPHeader.bfSize = InBMPStream.SizeX * InBMPStream.SizeY * 4 + 54 'This is the Size of Bitmap in Bytes ( (Resolution X * Resolution Y)* Byte per Pixel (e.g. 4 = 32 Bit)+ Bitmap Header Size + Info Header Size
            BMPHeader.biWidth = InBMPStream.SizeX
            BMPHeader.biHeight = InBMPStream.SizeY
            BMPHeader.biSizeImage = BMPHeader.bfSize - 54 'This is the size of the Image Data itself
            BMPHeader.biBitCount = 32

            Dim myFile As Integer = FreeFile()
            ' Binary mode does not truncate an existing file, so without deleting it a shorter
            ' output would keep the old file's trailing bytes.
            If (Dir(OutFile) <> "") Then Kill(OutFile)
            FileOpen(myFile, OutFile, OpenMode.Binary)
            FilePut(myFile, BMPHeader, 1)

            ' Position 55 is byte offset 54, directly after the header and equal to bfOffset.
            Seek = 55
            FilePut(myFile, InBMPStream.PixelArray, Seek)
            FileClose(myFile)
        Catch ex As Exception
            MsgBox("Error during Raw 32bit BMP Stream output process: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns "True" on success or the exception message on failure. Only widths 1024, 512, 256
    ''' and 128 are handled. Any other width leaves Mipcount at 0, so no mip level is written. The
    ''' output is square at the source width, whatever the source height.
    ''' </summary>
    Public Shared Function Output_32BitBMP_FS_Format(ByVal inImages As Manipulate.RGBAndAlpha, ByVal OutFile As String) As String
        Try
            Dim BMPHeader As New BitMapHeader
            Dim iPosition As Long = 0
            Dim Seek As Long = 0
            Dim tmp1 As Integer = 0

            BMPHeader.bfType1 = 66 '"B" = 1 Byte; "M" 77 is = 1 Byte
            BMPHeader.bfType2 = 77
            BMPHeader.bfOffset = 74 'This is the offset of the data
            BMPHeader.biSize = 40 'This denotes the length of the InfoHeader, should be 40 bytes
            BMPHeader.biPlanes = 1
            Dim Mipcount As Integer = 0
            Select Case inImages.RGBImage.Width
                Case 1024
                    ' Four bytes per pixel over every level down to 1 by 1. For 1024 the levels
                    ' hold 1398101 pixels, times 4 is 5592404, plus 74 header bytes gives 5592478.
                    BMPHeader.bfSize = 5592478 'This is the Size of Bitmap in Bytes including all mipmaps and headers
                    BMPHeader.biWidth = 1024
                    BMPHeader.biHeight = 1024
                    ' There is one level per halving from the width down to 1 pixel, so 1024 gives
                    ' 11.
                    Mipcount = 11
                Case 512
                    BMPHeader.bfSize = 1398174
                    BMPHeader.biWidth = 512
                    BMPHeader.biHeight = 512
                    Mipcount = 10
                Case 256
                    BMPHeader.bfSize = 349598
                    BMPHeader.biWidth = 256
                    BMPHeader.biHeight = 256
                    Mipcount = 9
                Case 128
                    BMPHeader.bfSize = 87454
                    BMPHeader.biWidth = 128
                    BMPHeader.biHeight = 128
                    Mipcount = 8
            End Select
            BMPHeader.biSizeImage = BMPHeader.bfSize - 74 'This is the size of the Image Data itself
            BMPHeader.biBitCount = 32

            Dim FSHeader As New FSBitMapHeader
            FSHeader.ID1 = 70
            FSHeader.ID2 = 83
            FSHeader.ID3 = 55
            FSHeader.ID4 = 48
            FSHeader.HeaderLength = 20
            FSHeader.ImageSize = 1024
            ' MipCount in this header stores one less than the number of levels written.
            FSHeader.MipCount = Mipcount - 1
            Dim AlphaStream() As System.IO.MemoryStream
            ReDim AlphaStream(Mipcount - 1)
            Dim ResX As Integer = BMPHeader.biWidth
            For i As Integer = 0 To Mipcount - 1
                'create new streams;
                AlphaStream(i) = New System.IO.MemoryStream
                'First Rescale; then process! then save to stream
                Dim inAlpha As System.Drawing.Bitmap = Manipulate.Resize_Image(inImages.RGBImage, ResX, ResX)
                ' Every level is resized from the full-size source rather than from the previous
                ' level.
                Dim AlphaAlpha As System.Drawing.Bitmap = Manipulate.Resize_Image(inImages.AlphaImage, ResX, ResX)
                Dim resultImage As System.Drawing.Bitmap = Manipulate.Merge_Alpha(inAlpha, AlphaAlpha)
                resultImage.Save(AlphaStream(i), System.Drawing.Imaging.ImageFormat.Bmp)
                ResX /= 2
            Next
            Dim myFile As Integer = FreeFile()
            If (Dir(OutFile) <> "") Then Kill(OutFile)
            FileOpen(myFile, OutFile, OpenMode.Binary)
            FilePut(myFile, BMPHeader, 1)
            FilePut(myFile, FSHeader, 55)
            Seek = 75
            Dim ArrayPass() As Byte
            For i As Integer = 0 To Mipcount - 1
                ' Bitmap.Save output begins with its own headers. Skipping 54 bytes copies only
                ' pixel data, provided those headers are 54 bytes long.
                AlphaStream(i).Position = 54 'This is some strange idea... but der Texview-tool suggests mitmap offset should start at 54.. and not at 74, what I think would be more "correct". I have to see what that causes when I use it for a more smooth FS9-version;) Mipcount = 10 => count from 0 = 11
                ReDim ArrayPass(AlphaStream(i).Length - 55)
                AlphaStream(i).Read(ArrayPass, 0, AlphaStream(i).Length - 54)
                FilePut(myFile, ArrayPass, Seek)
                ' Seek advances by exactly the bytes written, so the next level follows with no
                ' gap.
                Seek += AlphaStream(i).Length - 54
            Next
            FileClose(myFile)
            ReDim AlphaStream(0)
            AlphaStream = Nothing
            AlphaStream = Nothing

            Return ("True")
        Catch ex As Exception
            MsgBox("Error during 32bit BMP output function: " & ex.Message)
            Return (ex.Message)
        End Try
    End Function


    ''' <summary>
    ''' Uses the same layout as the 32-bit format, but the levels are block-compressed and stop at 4
    ''' by 4, which is one compression block. Returns "True" on success or the exception message on
    ''' failure.
    ''' </summary>
    Public Shared Function Output_DXT_Format(ByVal inImages As Manipulate.RGBAndAlpha, ByVal OutFile As String, Optional ByVal DXTType As DXT.DXT_Format = DXT.DXT_Format.DXT5) As String
        Try
            Dim BMPHeader As New BitMapHeader
            Dim iPosition As Long = 0
            Dim Seek As Long = 0
            Dim tmp1 As Integer = 0

            BMPHeader.bfType1 = 66 '"B" = 1 Byte; "M" 77 is = 1 Byte
            BMPHeader.bfType2 = 77
            BMPHeader.bfOffset = 74 'This is the offset of the data
            BMPHeader.biSize = 40 'This denotes the length of the InfoHeader, should be 40 bytes
            BMPHeader.biPlanes = 1
            Dim Mipcount As Integer = 0
            Select Case inImages.RGBImage.Width
                Case 1024
                    ' DXT5 stores 16 bytes per 4 by 4 block, which is one byte per pixel. Levels
                    ' 1024 down to 4 hold 1398096 bytes, plus 74 gives 1398170.
                    BMPHeader.bfSize = 1398170 'This is the Size of Bitmap in Bytes including all mipmaps and headers
                    BMPHeader.biWidth = 1024
                    BMPHeader.biHeight = 1024
                    ' Nine levels, from 1024 down to 4. Width 128 gives six.
                    Mipcount = 9
                Case 512
                    BMPHeader.bfSize = 349594
                    BMPHeader.biWidth = 512
                    BMPHeader.biHeight = 512
                    Mipcount = 8
                Case 256
                    BMPHeader.bfSize = 87450
                    BMPHeader.biWidth = 256
                    BMPHeader.biHeight = 256
                    Mipcount = 7
                Case 128
                    BMPHeader.bfSize = 21914
                    BMPHeader.biWidth = 128
                    BMPHeader.biHeight = 128
                    Mipcount = 6
            End Select
            ' DXT1 blocks are 8 bytes, half the size of DXT5 blocks, so only the data part is
            ' halved. For 1024 this gives 699048 + 74 = 699122.
            If DXTType = DXT.DXT_Format.DXT1 Then BMPHeader.bfSize = ((BMPHeader.bfSize - 74) / 2) + 74
            BMPHeader.biSizeImage = BMPHeader.bfSize - 74 'This is the size of the Image Data itself
            BMPHeader.biBitCount = 16
            ' The compression field tells readers which block format follows. The first value goes
            ' with DXT5 and the second with DXT1.
            If DXTType = DXT.DXT_Format.DXT5 Then
                BMPHeader.biCompression = &H35545844 'Compression Handler
            Else
                BMPHeader.biCompression = &H31545844
            End If

            Dim FSHeader As New FSBitMapHeader
            FSHeader.ID1 = 70
            FSHeader.ID2 = 83
            FSHeader.ID3 = 55
            FSHeader.ID4 = 48
            FSHeader.HeaderLength = 20
            If DXTType = DXT.DXT_Format.DXT5 Then
                FSHeader.ImageSize = 1024
            Else
                FSHeader.ImageSize = 256
            End If

            FSHeader.MipCount = Mipcount - 1
            Dim AlphaStream() As System.IO.MemoryStream
            ReDim AlphaStream(Mipcount - 1)
            Dim ResX As Integer = BMPHeader.biWidth
            For i As Integer = 0 To Mipcount - 1
                'create new streams;
                AlphaStream(i) = New System.IO.MemoryStream

                'First Rescale; then process! then save to stream
                Dim resultImage As Manipulate.RGBAndAlpha
                resultImage.RGBImage = Manipulate.Resize_Image(inImages.RGBImage, ResX, ResX)
                ' With no alpha image, the converter receives Nothing for alpha.
                If Not inImages.AlphaImage Is Nothing Then
                    resultImage.AlphaImage = Manipulate.Resize_Image(inImages.AlphaImage, ResX, ResX)
                Else
                    resultImage.AlphaImage = Nothing
                End If
                AlphaStream(i) = DXT.Convert_To_DXT_Stream(resultImage, DXTType)
                ResX /= 2
            Next
            Dim myFile As Integer = FreeFile()
            If (Dir(OutFile) <> "") Then Kill(OutFile)
            FileOpen(myFile, OutFile, OpenMode.Binary)
            FilePut(myFile, BMPHeader, 1)
            FilePut(myFile, FSHeader, 55)
            Seek = 75
            Dim ArrayPass() As Byte
            For i As Integer = 0 To Mipcount - 1
                ' Rewinding to 0 makes the read start at the first byte, whatever position the
                ' converter left the stream at.
                AlphaStream(i).Position = 0
                ReDim ArrayPass(AlphaStream(i).Length - 1)
                AlphaStream(i).Read(ArrayPass, 0, AlphaStream(i).Length)
                FilePut(myFile, ArrayPass, Seek)
                Seek += AlphaStream(i).Length
            Next
            FileClose(myFile)
            ReDim AlphaStream(0)
            AlphaStream = Nothing
            Return ("True")
        Catch ex As Exception
            MsgBox("Error during DXT output function: " & ex.Message)
            Return (ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Produces the same output as Output_DXT_Format, but built from raw pixel arrays and using the
    ''' fast converter. Errors only show a message box, and nothing is returned.
    ''' </summary>
    Public Shared Sub Output_DXT_Format_RAW(ByVal RGBStream As RawBMPStreamStruct, ByVal AlphaStream As RawBMPStreamStruct, ByVal OutFile As String, Optional ByVal DXTType As DXT.DXT_Format = DXT.DXT_Format.DXT5)
        Try
            Dim BMPHeader As New BitMapHeader
            Dim iPosition As Long = 0
            Dim Seek As Long = 0
            Dim tmp1 As Integer = 0

            BMPHeader.bfType1 = 66 '"B" = 1 Byte; "M" 77 is = 1 Byte
            BMPHeader.bfType2 = 77
            BMPHeader.bfOffset = 74 'This is the offset of the data
            BMPHeader.biSize = 40 'This denotes the length of the InfoHeader, should be 40 bytes
            BMPHeader.biPlanes = 1
            Dim Mipcount As Integer = 0
            Select Case RGBStream.SizeX
                Case 1024
                    BMPHeader.bfSize = 1398170 'This is the Size of Bitmap in Bytes including all mipmaps and headers
                    BMPHeader.biWidth = 1024
                    BMPHeader.biHeight = 1024
                    Mipcount = 9
                Case 512
                    BMPHeader.bfSize = 349594
                    BMPHeader.biWidth = 512
                    BMPHeader.biHeight = 512
                    Mipcount = 8
                Case 256
                    BMPHeader.bfSize = 87450
                    BMPHeader.biWidth = 256
                    BMPHeader.biHeight = 256
                    Mipcount = 7
                Case 128
                    BMPHeader.bfSize = 21914
                    BMPHeader.biWidth = 128
                    BMPHeader.biHeight = 128
                    Mipcount = 6
            End Select
            If DXTType = DXT.DXT_Format.DXT1 Then BMPHeader.bfSize = ((BMPHeader.bfSize - 74) / 2) + 74
            BMPHeader.biSizeImage = BMPHeader.bfSize - 74 'This is the size of the Image Data itself
            BMPHeader.biBitCount = 16
            If DXTType = DXT.DXT_Format.DXT5 Then
                BMPHeader.biCompression = &H35545844 'Compression Handler
            Else
                BMPHeader.biCompression = &H31545844
            End If

            Dim FSHeader As New FSBitMapHeader
            FSHeader.ID1 = 70
            FSHeader.ID2 = 83
            FSHeader.ID3 = 55
            FSHeader.ID4 = 48
            FSHeader.HeaderLength = 20
            If DXTType = DXT.DXT_Format.DXT5 Then
                FSHeader.ImageSize = 1024
            Else
                FSHeader.ImageSize = 256
            End If

            FSHeader.MipCount = Mipcount - 1
            Dim MemStream() As System.IO.MemoryStream
            ReDim MemStream(Mipcount - 1)
            Dim ResX As Integer = BMPHeader.biWidth
            For i As Integer = 0 To Mipcount - 1
                'create new streams;
                MemStream(i) = New System.IO.MemoryStream

                'First Rescale; then process! then save to stream
                Dim iRGBAlpha As Manipulate.RGBAndAlpha
                Dim mStream As New System.IO.MemoryStream
                ' The full-size raw array is converted again on every pass, so each level is
                ' resized from full resolution.
                mStream = Manipulate.RawStream_To_BMPStream(RGBStream)
                iRGBAlpha.RGBImage = Manipulate.Resize_Image(System.Drawing.Bitmap.FromStream(mStream), ResX, ResX)

                ' An array that is Nothing means there is no alpha image.
                If Not AlphaStream.PixelArray Is Nothing Then
                    Dim bmpAlphaStream As System.Drawing.Bitmap = System.Drawing.Bitmap.FromStream(Manipulate.RawStream_To_BMPStream(AlphaStream))
                    iRGBAlpha.AlphaImage = Manipulate.Resize_Image(bmpAlphaStream, ResX, ResX)
                Else
                    iRGBAlpha.AlphaImage = Nothing
                End If

                MemStream(i) = DXT.Convert_To_DXT_Stream_FAST(iRGBAlpha, DXTType)
                ResX /= 2
            Next
            Dim myFile As Integer = FreeFile()
            If (Dir(OutFile) <> "") Then Kill(OutFile)
            FileOpen(myFile, OutFile, OpenMode.Binary)
            FilePut(myFile, BMPHeader, 1)
            FilePut(myFile, FSHeader, 55)
            Seek = 75
            Dim ArrayPass() As Byte
            For i As Integer = 0 To Mipcount - 1
                MemStream(i).Position = 0
                ReDim ArrayPass(MemStream(i).Length - 1)
                MemStream(i).Read(ArrayPass, 0, MemStream(i).Length)
                FilePut(myFile, ArrayPass, Seek)
                Seek += MemStream(i).Length
            Next
            FileClose(myFile)
            ReDim MemStream(0)
            MemStream = Nothing
        Catch ex As Exception
            MsgBox("Error during DXT FAST output function: " & ex.Message)
        End Try
    End Sub
End Class
