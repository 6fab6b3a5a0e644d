''' <summary>
''' Encodes square bitmaps into DXT1 or DXT5 block-compressed byte streams, and decodes such streams
''' back into bitmaps or bottom-up pixel arrays. To encode, Convert_To_DXT_Stream or its LockBits
''' twin first builds a w-by-w grid of ARGB integers. Encode_Blocks then walks that grid in 4x4
''' blocks, calling Encode_Alpha_Block (DXT5 only) and Encode_Color_Block, and each of these emits 8
''' bytes. Decode_Blocks reads the same layout back and rebuilds its palettes through Color_Palette
''' and Alpha_Palette, so the encoder and decoder share one palette rule. The bit helpers split and
''' join little-endian 16-bit values and RGB565 colour codes by repeated power-of-two subtraction,
''' and no state is kept between calls.
''' </summary>
Public Class DXT


    ''' <summary>
    ''' Sets the block size: a DXT1 block holds 8 bytes of colour data, and a DXT5 block puts 8
    ''' bytes of alpha in front of them, 16 in all.
    ''' </summary>
    Public Enum DXT_Format
        DXT1
        DXT5
    End Enum
    ''' <summary>
    ''' An 8-bit-per-channel colour as returned by c_16torgb, whose low bits in each channel are
    ''' zero after expansion from RGB565.
    ''' </summary>
    Public Structure color24
        Dim Red As Byte
        Dim Green As Byte
        Dim Blue As Byte
    End Structure
    ''' <summary>
    ''' A 16-bit value split little-endian: b0 holds the low byte and b1 the high byte, as
    ''' integer_to_shortbytes and shortbytes_to_integer use them.
    ''' </summary>
    Public Structure Sbytes
        Dim b0 As Byte
        Dim b1 As Byte
    End Structure
    Public Structure Abytes
        Dim b0 As Byte
        Dim b1 As Byte
        Dim b2 As Byte
    End Structure
    ''' <summary>
    ''' The fields follow the 8 bytes Encode_Color_Block writes: two colour codes, then the 32 bits
    ''' of 2-bit pixel indices as two words, low word first.
    ''' </summary>
    Public Structure Texel_Color_Struct
        Dim color_0 As Sbytes
        Dim color_1 As Sbytes
        Dim Bitmap_Word_0 As Sbytes
        Dim BitMap_Word_1 As Sbytes
    End Structure
    ''' <summary>
    ''' Matches the alpha half of a DXT5 block: two endpoint alphas, then six bytes holding sixteen
    ''' 3-bit indices, least significant first.
    ''' </summary>
    Public Structure Texel_Alpha_DXT5_Struct
        Dim alpha_0 As Byte
        Dim alpha_1 As Byte
        Dim alpha_byte_2 As Byte
        Dim alpha_byte_3 As Byte
        Dim alpha_byte_4 As Byte
        Dim alpha_byte_5 As Byte
        Dim alpha_byte_6 As Byte
        Dim alpha_byte_7 As Byte
    End Structure
    ''' <summary>
    ''' One DXT5 block, with the alpha half before the colour half, which is the order Encode_Blocks
    ''' writes and Decode_Blocks reads.
    ''' </summary>
    Public Structure Texel_Struct
        Dim Alpha As Texel_Alpha_DXT5_Struct
        Dim Color As Texel_Color_Struct
    End Structure


    ''' <summary>
    ''' Splits a value in 0..65535 into little-endian bytes by subtracting powers of two from the
    ''' top down. For example, 63519 gives b0 = 31 and b1 = 248. A negative input sets no bits and
    ''' yields two zero bytes.
    ''' </summary>
    Public Shared Function integer_to_shortbytes(ByVal innum As Integer) As DXT.Sbytes
        Dim outbytes As Sbytes
        Dim num As Integer = innum
        Dim Low_bit_byte(7) As Boolean
        Dim High_bit_Byte(7) As Boolean
        ReDim Low_bit_byte(7)
        ReDim High_bit_Byte(7)
        If num >= 32768 Then
            ' Assigning 1 to a Boolean stores True; index 7 of the high array stands for bit 15 of
            ' the value.
            High_bit_Byte(7) = 1
            num -= 32768
        End If
        If num >= 16384 Then
            High_bit_Byte(6) = 1
            num -= 16384
        End If
        If num >= 8192 Then
            High_bit_Byte(5) = 1
            num -= 8192
        End If
        If num >= 4096 Then
            High_bit_Byte(4) = 1
            num -= 4096
        End If
        If num >= 2048 Then
            High_bit_Byte(3) = 1
            num -= 2048
        End If
        If num >= 1024 Then
            High_bit_Byte(2) = 1
            num -= 1024
        End If
        If num >= 512 Then
            High_bit_Byte(1) = 1
            num -= 512
        End If
        If num >= 256 Then
            High_bit_Byte(0) = 1
            num -= 256
        End If
        If num >= 128 Then
            Low_bit_byte(7) = 1
            num -= 128
        End If
        If num >= 64 Then
            Low_bit_byte(6) = 1
            num -= 64
        End If
        If num >= 32 Then
            Low_bit_byte(5) = 1
            num -= 32
        End If
        If num >= 16 Then
            Low_bit_byte(4) = 1
            num -= 16
        End If
        If num >= 8 Then
            Low_bit_byte(3) = 1
            num -= 8
        End If
        If num >= 4 Then
            Low_bit_byte(2) = 1
            num -= 4
        End If
        If num >= 2 Then
            Low_bit_byte(1) = 1
            num -= 2
        End If
        If num >= 1 Then
            Low_bit_byte(0) = 1
            num -= 1
        End If
        outbytes.b0 = bits_to_byte(Low_bit_byte)
        outbytes.b1 = bits_to_byte(High_bit_Byte)
        Return outbytes
    End Function
    ''' <summary>
    ''' Inverse of integer_to_shortbytes: it returns b1 * 256 + b0, which is always in 0..65535, so
    ''' b0 = 31 and b1 = 248 give 63519.
    ''' </summary>
    Public Shared Function shortbytes_to_integer(ByVal inbytes As Sbytes) As Integer

        Dim Low_bit_byte() As Boolean = byte_to_bits(inbytes.b0)
        Dim High_bit_Byte() As Boolean = byte_to_bits(inbytes.b1)
        Dim combined As Integer = 0
        If High_bit_Byte(7) Then
            combined += 32768
        End If
        If High_bit_Byte(6) Then
            combined += 16384
        End If
        If High_bit_Byte(5) Then
            combined += 8192
        End If
        If High_bit_Byte(4) Then
            combined += 4096
        End If
        If High_bit_Byte(3) Then
            combined += 2048
        End If
        If High_bit_Byte(2) Then
            combined += 1024
        End If
        If High_bit_Byte(1) Then
            combined += 512
        End If
        If High_bit_Byte(0) Then
            combined += 256
        End If
        If Low_bit_byte(7) Then
            combined += 128
        End If
        If Low_bit_byte(6) Then
            combined += 64
        End If
        If Low_bit_byte(5) Then
            combined += 32
        End If
        If Low_bit_byte(4) Then
            combined += 16
        End If
        If Low_bit_byte(3) Then
            combined += 8
        End If
        If Low_bit_byte(2) Then
            combined += 4
        End If
        If Low_bit_byte(1) Then
            combined += 2
        End If
        If Low_bit_byte(0) Then
            combined += 1
        End If
        Return combined
    End Function
    ''' <summary>
    ''' Packs four 4-bit values into two bytes: the first argument goes in the low nibble of b0 and
    ''' the second in its high nibble, then the third and fourth do the same in b1. For example, (1,
    ''' 2, 3, 4) gives b0 = 33 and b1 = 67. Each argument is expected in 0..15.
    ''' </summary>
    Public Shared Function a4_to_shortbytes(ByVal innum1 As Byte, ByVal innum2 As Byte, ByVal innum3 As Byte, ByVal innum4 As Byte) As Sbytes
        Dim outbytes As Sbytes
        Dim num1 As Byte = innum1
        Dim num2 As Byte = innum2
        Dim num3 As Byte = innum3
        Dim num4 As Byte = innum4
        Dim Low_bit_byte(7) As Boolean
        Dim High_bit_Byte(7) As Boolean
        ReDim Low_bit_byte(7)
        ReDim High_bit_Byte(7)
        If num1 >= 8 Then
            Low_bit_byte(3) = 1
            num1 -= 8
        End If
        If num1 >= 4 Then
            Low_bit_byte(2) = 1
            num1 -= 4
        End If
        If num1 >= 2 Then
            Low_bit_byte(1) = 1
            num1 -= 2
        End If
        If num1 >= 1 Then
            Low_bit_byte(0) = 1
            num1 -= 1
        End If

        If num2 >= 8 Then
            Low_bit_byte(7) = 1
            num2 -= 8
        End If
        If num2 >= 4 Then
            Low_bit_byte(6) = 1
            num2 -= 4
        End If
        If num2 >= 2 Then
            Low_bit_byte(5) = 1
            num2 -= 2
        End If
        If num2 >= 1 Then
            Low_bit_byte(4) = 1
            num2 -= 1
        End If

        If num3 >= 8 Then
            High_bit_Byte(3) = 1
            num3 -= 8
        End If
        If num3 >= 4 Then
            High_bit_Byte(2) = 1
            num3 -= 4
        End If
        If num3 >= 2 Then
            High_bit_Byte(1) = 1
            num3 -= 2
        End If
        If num3 >= 1 Then
            High_bit_Byte(0) = 1
            num3 -= 1
        End If

        If num4 >= 8 Then
            High_bit_Byte(7) = 1
            num4 -= 8
        End If
        If num4 >= 4 Then
            High_bit_Byte(6) = 1
            num4 -= 4
        End If
        If num4 >= 2 Then
            High_bit_Byte(5) = 1
            num4 -= 2
        End If
        If num4 >= 1 Then
            High_bit_Byte(4) = 1
            num4 -= 1
        End If

        outbytes.b0 = bits_to_byte(Low_bit_byte)
        outbytes.b1 = bits_to_byte(High_bit_Byte)
        Return outbytes
    End Function


    ''' <summary>
    ''' Builds an integer from a Boolean array whose index 0 is the least significant bit. The
    ''' argument must have at least 16 entries, because it replaces the freshly sized array before
    ''' any indexing. An array with only index 15 set gives 32768.
    ''' </summary>
    Public Shared Function bits_to_short(ByVal inbitarr() As Boolean) As Integer
        Dim newbits(15) As Boolean
        ReDim newbits(15)
        newbits = inbitarr
        Dim combined As Integer = 0
        If newbits(0) Then combined += 1 '1
        If newbits(1) Then combined += 2 '2
        If newbits(2) Then combined += 4 '4
        If newbits(3) Then combined += 8
        If newbits(4) Then combined += 16
        If newbits(5) Then combined += 32
        If newbits(6) Then combined += 64
        If newbits(7) Then combined += 128
        If newbits(8) Then combined += 256
        If newbits(9) Then combined += 512
        If newbits(10) Then combined += 1024
        If newbits(11) Then combined += 2048
        If newbits(12) Then combined += 4096
        If newbits(13) Then combined += 8192
        If newbits(14) Then combined += 16384
        If newbits(15) Then combined += 32768
        bits_to_short = combined
    End Function
    ''' <summary>
    ''' Inverse of bits_to_short for 0..65535, returned as a 16-entry Boolean array typed as Array,
    ''' with index 0 least significant.
    ''' </summary>
    Public Shared Function short_to_bits(ByVal innum As Integer) As Array
        Dim newbits(15) As Boolean
        Dim num As Integer = innum
        If num >= 32768 Then
            newbits(15) = 1
            num -= 32768
        End If
        If num >= 16384 Then
            newbits(14) = 1
            num -= 16384
        End If
        If num >= 8192 Then
            newbits(13) = 1
            num -= 8192
        End If
        If num >= 4096 Then
            newbits(12) = 1
            num -= 4096
        End If
        If num >= 2048 Then
            newbits(11) = 1
            num -= 2048
        End If
        If num >= 1024 Then
            newbits(10) = 1
            num -= 1024
        End If
        If num >= 512 Then
            newbits(9) = 1
            num -= 512
        End If
        If num >= 256 Then
            newbits(8) = 1
            num -= 256
        End If
        If num >= 128 Then
            newbits(7) = 1
            num -= 128
        End If
        If num >= 64 Then
            newbits(6) = 1
            num -= 64
        End If
        If num >= 32 Then
            newbits(5) = 1
            num -= 32
        End If
        If num >= 16 Then
            newbits(4) = 1
            num -= 16
        End If
        If num >= 8 Then
            newbits(3) = 1
            num -= 8
        End If
        If num >= 4 Then
            newbits(2) = 1
            num -= 4
        End If
        If num >= 2 Then
            newbits(1) = 1
            num -= 2
        End If
        If num >= 1 Then
            newbits(0) = 1
            num -= 1
        End If
        Return newbits
    End Function
    ''' <summary>
    ''' The 8-bit form of bits_to_short. The argument needs at least 8 entries, and the sum cannot
    ''' exceed 255, so the Byte arithmetic stays in range.
    ''' </summary>
    Public Shared Function bits_to_byte(ByVal inbitarr() As Boolean) As Byte
        Dim newbits(7) As Boolean
        ReDim newbits(7)
        newbits = inbitarr
        Dim combined As Byte = 0
        If newbits(0) Then combined += 1
        If newbits(1) Then combined += 2
        If newbits(2) Then combined += 4
        If newbits(3) Then combined += 8
        If newbits(4) Then combined += 16
        If newbits(5) Then combined += 32
        If newbits(6) Then combined += 64
        If newbits(7) Then combined += 128
        bits_to_byte = combined
    End Function
    ''' <summary>
    ''' Returns bit number bytenum (0 is least significant, valid range 0..7) of inbyte; for 160,
    ''' bits 7 and 5 are True and the rest False. c_rgbto16 and c_alphato4 call it once for each bit
    ''' they keep.
    ''' </summary>
    Public Shared Function byte_to_bit(ByVal inbyte As Byte, ByVal bytenum As Integer) As Boolean
        Dim newbits(7) As Boolean
        ReDim newbits(7)
        Dim localbyte As Byte = inbyte
        If localbyte >= 128 Then
            newbits(7) = 1
            localbyte -= 128
        End If
        If localbyte >= 64 Then
            newbits(6) = 1
            localbyte -= 64
        End If
        If localbyte >= 32 Then
            newbits(5) = 1
            localbyte -= 32
        End If
        If localbyte >= 16 Then
            newbits(4) = 1
            localbyte -= 16
        End If
        If localbyte >= 8 Then
            newbits(3) = 1
            localbyte -= 8
        End If
        If localbyte >= 4 Then
            newbits(2) = 1
            localbyte -= 4
        End If
        If localbyte >= 2 Then
            newbits(1) = 1
            localbyte -= 2
        End If
        If localbyte >= 1 Then
            newbits(0) = 1
            localbyte -= 1
        End If
        If newbits(bytenum) Then
            Return (1)
        Else : Return (0)
        End If
    End Function
    ''' <summary>
    ''' The same decomposition as byte_to_bit but returning all eight bits with index 0 least
    ''' significant, the ordering shortbytes_to_integer relies on.
    ''' </summary>
    Public Shared Function byte_to_bits(ByVal inbyte As Byte) As Array
        Dim newbits(7) As Boolean
        ReDim newbits(7)
        Dim num As Byte = inbyte
        If num >= 128 Then
            newbits(7) = 1
            num -= 128
        End If
        If num >= 64 Then
            newbits(6) = 1
            num -= 64
        End If
        If num >= 32 Then
            newbits(5) = 1
            num -= 32
        End If
        If num >= 16 Then
            newbits(4) = 1
            num -= 16
        End If
        If num >= 8 Then
            newbits(3) = 1
            num -= 8
        End If
        If num >= 4 Then
            newbits(2) = 1
            num -= 4
        End If
        If num >= 2 Then
            newbits(1) = 1
            num -= 2
        End If
        If num >= 1 Then
            newbits(0) = 1
            num -= 1
        End If
        Return newbits
    End Function

    ''' <summary>
    ''' Convert 24bit color to 16bit DXT color code
    ''' </summary>
    ''' <param name="inbyteR">Red color component</param>
    ''' <param name="inbyteG">Green color component</param>
    ''' <param name="inbyteB">Blue color component</param>
    ''' <returns>2 byte (16bit) colot code</returns>
    Public Shared Function c_rgbto16(ByVal inbyteR As Byte, ByVal inbyteG As Byte, ByVal inbyteB As Byte) As Integer
        ' Packs RGB565: the top five bits of red go to bits 15-11, the top six of green to bits
        ' 10-5 and the top five of blue to bits 4-0, and the dropped low bits are lost. For
        ' example, (200, 100, 50) keeps 25, 25 and 6, so the result is 25 * 2048 + 25 * 32 + 6 =
        ' 52006.
        Dim localbyteR As Byte = inbyteR
        Dim localbyteG As Byte = inbyteG
        Dim localbyteB As Byte = inbyteB
        ' The array has 17 entries, but only indices 0..15 are set and summed.
        Dim highbitbyte(16) As Boolean
        highbitbyte(15) = byte_to_bit(localbyteR, 7)
        highbitbyte(14) = byte_to_bit(localbyteR, 6)
        highbitbyte(13) = byte_to_bit(localbyteR, 5)
        highbitbyte(12) = byte_to_bit(localbyteR, 4)
        highbitbyte(11) = byte_to_bit(localbyteR, 3)
        highbitbyte(10) = byte_to_bit(localbyteG, 7)
        highbitbyte(9) = byte_to_bit(localbyteG, 6)
        highbitbyte(8) = byte_to_bit(localbyteG, 5)
        highbitbyte(7) = byte_to_bit(localbyteG, 4)
        highbitbyte(6) = byte_to_bit(localbyteG, 3)
        highbitbyte(5) = byte_to_bit(localbyteG, 2)
        highbitbyte(4) = byte_to_bit(localbyteB, 7)
        highbitbyte(3) = byte_to_bit(localbyteB, 6)
        highbitbyte(2) = byte_to_bit(localbyteB, 5)
        highbitbyte(1) = byte_to_bit(localbyteB, 4)
        highbitbyte(0) = byte_to_bit(localbyteB, 3)
        Dim combined As Integer = 0
        If highbitbyte(0) Then combined += 1 '1
        If highbitbyte(1) Then combined += 2 '2
        If highbitbyte(2) Then combined += 4 '4
        If highbitbyte(3) Then combined += 8
        If highbitbyte(4) Then combined += 16
        If highbitbyte(5) Then combined += 32
        If highbitbyte(6) Then combined += 64
        If highbitbyte(7) Then combined += 128
        If highbitbyte(8) Then combined += 256
        If highbitbyte(9) Then combined += 512
        If highbitbyte(10) Then combined += 1024
        If highbitbyte(11) Then combined += 2048
        If highbitbyte(12) Then combined += 4096
        If highbitbyte(13) Then combined += 8192
        If highbitbyte(14) Then combined += 16384
        If highbitbyte(15) Then combined += 32768
        Return combined
    End Function
    ''' <summary>
    ''' Convert 16bit DXT color code to 24bit color value
    ''' </summary>
    ''' <param name="ininteger">16bit color code</param>
    ''' <returns>24bit color value</returns>
    Public Shared Function c_16torgb(ByVal ininteger As Integer) As DXT.color24
        ' Splits the code into bits as short_to_bits does, then puts each channel's field into the
        ' top bits of a byte and leaves the low bits zero, so no channel comes back as 255. For
        ' example, 63519 yields (248, 0, 248) and 65535 yields (248, 252, 248).
        Dim highbitbyte(15) As Boolean
        Dim num As Integer = ininteger
        If num >= 32768 Then
            highbitbyte(15) = 1
            num -= 32768
        End If
        If num >= 16384 Then
            highbitbyte(14) = 1
            num -= 16384
        End If
        If num >= 8192 Then
            highbitbyte(13) = 1
            num -= 8192
        End If
        If num >= 4096 Then
            highbitbyte(12) = 1
            num -= 4096
        End If
        If num >= 2048 Then
            highbitbyte(11) = 1
            num -= 2048
        End If
        If num >= 1024 Then
            highbitbyte(10) = 1
            num -= 1024
        End If
        If num >= 512 Then
            highbitbyte(9) = 1
            num -= 512
        End If
        If num >= 256 Then
            highbitbyte(8) = 1
            num -= 256
        End If
        If num >= 128 Then
            highbitbyte(7) = 1
            num -= 128
        End If
        If num >= 64 Then
            highbitbyte(6) = 1
            num -= 64
        End If
        If num >= 32 Then
            highbitbyte(5) = 1
            num -= 32
        End If
        If num >= 16 Then
            highbitbyte(4) = 1
            num -= 16
        End If
        If num >= 8 Then
            highbitbyte(3) = 1
            num -= 8
        End If
        If num >= 4 Then
            highbitbyte(2) = 1
            num -= 4
        End If
        If num >= 2 Then
            highbitbyte(1) = 1
            num -= 2
        End If
        If num >= 1 Then
            highbitbyte(0) = 1
            num -= 1
        End If
        Dim localbits(7) As Boolean
        localbits(7) = highbitbyte(15)
        localbits(6) = highbitbyte(14)
        localbits(5) = highbitbyte(13)
        localbits(4) = highbitbyte(12)
        localbits(3) = highbitbyte(11)
        Dim outR As Byte = bits_to_byte(localbits)
        ' The ReDim clears the array so that the red bits set above do not carry over into green.
        ReDim localbits(7)
        localbits(7) = highbitbyte(10)
        localbits(6) = highbitbyte(9)
        localbits(5) = highbitbyte(8)
        localbits(4) = highbitbyte(7)
        localbits(3) = highbitbyte(6)
        localbits(2) = highbitbyte(5)
        Dim OutG As Byte = bits_to_byte(localbits)
        ' Clears the array again so the green bits do not carry over into blue.
        ReDim localbits(7)
        localbits(7) = highbitbyte(4)
        localbits(6) = highbitbyte(3)
        localbits(5) = highbitbyte(2)
        localbits(4) = highbitbyte(1)
        localbits(3) = highbitbyte(0)
        Dim outB As Byte = bits_to_byte(localbits)
        Dim final As New color24
        final.Red = outR
        final.Green = OutG
        final.Blue = outB
        Return final
    End Function
    ''' <summary>
    ''' Convert 8bit color to 4bit
    ''' </summary>
    ''' <param name="innum">8bit color channel code</param>
    ''' <returns>4bit color channel code</returns>
    Public Shared Function c_alphato4(ByVal innum As Integer) As Byte
        ' Keeps the top four bits of a value expected in 0..255; for example, 200 gives 12.
        Dim newbits(3) As Boolean
        newbits(3) = byte_to_bit(innum, 7)
        newbits(2) = byte_to_bit(innum, 6)
        newbits(1) = byte_to_bit(innum, 5)
        newbits(0) = byte_to_bit(innum, 4)
        Dim v As Byte = 0
        If newbits(0) Then v += 1 '1
        If newbits(1) Then v += 2 '2
        If newbits(2) Then v += 4 '4
        If newbits(3) Then v += 8 '8
        Return (v)
    End Function

    ''' <summary>
    ''' Encodes one square mip level as 4x4 blocks in raster order from the top row, no header.
    ''' Alpha comes from the blue channel of AlphaImage (as Merge_Alpha takes it); with no alpha
    ''' image every pixel is opaque.
    ''' </summary>
    Public Shared Function Convert_To_DXT_Stream(ByVal images As Manipulate.RGBAndAlpha, ByVal format As DXT_Format) As IO.MemoryStream
        ' Only the width is read, so the image is treated as w by w. w must be a multiple of 4,
        ' because Encode_Blocks reads whole 4x4 blocks.
        Dim w As Integer = images.RGBImage.Width
        ' The grid is indexed (x, y), column first, which is how Encode_Blocks and Decode_Blocks
        ' address it.
        Dim pixels(w - 1, w - 1) As Integer
        For y As Integer = 0 To w - 1
            For x As Integer = 0 To w - 1
                Dim c As Color = images.RGBImage.GetPixel(x, y)
                Dim a As Integer = 255
                ' Any alpha the RGB image carries is ignored; only the value chosen here reaches
                ' the block.
                If images.AlphaImage IsNot Nothing Then a = images.AlphaImage.GetPixel(x, y).B
                pixels(x, y) = Color.FromArgb(a, c.R, c.G, c.B).ToArgb
            Next
        Next
        Return Encode_Blocks(pixels, w, format)
    End Function
    ''' <summary>
    ''' Same output as Convert_To_DXT_Stream, reading the pixels through LockBits.
    ''' </summary>
    Public Shared Function Convert_To_DXT_Stream_FAST(ByVal images As Manipulate.RGBAndAlpha, ByVal format As DXT_Format) As IO.MemoryStream
        Dim w As Integer = images.RGBImage.Width
        Dim rgb() As Integer = Locked_Pixels(images.RGBImage, w)
        Dim alpha() As Integer = Nothing
        If images.AlphaImage IsNot Nothing Then alpha = Locked_Pixels(images.AlphaImage, w)
        Dim pixels(w - 1, w - 1) As Integer
        For y As Integer = 0 To w - 1
            For x As Integer = 0 To w - 1
                Dim a As Integer = 255
                ' A Format32bppArgb pixel read as an Integer has blue in its low byte, so masking
                ' with &HFF takes the alpha image's blue channel, just as Convert_To_DXT_Stream
                ' does.
                If alpha IsNot Nothing Then a = alpha(y * w + x) And &HFF
                ' Keeps the RGB bytes and puts the alpha in the top byte, the same layout
                ' Color.ToArgb produces; for a >= 128 the Integer comes out negative, as ToArgb's
                ' would.
                pixels(x, y) = (rgb(y * w + x) And &HFFFFFF) Or (a << 24)
            Next
        Next
        Return Encode_Blocks(pixels, w, format)
    End Function
    ''' <summary>
    ''' LockBits with Format32bppArgb returns the pixels in that format whatever the bitmap's own
    ''' format is. Rows are copied one at a time because each starts Stride bytes after the previous
    ''' one, which need not equal w * 4, and the result is indexed y * w + x.
    ''' </summary>
    Private Shared Function Locked_Pixels(ByVal image As Bitmap, ByVal w As Integer) As Integer()
        Dim data As Imaging.BitmapData = image.LockBits(New Rectangle(0, 0, w, w), Imaging.ImageLockMode.ReadOnly, Imaging.PixelFormat.Format32bppArgb)
        Dim values(w * w - 1) As Integer
        For y As Integer = 0 To w - 1
            Runtime.InteropServices.Marshal.Copy(IntPtr.Add(data.Scan0, y * data.Stride), values, y * w, w)
        Next
        ' The lock must be released before the bitmap's pixels can be accessed again by other
        ' means.
        image.UnlockBits(data)
        Return values
    End Function
    ''' <summary>
    ''' Visits blocks row by row from the top, left to right within each row. Inside a block, p Mod
    ''' 4 is the column and p \ 4 the row, so p = 6 reads column 2 of row 1. An 8 by 8 image gives
    ''' four blocks: 32 bytes for DXT1 and 64 for DXT5.
    ''' </summary>
    Private Shared Function Encode_Blocks(ByVal pixels(,) As Integer, ByVal w As Integer, ByVal format As DXT_Format) As IO.MemoryStream
        Dim outStream As New IO.MemoryStream
        Dim block(15) As Color
        For by As Integer = 0 To w - 1 Step 4
            For bx As Integer = 0 To w - 1 Step 4
                For p As Integer = 0 To 15
                    block(p) = Color.FromArgb(pixels(bx + (p Mod 4), by + (p \ 4)))
                Next
                ' In each DXT5 block the alpha half comes before the colour half, and
                ' Decode_Blocks reads them in that order.
                If format = DXT_Format.DXT5 Then outStream.Write(Encode_Alpha_Block(block), 0, 8)
                outStream.Write(Encode_Color_Block(block), 0, 8)
            Next
        Next
        ' Rewinds the stream so the caller, or Decode_Blocks, starts reading at the first block.
        outStream.Position = 0
        Return outStream
    End Function
    Private Shared Function Encode_Color_Block(ByVal block() As Color) As Byte()
        ' The endpoints are the two pixels furthest apart; the larger 16-bit code goes first, which
        ' selects the four-colour palette.
        Dim first As Integer = 0, second As Integer = 0, best As Integer = -1
        ' Tries all 120 pixel pairs. The strict > keeps the first pair found at the largest
        ' distance, so a block of a single colour keeps pixels 0 and 1.
        For i As Integer = 0 To 15
            For j As Integer = i + 1 To 15
                Dim d As Integer = Color_Distance(block(i), block(j))
                If d > best Then best = d : first = i : second = j
            Next
        Next
        Dim code0 As Integer = c_rgbto16(block(first).R, block(first).G, block(first).B)
        Dim code1 As Integer = c_rgbto16(block(second).R, block(second).G, block(second).B)
        If code0 < code1 Then
            Dim t As Integer = code0 : code0 = code1 : code1 = t
        End If
        ' Builds the palette from the decoded endpoint colours with the DXT5 flag, which gives
        ' four colours even for DXT1 output; the decoder builds the same four colours whenever
        ' code0 > code1.
        Dim palette() As Color = Color_Palette(code0, code1, DXT_Format.DXT5)
        Dim indices As Long = 0
        ' When the two codes are equal every index stays 0. This matters for DXT1, where the
        ' decoder then builds the three-colour palette with a transparent index 3, but index 0 is
        ' still the shared endpoint colour.
        If code0 <> code1 Then
            For p As Integer = 0 To 15
                Dim nearest As Integer = 0
                For k As Integer = 1 To 3
                    ' The strict < keeps the lower index on ties. Each pixel takes two bits, pixel
                    ' 0 in the lowest, so pixel 5 choosing index 3 sets bits 10 and 11.
                    If Color_Distance(block(p), palette(k)) < Color_Distance(block(p), palette(nearest)) Then nearest = k
                Next
                indices = indices Or (CLng(nearest) << (2 * p))
            Next
        End If
        Dim texel As Texel_Color_Struct
        texel.color_0 = integer_to_shortbytes(code0)
        texel.color_1 = integer_to_shortbytes(code1)
        ' The low 16 index bits (pixels 0-7) form the first word and the high 16 bits (pixels
        ' 8-15) the second, and each word is written low byte first.
        texel.Bitmap_Word_0 = integer_to_shortbytes(CInt(indices And &HFFFFL))
        texel.BitMap_Word_1 = integer_to_shortbytes(CInt((indices >> 16) And &HFFFFL))
        Return New Byte() {texel.color_0.b0, texel.color_0.b1, texel.color_1.b0, texel.color_1.b1,
                           texel.Bitmap_Word_0.b0, texel.Bitmap_Word_0.b1, texel.BitMap_Word_1.b0, texel.BitMap_Word_1.b1}
    End Function
    Private Shared Function Encode_Alpha_Block(ByVal block() As Color) As Byte()
        ' alpha_0 > alpha_1 selects the eight-value palette; equal endpoints use index 0 only.
        Dim texel As Texel_Alpha_DXT5_Struct
        ' Starting at 0 and 255 lets the loop collect the block's maximum into alpha_0 and its
        ' minimum into alpha_1, so alpha_0 >= alpha_1 after the loop.
        texel.alpha_0 = 0
        texel.alpha_1 = 255
        For p As Integer = 0 To 15
            If block(p).A > texel.alpha_0 Then texel.alpha_0 = block(p).A
            If block(p).A < texel.alpha_1 Then texel.alpha_1 = block(p).A
        Next
        ' With alpha_0 = 255 and alpha_1 = 0 the palette is 255, 0, 218, 182, 145, 109, 72, 36. A
        ' pixel alpha of 128 then picks index 4 (145, which is 17 away) over index 5 (109, which
        ' is 19 away).
        Dim palette() As Integer = Alpha_Palette(texel.alpha_0, texel.alpha_1)
        Dim indices As Long = 0
        If texel.alpha_0 <> texel.alpha_1 Then
            For p As Integer = 0 To 15
                Dim nearest As Integer = 0
                For k As Integer = 1 To 7
                    If Math.Abs(block(p).A - palette(k)) < Math.Abs(block(p).A - palette(nearest)) Then nearest = k
                Next
                ' Each pixel takes three bits, pixel 0 lowest, for 48 bits in all; they are
                ' written out below as six bytes, least significant first.
                indices = indices Or (CLng(nearest) << (3 * p))
            Next
        End If
        texel.alpha_byte_2 = CByte(indices And &HFF)
        texel.alpha_byte_3 = CByte((indices >> 8) And &HFF)
        texel.alpha_byte_4 = CByte((indices >> 16) And &HFF)
        texel.alpha_byte_5 = CByte((indices >> 24) And &HFF)
        texel.alpha_byte_6 = CByte((indices >> 32) And &HFF)
        texel.alpha_byte_7 = CByte((indices >> 40) And &HFF)
        Return New Byte() {texel.alpha_0, texel.alpha_1, texel.alpha_byte_2, texel.alpha_byte_3,
                           texel.alpha_byte_4, texel.alpha_byte_5, texel.alpha_byte_6, texel.alpha_byte_7}
    End Function
    ''' <summary>
    ''' Squared distance over red, green and blue only, ignoring alpha. The ^ operator works in
    ''' Double, and the sum, at most 3 * 255^2 = 195075, is converted back to Integer.
    ''' </summary>
    Private Shared Function Color_Distance(ByVal a As Color, ByVal b As Color) As Integer
        Return (CInt(a.R) - b.R) ^ 2 + (CInt(a.G) - b.G) ^ 2 + (CInt(a.B) - b.B) ^ 2
    End Function
    ''' <summary>
    ''' The two derived colours lie one third and two thirds of the way from c0 to c1, truncated by
    ''' integer division. For example, c0 = (248, 0, 0) and c1 = (0, 0, 248) give (165, 0, 82) and
    ''' (82, 0, 165). Every entry made with three-argument FromArgb is opaque.
    ''' </summary>
    Private Shared Function Color_Palette(ByVal code0 As Integer, ByVal code1 As Integer, ByVal format As DXT_Format) As Color()
        Dim c0 As color24 = c_16torgb(code0)
        Dim c1 As color24 = c_16torgb(code1)
        Dim palette(3) As Color
        palette(0) = Color.FromArgb(c0.Red, c0.Green, c0.Blue)
        palette(1) = Color.FromArgb(c1.Red, c1.Green, c1.Blue)
        ' Passing DXT5 forces the four-colour form whatever the order of the codes.
        If code0 > code1 Or format = DXT_Format.DXT5 Then
            palette(2) = Color.FromArgb((2 * CInt(c0.Red) + c1.Red) \ 3, (2 * CInt(c0.Green) + c1.Green) \ 3, (2 * CInt(c0.Blue) + c1.Blue) \ 3)
            palette(3) = Color.FromArgb((CInt(c0.Red) + 2 * c1.Red) \ 3, (CInt(c0.Green) + 2 * c1.Green) \ 3, (CInt(c0.Blue) + 2 * c1.Blue) \ 3)
        Else
            ' DXT1 with code0 <= code1: three colours and transparent black.
            palette(2) = Color.FromArgb((CInt(c0.Red) + c1.Red) \ 2, (CInt(c0.Green) + c1.Green) \ 2, (CInt(c0.Blue) + c1.Blue) \ 2)
            palette(3) = Color.FromArgb(0, 0, 0, 0)
        End If
        Return palette
    End Function
    ''' <summary>
    ''' With a0 &gt; a1, six values are interpolated in sevenths. Otherwise four values are
    ''' interpolated in fifths, index 6 stays 0 from array initialisation and index 7 is 255; for
    ''' example, a0 = 0 and a1 = 100 give 20, 40, 60 and 80 at indices 2 to 5. Equal endpoints take
    ''' the second branch.
    ''' </summary>
    Private Shared Function Alpha_Palette(ByVal a0 As Integer, ByVal a1 As Integer) As Integer()
        Dim palette(7) As Integer
        palette(0) = a0
        palette(1) = a1
        If a0 > a1 Then
            For k As Integer = 2 To 7
                palette(k) = ((8 - k) * a0 + (k - 1) * a1) \ 7
            Next
        Else
            For k As Integer = 2 To 5
                palette(k) = ((6 - k) * a0 + (k - 1) * a1) \ 5
            Next
            palette(7) = 255
        End If
        Return palette
    End Function
    ''' <summary>
    ''' Decodes one square level written by Convert_To_DXT_Stream; its side follows from the
    ''' stream length.
    ''' </summary>
    Public Shared Function Convert_From_DXT_Stream(ByVal data As IO.Stream, ByVal format As DXT_Format) As Bitmap
        Dim w As Integer
        ' Decode_Blocks sets w from the number of bytes left in the stream.
        Dim pixels(,) As Integer = Decode_Blocks(data, format, w)
        Dim result As New Bitmap(w, w, Imaging.PixelFormat.Format32bppArgb)
        For y As Integer = 0 To w - 1
            For x As Integer = 0 To w - 1
                result.SetPixel(x, y, Color.FromArgb(pixels(x, y)))
            Next
        Next
        Return result
    End Function
    ''' <summary>
    ''' As Convert_From_DXT_Stream, as ToArgb values with y = 0 the bottom row (as Image_To_Raw).
    ''' </summary>
    Public Shared Function Convert_From_DXT_Stream_To_Raw_Stream(ByVal data As IO.Stream, ByVal format As DXT_Format) As Output.RawBMPStreamStruct
        Dim w As Integer
        Dim pixels(,) As Integer = Decode_Blocks(data, format, w)
        Dim result As New Output.RawBMPStreamStruct
        result.SizeX = w
        result.SizeY = w
        ReDim result.PixelArray(w - 1, w - 1)
        For y As Integer = 0 To w - 1
            For x As Integer = 0 To w - 1
                ' Row y of the decoded image is stored at row w - 1 - y, so for w = 8 the top row
                ' lands at index 7.
                result.PixelArray(x, w - 1 - y) = pixels(x, y)
            Next
        Next
        Return result
    End Function
    ''' <summary>
    ''' Reads everything from the current position to the end, then derives the side from the block
    ''' count. For example, a 64-by-64 DXT5 image fills 4096 bytes, which is 256 blocks, and
    ''' sqrt(256) * 4 = 64. The block count is assumed to be a perfect square.
    ''' </summary>
    Private Shared Function Decode_Blocks(ByVal data As IO.Stream, ByVal format As DXT_Format, ByRef w As Integer) As Integer(,)
        ' blockSize is used only to compute the side; the offset below advances 8 bytes for each
        ' half of a block.
        Dim blockSize As Integer = If(format = DXT_Format.DXT5, 16, 8)
        Dim bytes(CInt(data.Length - data.Position) - 1) As Byte
        data.Read(bytes, 0, bytes.Length)
        w = CInt(Math.Sqrt(bytes.Length \ blockSize)) * 4
        Dim pixels(w - 1, w - 1) As Integer
        Dim offset As Integer = 0
        For by As Integer = 0 To w - 1 Step 4
            For bx As Integer = 0 To w - 1 Step 4
                Dim alphas(15) As Integer
                If format = DXT_Format.DXT5 Then
                    ' The first two bytes are the endpoint alphas. The next six form a 48-bit
                    ' little-endian value holding the 3-bit indices, pixel 0 lowest.
                    Dim palette() As Integer = Alpha_Palette(bytes(offset), bytes(offset + 1))
                    Dim alphaBits As Long = 0
                    For k As Integer = 0 To 5
                        alphaBits = alphaBits Or (CLng(bytes(offset + 2 + k)) << (8 * k))
                    Next
                    For p As Integer = 0 To 15
                        alphas(p) = palette(CInt((alphaBits >> (3 * p)) And 7))
                    Next
                    offset += 8
                End If
                Dim code0 As Sbytes, code1 As Sbytes, word0 As Sbytes, word1 As Sbytes
                code0.b0 = bytes(offset) : code0.b1 = bytes(offset + 1)
                code1.b0 = bytes(offset + 2) : code1.b1 = bytes(offset + 3)
                word0.b0 = bytes(offset + 4) : word0.b1 = bytes(offset + 5)
                word1.b0 = bytes(offset + 6) : word1.b1 = bytes(offset + 7)
                offset += 8
                ' For DXT5 the format argument forces the four-colour palette, as the encoder
                ' assumed. For DXT1 the order of the codes chooses between four colours and three
                ' colours plus transparent black.
                Dim colors() As Color = Color_Palette(shortbytes_to_integer(code0), shortbytes_to_integer(code1), format)
                ' word0 supplies the indices for pixels 0-7, and word1, shifted up 16 bits, those
                ' for pixels 8-15; each pixel's colour index is the two bits at position 2 * p.
                Dim indices As Long = shortbytes_to_integer(word0) Or (CLng(shortbytes_to_integer(word1)) << 16)
                For p As Integer = 0 To 15
                    Dim c As Color = colors(CInt((indices >> (2 * p)) And 3))
                    ' For DXT1 the alpha comes from the palette entry itself: 255 for the opaque
                    ' colours and 0 for the transparent one.
                    Dim a As Integer = If(format = DXT_Format.DXT5, alphas(p), c.A)
                    pixels(bx + (p Mod 4), by + (p \ 4)) = Color.FromArgb(a, c.R, c.G, c.B).ToArgb
                Next
            Next
        Next
        Return pixels
    End Function

End Class
