Imports FSImaging

Public Class ImagingTests
    ''' <summary>
    ''' Builds a square w×w 32-bit ARGB bitmap and fills every pixel from the callback, which is
    ''' called with (x, y). All the test images are made this way, so their size and format always
    ''' match.
    ''' </summary>
    Private Shared Function MakeImage(ByVal w As Integer, ByVal pixel As Func(Of Integer, Integer, Color)) As Bitmap
        Dim b As New Bitmap(w, w, Imaging.PixelFormat.Format32bppArgb)
        For y As Integer = 0 To w - 1
            For x As Integer = 0 To w - 1
                b.SetPixel(x, y, pixel(x, y))
            Next
        Next
        Return b
    End Function

    ''' <summary>
    ''' With w = 128 the divisor is 254 and x + y runs from 0 to 254. Red therefore climbs from 0 to
    ''' 255, green from 0 to 127, and blue falls from 255 to 0 across the diagonal, with
    ''' neighbouring pixels about one step apart.
    ''' </summary>
    Private Shared Function Gradient(ByVal w As Integer) As Bitmap
        ' Colours along one line in RGB space, as a DXT block stores them.
        Return MakeImage(w, Function(x, y) Color.FromArgb(255, (x + y) * 255 \ (2 * w - 2), (x + y) * 127 \ (2 * w - 2), 255 - (x + y) * 255 \ (2 * w - 2)))
    End Function

    ''' <summary>
    ''' An opaque grey of one level. The tests use it as an alpha source, and they read the value
    ''' from its blue channel.
    ''' </summary>
    Private Shared Function Grey(ByVal w As Integer, ByVal level As Integer) As Bitmap
        Return MakeImage(w, Function(x, y) Color.FromArgb(level, level, level))
    End Function

    ''' <summary>
    ''' A new GUID name in the temp folder keeps each test's output file apart from every other
    ''' test's.
    ''' </summary>
    Private Shared Function TempFile() As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".bmp")
    End Function

    ''' <summary>
    ''' Checks R, G, B and A separately, each within ±tolerance, so lossy DXT results can be
    ''' compared without needing exact equality.
    ''' </summary>
    Private Shared Sub AssertClose(ByVal expected As Color, ByVal actual As Color, ByVal tolerance As Integer)
        Assert.InRange(CInt(actual.R), expected.R - tolerance, expected.R + tolerance)
        Assert.InRange(CInt(actual.G), expected.G - tolerance, expected.G + tolerance)
        Assert.InRange(CInt(actual.B), expected.B - tolerance, expected.B + tolerance)
        Assert.InRange(CInt(actual.A), expected.A - tolerance, expected.A + tolerance)
    End Sub

    ''' <summary>
    ''' 21914 is 74 header bytes plus 21840 data bytes for levels 128, 64, 32, 16, 8 and 4 at one
    ''' byte per pixel (16384+4096+1024+256+64+16). DXT1 stores half a byte per pixel, giving 10920
    ''' + 74 = 10994.
    ''' </summary>
    <Theory>
    <InlineData(DXT.DXT_Format.DXT5, 21914, &H35545844, 1)>
    <InlineData(DXT.DXT_Format.DXT1, 10994, &H31545844, 2)>
    Public Sub Output_DXT_Format_writes_header_and_levels_that_decode_back(ByVal format As DXT.DXT_Format, ByVal size As Integer, ByVal tag As Integer, ByVal pixelsPerByte As Integer)
        Dim source As New Manipulate.RGBAndAlpha
        source.RGBImage = Gradient(128)
        ' Alpha source with blue 60 on the left half and 200 on the right. The loop below takes
        ' the expected alpha from this blue channel.
        source.AlphaImage = MakeImage(128, Function(x, y) Color.FromArgb(0, 0, If(x < 64, 60, 200)))
        Dim file As String = TempFile()
        ' Success comes back as the string "True", not as a Boolean.
        Assert.Equal("True", Output.Output_DXT_Format(source, file, format))
        Dim bytes() As Byte = IO.File.ReadAllBytes(file)
        Assert.Equal(AscW("B"c), CInt(bytes(0)))
        Assert.Equal(AscW("M"c), CInt(bytes(1)))
        ' The size written at offset 2 must equal the real file length checked on the next line.
        Assert.Equal(size, BitConverter.ToInt32(bytes, 2))
        Assert.Equal(size, bytes.Length)
        ' Pixel data starts at 74: the 54-byte standard header plus a 20-byte block that begins
        ' with "FS70".
        Assert.Equal(74, BitConverter.ToInt32(bytes, 10))
        ' Offset 30 is the compression field of the bitmap info header, and it holds the format's
        ' tag.
        Assert.Equal(tag, BitConverter.ToInt32(bytes, 30))
        Assert.Equal("FS70", Text.Encoding.ASCII.GetString(bytes, 54, 4))
        Assert.Equal(5, BitConverter.ToInt16(bytes, 54 + 14))
        Dim offset As Integer = 74
        Dim side As Integer = 128
        For level As Integer = 0 To 5
            ' Level length in bytes: a 128 level is 16384 in DXT5 and 8192 in DXT1, and each
            ' following level halves the side.
            Dim length As Integer = side * side \ pixelsPerByte
            Dim decoded As Bitmap = DXT.Convert_From_DXT_Stream(New MemoryStream(bytes, offset, length), format)
            Assert.Equal(side, decoded.Width)
            ' Each level is compared with the original image resized straight to that level's
            ' side, using the same Resize_Image.
            Dim expectedRGB As Bitmap = Manipulate.Resize_Image(source.RGBImage, side, side)
            Dim expectedAlpha As Bitmap = Manipulate.Resize_Image(source.AlphaImage, side, side)
            For y As Integer = 0 To side - 1
                For x As Integer = 0 To side - 1
                    Dim c As Color = expectedRGB.GetPixel(x, y)
                    ' DXT1 carries no alpha, so the expected alpha there is 255.
                    Dim a As Integer = If(format = DXT.DXT_Format.DXT5, expectedAlpha.GetPixel(x, y).B, 255)
                    ' The tolerance is 10 plus one gradient step at this side. At side 128 that is
                    ' 10 + 255\254 = 11, and at side 4 it is 10 + 255\6 = 52.
                    AssertClose(Color.FromArgb(a, c.R, c.G, c.B), decoded.GetPixel(x, y), 10 + 255 \ (2 * side - 2))
                Next
            Next
            ' Levels are stored back to back, so the next level starts where this one ends.
            offset += length
            side \= 2
        Next
        ' After six levels the offset must land exactly on the end of the file.
        Assert.Equal(size, offset)
    End Sub

    <Fact>
    Public Sub Output_DXT_Format_without_alpha_image_is_opaque()
        Dim source As New Manipulate.RGBAndAlpha
        source.RGBImage = Gradient(128)
        Dim file As String = TempFile()
        ' AlphaImage is left unset, and the call's result is not checked.
        Output.Output_DXT_Format(source, file, DXT.DXT_Format.DXT5)
        Dim bytes() As Byte = IO.File.ReadAllBytes(file)
        Dim decoded As Bitmap = DXT.Convert_From_DXT_Stream(New MemoryStream(bytes, 74, 128 * 128), DXT.DXT_Format.DXT5)
        ' Samples every 7th row and every 5th column of the first level; each sampled pixel must
        ' be fully opaque.
        For y As Integer = 0 To 127 Step 7
            For x As Integer = 0 To 127 Step 5
                Assert.Equal(255, CInt(decoded.GetPixel(x, y).A))
            Next
        Next
    End Sub

    <Fact>
    Public Sub Fast_and_plain_encoders_write_the_same_blocks()
        Dim source As New Manipulate.RGBAndAlpha
        source.RGBImage = Gradient(16)
        source.AlphaImage = Grey(16, 77)
        Dim plain() As Byte = DXT.Convert_To_DXT_Stream(source, DXT.DXT_Format.DXT5).ToArray
        Dim fast() As Byte = DXT.Convert_To_DXT_Stream_FAST(source, DXT.DXT_Format.DXT5).ToArray
        ' A 16×16 image in DXT5 is 16 blocks of 16 bytes at a single level, so 256 bytes. Both
        ' encoders must produce the same bytes.
        Assert.Equal(256, plain.Length)
        Assert.Equal(plain, fast)
    End Sub

    <Fact>
    Public Sub Output_DXT_Format_RAW_writes_the_DXT_file_from_raw_arrays()
        Dim rgb As Bitmap = Gradient(128)
        Dim file As String = TempFile()
        ' Both images go in as raw arrays. The grey-128 array is expected to come out as alpha
        ' 128.
        Output.Output_DXT_Format_RAW(Manipulate.Image_To_Raw(rgb), Manipulate.Image_To_Raw(Grey(128, 128)), file, DXT.DXT_Format.DXT5)
        Dim bytes() As Byte = IO.File.ReadAllBytes(file)
        ' This is the same length as Output_DXT_Format's DXT5 file for a 128 image.
        Assert.Equal(21914, bytes.Length)
        Dim decoded As Bitmap = DXT.Convert_From_DXT_Stream(New MemoryStream(bytes, 74, 128 * 128), DXT.DXT_Format.DXT5)
        Dim c As Color = rgb.GetPixel(100, 20)
        AssertClose(Color.FromArgb(128, c.R, c.G, c.B), decoded.GetPixel(100, 20), 24)
    End Sub

    <Fact>
    Public Sub Output_32BitBMP_FS_Format_writes_every_level_with_alpha_from_blue()
        Dim source As New Manipulate.RGBAndAlpha
        source.RGBImage = MakeImage(128, Function(x, y) Color.FromArgb(10, 20, 30))
        source.AlphaImage = MakeImage(128, Function(x, y) Color.FromArgb(0, 0, 99))
        Dim file As String = TempFile()
        Assert.Equal("True", Output.Output_32BitBMP_FS_Format(source, file))
        Dim bytes() As Byte = IO.File.ReadAllBytes(file)
        ' 87454 is 74 + 4 × (16384+4096+1024+256+64+16+4+1). This format keeps levels all the way
        ' down to 1×1.
        Assert.Equal(87454, BitConverter.ToInt32(bytes, 2))
        Assert.Equal(87454, bytes.Length)
        ' Each pixel is stored as blue, green, red, then alpha, and the alpha is the alpha image's
        ' blue (99). The first pixel (level 128) and the last pixel (level 1) both show this.
        Assert.Equal(New Byte() {30, 20, 10, 99}, bytes.Skip(74).Take(4).ToArray)
        Assert.Equal(New Byte() {30, 20, 10, 99}, bytes.Skip(bytes.Length - 4).ToArray)
    End Sub

    <Fact>
    Public Sub Output_RawBMPStream_writes_a_32bit_bitmap()
        ' A 4×4 raw image where only PixelArray(1, 0) is set; every other entry stays 0.
        Dim raw As New Output.RawBMPStreamStruct With {.SizeX = 4, .SizeY = 4}
        ReDim raw.PixelArray(3, 3)
        raw.PixelArray(1, 0) = Color.FromArgb(255, 1, 2, 3).ToArgb
        Dim file As String = TempFile()
        Output.Output_RawBMPStream(raw, file)
        Dim bytes() As Byte = IO.File.ReadAllBytes(file)
        ' 16 pixels at 4 bytes each, plus the 54-byte header with no extra block.
        Assert.Equal(4 * 4 * 4 + 54, bytes.Length)
        Assert.Equal(bytes.Length, BitConverter.ToInt32(bytes, 2))
        Using b As New Bitmap(file)
            ' Raw row 0 is the bottom row, so that pixel shows up at y = 3. And binds before Or,
            ' so the loaded alpha is replaced by FF and only the colour channels are really
            ' compared.
            Assert.Equal(Color.FromArgb(255, 1, 2, 3).ToArgb, b.GetPixel(1, 3).ToArgb And &HFFFFFF Or &HFF000000)
        End Using
    End Sub

    <Fact>
    Public Sub Read_DXT_reads_back_a_DXT1_and_a_DXT5_file()
        Dim source As New Manipulate.RGBAndAlpha
        source.RGBImage = Gradient(128)
        Dim file As String = TempFile()
        Output.Output_DXT_Format(source, file, DXT.DXT_Format.DXT1)
        ' Reads the first level back as a bitmap that is 128 wide.
        Dim image As Bitmap = Input.Read_DXT(file, DXT.DXT_Format.DXT1)
        Assert.Equal(128, image.Width)
        AssertClose(source.RGBImage.GetPixel(90, 10), image.GetPixel(90, 10), 24)
        Dim raw As Output.RawBMPStreamStruct = Input.Read_DXT_Raw(file, DXT.DXT_Format.DXT1)
        Assert.Equal(128, raw.SizeX)
        ' Raw arrays are indexed as (x, y counted from the bottom), so image row 10 of 128 is raw
        ' row 117.
        Assert.Equal(image.GetPixel(90, 10).ToArgb, raw.PixelArray(90, 127 - 10))

        ' Overwrites the same file in DXT5 so the other format's reader is checked too.
        Output.Output_DXT_Format(source, file, DXT.DXT_Format.DXT5)
        image = Input.Read_DXT(file, DXT.DXT_Format.DXT5)
        Assert.Equal(128, image.Width)
        AssertClose(source.RGBImage.GetPixel(90, 10), image.GetPixel(90, 10), 24)
        Assert.Equal(128, Input.Read_DXT_Raw(file, DXT.DXT_Format.DXT5).SizeX)
    End Sub

    <Fact>
    Public Sub Build_Cumulus01_places_each_layer()
        Dim red As Bitmap = MakeImage(512, Function(x, y) Color.Red)
        Dim green As Bitmap = MakeImage(512, Function(x, y) Color.Lime)
        Dim blue As Bitmap = MakeImage(512, Function(x, y) Color.Blue)
        ' Each colour layer comes with its own alpha level (red 10, green 20, blue 30). The alpha
        ' checks below can then tell which layer's alpha ended up in which place.
        Dim result As Manipulate.RGBAndAlpha = Manipulate.Build_Cumulus01(red, Grey(512, 10), green, Grey(512, 20), blue, Grey(512, 30))
        Assert.Equal(Color.Lime.ToArgb, result.RGBImage.GetPixel(10, 10).ToArgb)     ' stratus, top band
        Assert.Equal(Color.Red.ToArgb, result.RGBImage.GetPixel(450, 10).ToArgb)     ' cumulus, right of the top band
        Assert.Equal(Color.Blue.ToArgb, result.RGBImage.GetPixel(10, 200).ToArgb)    ' wispy, rows 128..255
        Assert.Equal(Color.Blue.ToArgb, result.RGBImage.GetPixel(100, 300).ToArgb)   ' wispy over the left quarter
        Assert.Equal(Color.Red.ToArgb, result.RGBImage.GetPixel(400, 300).ToArgb)    ' cumulus below
        ' The stratus band carries green's alpha of 20, and the lower cumulus area carries red's
        ' alpha of 10.
        Assert.Equal(20, CInt(result.AlphaImage.GetPixel(10, 10).B))
        Assert.Equal(10, CInt(result.AlphaImage.GetPixel(400, 450).B))
    End Sub

    <Fact>
    Public Sub Merge_Alpha_and_Color_Image()
        Dim rgb As Bitmap = MakeImage(4, Function(x, y) Color.FromArgb(100, 200, 50))
        ' Merge_Alpha puts the alpha image's blue (42) into the alpha channel and keeps the colour
        ' unchanged.
        Assert.Equal(Color.FromArgb(42, 100, 200, 50).ToArgb, Manipulate.Merge_Alpha(rgb, MakeImage(4, Function(x, y) Color.FromArgb(9, 9, 42))).GetPixel(2, 3).ToArgb)
        ' Each channel is scaled by a percentage and clamped: 100×150% = 150, 200×200% = 400,
        ' which becomes 255, and 50×50% = 25.
        Assert.Equal(Color.FromArgb(255, 150, 255, 25).ToArgb, Manipulate.Color_Image(rgb, 150, 200, 50).GetPixel(3, 1).ToArgb)
        ' The same rule applies to raw data: (100,200,50) at 50%, 100% and 200% gives
        ' (50,200,100).
        Dim raw As Output.RawBMPStreamStruct = Manipulate.Color_Image_Raw(Manipulate.Image_To_Raw(rgb), 50, 100, 200)
        Assert.Equal(Color.FromArgb(255, 50, 200, 100).ToArgb, raw.PixelArray(0, 0))
    End Sub

    <Fact>
    Public Sub Resize_Image_and_Resize_Sky()
        Dim source As Bitmap = Gradient(16)
        ' Asking for the current size returns the very same object.
        Assert.Same(source, Manipulate.Resize_Image(source, 16, 16))
        Assert.Equal(New Size(8, 4), Manipulate.Resize_Image(source, 8, 4).Size)
        ' Resize_Sky makes 16 into 128, eight times larger. Point (43, 76) lies inside the 8×8
        ' block of source pixel (5, 9) and keeps its colour.
        Dim sky As Bitmap = Manipulate.Resize_Sky(source)
        Assert.Equal(128, sky.Width)
        Assert.Equal(source.GetPixel(5, 9).ToArgb, sky.GetPixel(5 * 8 + 3, 9 * 8 + 4).ToArgb)
    End Sub

    <Fact>
    Public Sub Image_To_Raw_and_back_keeps_the_pixels()
        Dim source As Bitmap = Gradient(8)
        Dim raw As Output.RawBMPStreamStruct = Manipulate.Image_To_Raw(source)
        ' Rows are flipped: source row 0 of 8 becomes raw row 7.
        Assert.Equal(source.GetPixel(3, 0).ToArgb, raw.PixelArray(3, 7))
        Dim stream As Stream = Manipulate.RawStream_To_BMPStream(raw)
        ' The stream is left at its end after writing, so it is rewound before Bitmap reads it.
        stream.Position = 0
        Using back As New Bitmap(stream)
            For y As Integer = 0 To 7
                For x As Integer = 0 To 7
                    Assert.Equal(source.GetPixel(x, y).ToArgb, back.GetPixel(x, y).ToArgb)
                Next
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Fills the shared mySkyTextureSetSettings. ReDim without Preserve clears all six arrays
    ''' first, so only entry 10 holds a value and nothing from an earlier call remains.
    ''' </summary>
    Private Shared Sub SetSky(ByVal red As Single, ByVal green As Single, ByVal blue As Single, ByVal brightness As Single, ByVal contrast As Single, ByVal saturation As Single)
        With imaging_structs.mySkyTextureSetSettings
            ReDim .red(10) : ReDim .green(10) : ReDim .blue(10)
            ReDim .brightness(10) : ReDim .contrast(10) : ReDim .saturation(10)
            .red(10) = red : .green(10) = green : .blue(10) = blue
            .brightness(10) = brightness : .contrast(10) = contrast : .saturation(10) = saturation
        End With
    End Sub

    <Fact>
    Public Sub processSkyTexture_changes_rows_2_to_30_only_and_in_the_right_direction()
        Dim source As Bitmap = MakeImage(32, Function(x, y) Color.FromArgb(100, 120, 160))
        ' All-zero settings must leave every row unchanged.
        SetSky(0, 0, 0, 0, 0, 0)
        Dim same As Bitmap = sky_Colorize.processSkyTexture(source)
        For y As Integer = 0 To 31
            Assert.Equal(source.GetPixel(5, y).ToArgb, same.GetPixel(5, y).ToArgb)
        Next
        ' With red at 50, rows 1 and 31 stay the same while rows 2 and 30 change.
        SetSky(50, 0, 0, 0, 0, 0)
        Dim redder As Bitmap = sky_Colorize.processSkyTexture(source)
        Assert.Equal(source.GetPixel(0, 1).ToArgb, redder.GetPixel(0, 1).ToArgb)
        Assert.Equal(source.GetPixel(0, 31).ToArgb, redder.GetPixel(0, 31).ToArgb)
        Assert.True(redder.GetPixel(0, 2).R > 100)
        Assert.True(redder.GetPixel(0, 30).R > 100)
        SetSky(0, 0, 0, 50, 0, 0)
        Assert.True(sky_Colorize.processSkyTexture(source).GetPixel(3, 10).GetBrightness > source.GetPixel(3, 10).GetBrightness)
        SetSky(0, 0, 0, 0, 100, 0)
        Dim contrast As Color = sky_Colorize.processSkyTexture(source).GetPixel(3, 10)
        ' Contrast pushes the channels away from the middle: red 100 drops below 100 and blue 160
        ' rises above 160.
        Assert.True(contrast.R < 100 And contrast.B > 160)
        SetSky(0, 0, 0, 0, 0, 50)
        Assert.True(sky_Colorize.processSkyTexture(source).GetPixel(3, 10).GetSaturation > source.GetPixel(3, 10).GetSaturation)
    End Sub

    <Fact>
    Public Sub Bit_helpers_pack_and_unpack()
        ' 1000 = 3×256 + 232, stored low byte first.
        Dim s As DXT.Sbytes = DXT.integer_to_shortbytes(1000)
        Assert.Equal(232, CInt(s.b0))
        Assert.Equal(3, CInt(s.b1))
        Assert.Equal(1000, DXT.shortbytes_to_integer(s))
        ' Four 4-bit values packed low nibble first: 1 and 2 give 2×16+1 = 33, and 3 and 4 give
        ' 4×16+3 = 67.
        Dim a As DXT.Sbytes = DXT.a4_to_shortbytes(1, 2, 3, 4)
        Assert.Equal(33, CInt(a.b0))
        Assert.Equal(67, CInt(a.b1))
        Assert.Equal(40961, DXT.bits_to_short(DXT.short_to_bits(40961)))
        Assert.Equal(CByte(6), DXT.bits_to_byte(DXT.byte_to_bits(6)))
        ' Bits are counted from the least significant end. 6 is 110 in binary, so bit 2 is set and
        ' bit 0 is not.
        Assert.True(DXT.byte_to_bit(6, 2))
        Assert.False(DXT.byte_to_bit(6, 0))
        ' In the 16-bit colour, red sits in the top 5 bits: 255 keeps 31, and 31 << 11 = 63488.
        Assert.Equal(63488, DXT.c_rgbto16(255, 0, 0))
        Dim c As DXT.color24 = DXT.c_16torgb(65535)
        ' Expanding shifts the bits back without filling the low bits, so 31 becomes 248 and 63
        ' becomes 252.
        Assert.Equal({248, 252, 248}, {CInt(c.Red), CInt(c.Green), CInt(c.Blue)})
        ' Reducing alpha to 4 bits keeps the top nibble: 200 \ 16 = 12.
        Assert.Equal(CByte(12), DXT.c_alphato4(200))
    End Sub

    <Fact>
    Public Sub HSL_conversion_known_values_and_round_trip()
        Dim hsl As Color_Manipulation.HSL = Color_Manipulation.RGB_to_HSL(Color.FromArgb(0, 0, 255))
        Assert.Equal(240.0F, hsl.H)
        Assert.Equal(1.0F, hsl.S)
        Assert.Equal(0.5F, hsl.L)
        ' A grey colour has saturation 0.
        Assert.Equal(0.0F, Color_Manipulation.RGB_to_HSL(Color.FromArgb(128, 128, 128)).S)
        ' Each of these colours must come back exactly from RGB to HSL and back to RGB.
        For Each c As Color In {Color.FromArgb(100, 120, 160), Color.FromArgb(255, 10, 0), Color.FromArgb(3, 250, 90), Color.FromArgb(77, 77, 77), Color.FromArgb(200, 40, 220)}
            Assert.Equal(c.ToArgb, Color_Manipulation.HSL_to_RGB(Color_Manipulation.RGB_to_HSL(c)).ToArgb)
        Next
    End Sub
End Class
