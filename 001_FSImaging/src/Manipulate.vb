' Image helpers for building sky textures: resizing bitmaps, splitting and merging colour and
' alpha, tinting pixels, and converting between GDI+ bitmaps and a raw pixel array. The raw form
' is a RawBMPStreamStruct whose PixelArray holds one ARGB Integer per pixel, indexed (x, y).
' Image_To_Raw fills it from a bitmap saved as BMP, and RawStream_To_BMPStream writes it back
' behind a hand-built 54-byte header. Both walk rows in the same order, so a round trip keeps
' pixel positions.
Option Strict On
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.IO

''' <summary>
''' All members are Shared and keep no state; each call allocates its own output bitmap or works on
''' the struct it is given.
''' </summary>
Public Class Manipulate

    ''' <summary>
    ''' Holds a colour image and a separate greyscale mask, the pair that Build_Cumulus01 returns
    ''' and that Merge_Alpha can join into one ARGB bitmap.
    ''' </summary>
    Public Structure RGBAndAlpha
        Public RGBImage As Bitmap
        Public AlphaImage As Bitmap
    End Structure
    ''' <summary>
    ''' Expects both inputs to be square and at least as large as the RGB image's height, since x
    ''' and y both run from 0 to that height minus one.
    ''' </summary>
    Public Shared Function Merge_Alpha(ByVal inImageRGB As Bitmap, ByVal inImageAlpha As Bitmap) As Bitmap

        Dim iptImage As Bitmap = New Bitmap(inImageRGB.Size.Width, inImageRGB.Size.Height, PixelFormat.Format32bppArgb)
        Dim numtiles As Integer = iptImage.Height
        Dim pixel As Color = Nothing
        Dim pixelRGB As Color = Nothing
        Dim pixelAlpha As Color = Nothing
        Dim Rval(numtiles, numtiles) As Byte
        Dim Gval(numtiles, numtiles) As Byte
        Dim Bval(numtiles, numtiles) As Byte
        Dim Aval(numtiles, numtiles) As Byte

        Dim x, y As Integer

        For y = 0 To numtiles - 1
            For x = 0 To numtiles - 1
                pixel = inImageRGB.GetPixel(x, y)
                pixelAlpha = inImageAlpha.GetPixel(x, y)

                ' Alpha comes from the mask's blue channel; a grey mask has equal channels, so
                ' white (255) gives opaque pixels and black gives fully transparent ones.
                Dim pixelMerged As Color = Color.FromArgb(pixelAlpha.B, pixel.R, pixel.G, pixel.B)

                iptImage.SetPixel(x, y, pixelMerged)
            Next x
        Next y

        Return iptImage

    End Function
    Public Shared Function Resize_Image(ByVal inImage As Bitmap, ByVal NewSizeX As Integer, ByVal NewSizeY As Integer) As Bitmap

        ' Returns the very same Bitmap when no resize is needed, so a caller must not dispose the
        ' input while still using the result.
        If inImage.Width = NewSizeX And inImage.Height = NewSizeY Then Return (inImage)


        Dim outImage As Bitmap = New Bitmap(NewSizeX, NewSizeY, PixelFormat.Format32bppArgb)
        Dim imagegraphic As Graphics = Graphics.FromImage(outImage)

        imagegraphic.InterpolationMode = InterpolationMode.HighQualityBilinear

        ' Scaling happens in DrawImage to the full target rectangle, so the aspect ratio follows
        ' NewSizeX and NewSizeY, not the source.
        imagegraphic.DrawImage(inImage, 0, 0, NewSizeX, NewSizeY)
        imagegraphic.Dispose()

        Return outImage

    End Function
    ''' <summary>
    ''' Enlarges by a fixed factor of 8; for example a 64x64 input becomes 512x512.
    ''' </summary>
    Public Shared Function Resize_Sky(ByVal inImage As Bitmap) As Bitmap

        Dim outImage As New Bitmap(inImage.Width * 8, inImage.Height * 8, PixelFormat.Format32bppArgb)
        Dim imagegraphic As Graphics = Graphics.FromImage(outImage)
        Dim mtx As New Drawing2D.Matrix

        mtx.Translate(-0, -0, MatrixOrder.Append)
        mtx.Scale(8, 8, MatrixOrder.Append)

        ' Nearest-neighbour keeps each source pixel as a hard 8x8 block instead of blending
        ' neighbours.
        imagegraphic.InterpolationMode = InterpolationMode.NearestNeighbor

        imagegraphic.DrawImage(inImage, 0, 0, outImage.Width, outImage.Height)
        imagegraphic.Dispose()
        mtx.Dispose()

        Return outImage

    End Function
    ''' <summary>
    ''' Builds a 512x512 cloud layer by pasting bands of three source layers at the same positions
    ''' they occupy in the source, so each source must be at least 512x512.
    ''' </summary>
    Public Shared Function Build_Cumulus01(ByVal CumulusRGB As Bitmap, ByVal CumulusAlpha As Bitmap, ByVal StratusRGB As Bitmap, ByVal StratusAlpha As Bitmap, ByVal WispyRGB As Bitmap, ByVal WispyAlpha As Bitmap) As RGBAndAlpha

        Dim CumulusReturnRGB As Bitmap = New Bitmap(512, 512, PixelFormat.Format32bppArgb)
        Dim CumulusReturnAlpha As Bitmap = New Bitmap(512, 512, PixelFormat.Format32bppArgb)
        Dim RGBgraphic As Graphics = Graphics.FromImage(CumulusReturnRGB)
        Dim Alphagraphic As Graphics = Graphics.FromImage(CumulusReturnAlpha)
        Dim destRect1 As New Rectangle(0, 0, 512, 128)
        Dim destRect2 As New Rectangle(0, 128, 512, 256)
        ' Rectangles are (x, y, width, height); parts past 512 are clipped by the target bitmap's
        ' edge.
        Dim destRect3 As New Rectangle(0, 256, 512, 512)
        Dim destRect4 As New Rectangle(384, 0, 512, 128)
        Dim destRect5 As New Rectangle(0, 256, 256, 128)
        Dim srcRect1 As New Rectangle(0, 0, 512, 128)
        Dim srcRect2 As New Rectangle(0, 128, 512, 256)
        Dim srcRect3 As New Rectangle(0, 256, 512, 512)
        Dim srcRect4 As New Rectangle(384, 0, 512, 128)
        Dim srcRect5 As New Rectangle(0, 256, 256, 128)
        Dim unitType As GraphicsUnit = GraphicsUnit.Pixel

        ' Draw order matters because later draws overwrite earlier ones: stratus fills the top
        ' band, wispy the second, cumulus the top-right corner from x 384 and everything from y
        ' 256 down, and finally wispy again over the left half of rows 256 to 383.
        RGBgraphic.DrawImage(StratusRGB, destRect1, srcRect1, unitType)
        RGBgraphic.DrawImage(WispyRGB, destRect2, srcRect2, unitType)
        RGBgraphic.DrawImage(CumulusRGB, destRect4, srcRect4, unitType)
        RGBgraphic.DrawImage(CumulusRGB, destRect3, srcRect3, unitType)
        RGBgraphic.DrawImage(WispyRGB, destRect5, srcRect5, unitType)

        ' The mask is composed with exactly the same rectangles and order, so each mask pixel
        ' lines up with its colour pixel.
        Alphagraphic.DrawImage(StratusAlpha, destRect1, srcRect1, unitType)
        Alphagraphic.DrawImage(WispyAlpha, destRect2, srcRect2, unitType)
        Alphagraphic.DrawImage(CumulusAlpha, destRect4, srcRect4, unitType)
        Alphagraphic.DrawImage(CumulusAlpha, destRect3, srcRect3, unitType)
        Alphagraphic.DrawImage(WispyAlpha, destRect5, srcRect5, unitType)
        RGBgraphic.Dispose()
        Alphagraphic.Dispose()

        ' Assigning to the function name fills the implicit return value, so the structure is
        ' returned at End Function.
        Build_Cumulus01.RGBImage = CumulusReturnRGB
        Build_Cumulus01.AlphaImage = CumulusReturnAlpha

    End Function
    ''' <summary>
    ''' Scales each channel by a percentage, e.g. R 200 at rPercent 150 gives 300, clamped to 255,
    ''' while 50 gives 100. Only an upper clamp exists, so percentages must not be negative. Like
    ''' Merge_Alpha it walks a square of the image's height.
    ''' </summary>
    Public Shared Function Color_Image(ByVal inImageRGB As Bitmap, ByVal rPercent As Single, ByVal gPercent As Single, ByVal bPercent As Single) As Bitmap

        Dim iptImage As Bitmap = New Bitmap(inImageRGB.Size.Width, inImageRGB.Size.Height, PixelFormat.Format32bppArgb)
        Dim numtiles As Integer = iptImage.Height
        Dim pixel As Color = Nothing
        Dim newpixel As Color = Nothing
        Dim Rval As Single
        Dim Gval As Single
        Dim Bval As Single

        Dim x, y As Integer

        For y = 0 To numtiles - 1
            For x = 0 To numtiles - 1
                pixel = inImageRGB.GetPixel(x, y)

                Rval = CType((pixel.R / 100 * rPercent), Single)
                Gval = CType((pixel.G / 100 * gPercent), Single)
                Bval = CType((pixel.B / 100 * bPercent), Single)

                If Rval > 255 Then Rval = 255
                If Gval > 255 Then Gval = 255
                If Bval > 255 Then Bval = 255

                ' Alpha is forced to 255, so any transparency in the input is dropped.
                newpixel = Color.FromArgb(255, CInt(Rval), CInt(Gval), CInt(Bval))
                iptImage.SetPixel(x, y, newpixel)

            Next x
        Next y

        Return iptImage

    End Function
    ''' <summary>
    ''' Applies the same percentage tint as Color_Image to the raw pixel array, walking a square of
    ''' SizeX by SizeX.
    ''' </summary>
    Public Shared Function Color_Image_Raw(ByVal InStream As Output.RawBMPStreamStruct, ByVal rPercent As Single, ByVal gPercent As Single, ByVal bPercent As Single) As Output.RawBMPStreamStruct

        'Local Variables
        Dim numtiles As Integer = InStream.SizeX
        Dim pixel As Color = Nothing
        Dim newpixel As Color = Nothing
        Dim oldPixel As Color = Nothing
        Dim Rval As Single
        Dim Gval As Single
        Dim Bval As Single
        Dim x, y As Integer

        For y = 0 To numtiles - 1
            For x = 0 To numtiles - 1
                pixel = System.Drawing.Color.FromArgb(InStream.PixelArray(x, y))
                Rval = CType((pixel.R / 100 * rPercent), Single)
                Gval = CType((pixel.G / 100 * gPercent), Single)
                Bval = CType((pixel.B / 100 * bPercent), Single)
                If Rval > 255 Then Rval = 255
                If Gval > 255 Then Gval = 255
                If Bval > 255 Then Bval = 255
                ' The struct arrives ByVal, but PixelArray is an array and therefore a reference,
                ' so the caller's pixel data is changed in place as well as returned.
                InStream.PixelArray(x, y) = Color.FromArgb(255, CInt(Rval), CInt(Gval), CInt(Bval)).ToArgb
            Next x
        Next y
        Return InStream
    End Function
    ''' <summary>
    ''' Builds a 32-bit uncompressed BMP in memory. The returned MemoryStream is left positioned at
    ''' its end, so a reader must rewind it first.
    ''' </summary>
    Public Shared Function RawStream_To_BMPStream(ByVal InRawStream As Output.RawBMPStreamStruct) As System.IO.Stream

        Try
            Dim bmphead As New Output.BitMapHeader
            Dim bit32Value As Long = 0
            Dim Value As Long = 0
            Dim rowPadding As Integer = 0
            Dim original_HBitmap As IntPtr
            Dim vals As Byte()
            Dim headstream As Byte()
            ' 66 and 77 are the ASCII "BM" signature, and 54 is the 14-byte file header plus the
            ' 40-byte info header.
            bmphead.bfType1 = 66
            bmphead.bfType2 = 77
            bmphead.bfOffset = 54
            bmphead.biSize = 40
            bmphead.biPlanes = 1
            ' For 512x512 pixels this gives 512*512*4 + 54 = 1048630 bytes.
            bmphead.bfSize = InRawStream.SizeX * InRawStream.SizeY * 4 + 54
            bmphead.biWidth = InRawStream.SizeX
            ' A positive height makes the BMP bottom-up, so array row 0 becomes the bottom
            ' scanline when the file is displayed.
            bmphead.biHeight = InRawStream.SizeY
            bmphead.biSizeImage = bmphead.bfSize - 54
            bmphead.biBitCount = 32
            bmphead.biCompression = 0
            Dim newstream As New IO.MemoryStream
            newstream.Position = 0
            Dim i As Integer
            Dim x As Integer

            original_HBitmap = System.Runtime.InteropServices.Marshal.AllocHGlobal(System.Runtime.InteropServices.Marshal.SizeOf(bmphead))
            ReDim vals(System.Runtime.InteropServices.Marshal.SizeOf(bmphead) - 1)
            System.Runtime.InteropServices.Marshal.StructureToPtr(bmphead, original_HBitmap, True)
            System.Runtime.InteropServices.Marshal.Copy(original_HBitmap, vals, 0, System.Runtime.InteropServices.Marshal.SizeOf(bmphead))
            ReDim headstream(1)

            headstream(0) = bmphead.bfType1
            headstream(1) = bmphead.bfType2
            newstream.Write(headstream, 0, 2)
            ' The two signature bytes are written directly; the remaining 52 header bytes are
            ' taken from offset 4 of the marshalled structure to make up the 54 bytes that
            ' bfOffset promises.
            newstream.Write(vals, 4, 52)
            System.Runtime.InteropServices.Marshal.FreeHGlobal(original_HBitmap)
            For i = 0 To bmphead.biHeight - 1
                For x = 0 To (bmphead.biWidth - 1)
                    ReDim headstream(3)
                    ' Pinning boxes the Integer, and copying its 4 bytes yields them in memory
                    ' order, which on a little-endian machine is B, G, R, A, the 32-bit BMP pixel
                    ' layout.
                    Dim block As GCHandle = GCHandle.Alloc(InRawStream.PixelArray(x, i), GCHandleType.Pinned)
                    Dim pixeldata As IntPtr = block.AddrOfPinnedObject()
                    Marshal.Copy(pixeldata, headstream, 0, 4)
                    newstream.Write(headstream, 0, 4)
                    block.Free()
                Next x
            Next i
            Return newstream

        Catch ex As Exception
            ' On any failure the user sees a message box and the caller receives Nothing.
            MsgBox("Error during RAWStream_to_BMPStream function: " + (ex.Message()))
            Return Nothing
        End Try

    End Function
    ''' <summary>
    ''' Reads pixels back by saving the bitmap as BMP and treating every 4 bytes after byte 54 as
    ''' one pixel, in the same row order that RawStream_To_BMPStream writes.
    ''' </summary>
    Public Shared Function Image_To_Raw(ByVal InImage As Bitmap) As Output.RawBMPStreamStruct

        Try

            Dim tmpStream As New MemoryStream
            InImage.Save(tmpStream, System.Drawing.Imaging.ImageFormat.Bmp)

            Dim dataArray(54) As Byte
            Dim posY, posX As Integer
            Dim pixelValue As Integer
            Dim ScanLine As GCHandle
            Dim ScanLinePntr As IntPtr

            tmpStream.Position = 0
            tmpStream.Read(dataArray, 0, 54)    'Skip the header, just allocates the stream position with 54 byte

            Image_To_Raw.SizeX = InImage.Width
            Image_To_Raw.SizeY = InImage.Height

            ReDim Image_To_Raw.PixelArray(InImage.Width - 1, InImage.Height - 1)

            For posY = 0 To InImage.Height - 1
                For posX = 0 To InImage.Width - 1
                    ReDim dataArray(3)
                    tmpStream.Read(dataArray, 0, 4)
                    ' The copy goes into a boxed copy of pixelValue, and ReadInt32 reads those 4
                    ' bytes back from the box as one little-endian ARGB Integer.
                    ScanLine = GCHandle.Alloc(pixelValue, GCHandleType.Pinned)
                    ScanLinePntr = ScanLine.AddrOfPinnedObject()
                    Marshal.Copy(dataArray, 0, ScanLinePntr, 4)
                    pixelValue = Marshal.ReadInt32(ScanLinePntr)
                    Image_To_Raw.PixelArray(posX, posY) = pixelValue
                    ScanLine.Free()
                Next
            Next

        Catch ex As Exception
            MsgBox("Error during IMAGE to RAW function: " + (ex.Message()))
            ' Nothing for a structure yields its default value, so on failure SizeX and SizeY are
            ' 0 and PixelArray is Nothing.
            Return Nothing
        End Try

    End Function

End Class
