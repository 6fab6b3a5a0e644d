' Lets the user tint a sky texture with six sliders and preview the result. PopSkyEdit sets up the
' tooltips, loads sky_noon_0.bmp from the configured sky folder, shows a resized copy in both
' picture boxes, and fills ten slots of mySkyTextureSetSettings. Each slider change writes the six
' slider values into slot 10 and rebuilds the result from the full-size source image. The change
' handlers use mTooltip and sourceImage, which only PopSkyEdit assigns, so it has to run before
' any slider moves.
Imports FSImaging
Imports FSImaging.imaging_structs

Public Class sky_edit

    ''' <summary>
    ''' Set to True at declaration and cleared once the constructor has run.
    ''' </summary>
    Dim bLoading As Boolean = True
    Dim mTooltip As ToolTip
    ''' <summary>
    ''' The full-size loaded texture; every transform starts again from this, so slider changes
    ''' never compound.
    ''' </summary>
    Dim sourceImage As Bitmap
    ''' <summary>
    ''' Display copy shared by both picture boxes until the first transform replaces the result box
    ''' image.
    ''' </summary>
    Dim resizedImage As Bitmap
    ''' <summary>
    ''' Full-size processed output and its display copy; each transform swaps in new ones and
    ''' disposes these.
    ''' </summary>
    Dim resultBitmap As Bitmap
    Dim resultResizedBitmap As Bitmap

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Double buffering with user painting reduces flicker when the preview is redrawn.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True) ' Prevent Flickering during resize
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.UpdateStyles()

        bLoading = False

    End Sub

    Public Sub PopSkyEdit()

        setTooltips()
        LoadSkyImages()

    End Sub

    Private Sub LoadSkyImages()

        ' Folder, subfolder name and file name are joined with backslashes, and these are then
        ' swapped for the platform separator so the same string works on any OS.
        sourceImage = Image.FromFile((FSXE_Texture_Set_Props.mSkyDayPath & FSXE_Texture_Set_Props.mSkyDay & "\sky_noon_0.bmp").Replace("\"c, IO.Path.DirectorySeparatorChar))
        resizedImage = FSImaging.Manipulate.Resize_Sky(sourceImage)
        pic_source.Image = resizedImage
        pic_result.Image = resizedImage

        ' Runs after the image loads, so the settings arrays are rebuilt on every PopSkyEdit call.
        setupSkyEditStruct()

    End Sub

    Private Sub SkyTransform()

        ' Only slot 10 takes slider values; per setupSkyEditStruct, that slot covers X 1 to 32 on
        ' row Y 255, while slots 1 to 9 keep the zeros set there.
        mySkyTextureSetSettings.red(10) = tkr_red.Value()
        mySkyTextureSetSettings.green(10) = tkr_green.Value()
        mySkyTextureSetSettings.blue(10) = tkr_blue.Value()
        mySkyTextureSetSettings.saturation(10) = tkr_sat.Value()
        mySkyTextureSetSettings.brightness(10) = tkr_brightness.Value()
        mySkyTextureSetSettings.contrast(10) = tkr_contrast.Value()

        ' The old bitmaps are held until the picture box points at the new one, so the box never
        ' paints an image that has already been disposed.
        Dim oldResultBitmap As Bitmap = resultBitmap
        Dim oldResultResizedBitmap As Bitmap = resultResizedBitmap

        ' Processing runs on the full-size source and the result is shrunk afterwards, so every
        ' slider tick reprocesses the whole texture.
        resultBitmap = sky_Colorize.processSkyTexture(sourceImage)
        resultResizedBitmap = FSImaging.Manipulate.Resize_Sky(resultBitmap)

        pic_result.Image = resultResizedBitmap
        If oldResultResizedBitmap IsNot Nothing Then oldResultResizedBitmap.Dispose()
        If oldResultBitmap IsNot Nothing Then oldResultBitmap.Dispose()
        pic_result.Refresh()

    End Sub

    Private Sub setupSkyEditStruct()

        ' Each pass uses ReDim Preserve to grow every array up to index count, so after the loop
        ' each has upper bound 10; index 0 exists but is never set here.
        Dim count As Integer = 1

        Do Until count > 10

            ReDim Preserve mySkyTextureSetSettings.pixelXHigh(count)
            ReDim Preserve mySkyTextureSetSettings.pixelXLow(count)
            ReDim Preserve mySkyTextureSetSettings.pixelY(count)
            ReDim Preserve mySkyTextureSetSettings.red(count)
            ReDim Preserve mySkyTextureSetSettings.green(count)
            ReDim Preserve mySkyTextureSetSettings.blue(count)
            ReDim Preserve mySkyTextureSetSettings.saturation(count)
            ReDim Preserve mySkyTextureSetSettings.brightness(count)
            ReDim Preserve mySkyTextureSetSettings.contrast(count)

            ' Slots 1 to 5 are single columns X=n on row 32, slot 6 spans X 6 to 31, slot 7 is
            ' X=32, slots 8 and 9 span X 1 to 32 on rows 2 and 1, and slot 10 spans X 1 to 32 on
            ' row 255. Coordinates are stored as strings.
            Select Case count

                Case 1
                    mySkyTextureSetSettings.pixelXLow(count) = "1"
                    mySkyTextureSetSettings.pixelXHigh(count) = "1"
                    mySkyTextureSetSettings.pixelY(count) = "32"
                Case 2
                    mySkyTextureSetSettings.pixelXLow(count) = "2"
                    mySkyTextureSetSettings.pixelXHigh(count) = "2"
                    mySkyTextureSetSettings.pixelY(count) = "32"
                Case 3
                    mySkyTextureSetSettings.pixelXLow(count) = "3"
                    mySkyTextureSetSettings.pixelXHigh(count) = "3"
                    mySkyTextureSetSettings.pixelY(count) = "32"
                Case 4
                    mySkyTextureSetSettings.pixelXLow(count) = "4"
                    mySkyTextureSetSettings.pixelXHigh(count) = "4"
                    mySkyTextureSetSettings.pixelY(count) = "32"
                Case 5
                    mySkyTextureSetSettings.pixelXLow(count) = "5"
                    mySkyTextureSetSettings.pixelXHigh(count) = "5"
                    mySkyTextureSetSettings.pixelY(count) = "32"
                Case 6
                    mySkyTextureSetSettings.pixelXLow(count) = "6"
                    mySkyTextureSetSettings.pixelXHigh(count) = "31"
                    mySkyTextureSetSettings.pixelY(count) = "32"
                Case 7
                    mySkyTextureSetSettings.pixelXLow(count) = "32"
                    mySkyTextureSetSettings.pixelXHigh(count) = "32"
                    mySkyTextureSetSettings.pixelY(count) = "32"
                Case 8
                    mySkyTextureSetSettings.pixelXLow(count) = "1"
                    mySkyTextureSetSettings.pixelXHigh(count) = "32"
                    mySkyTextureSetSettings.pixelY(count) = "2"
                Case 9
                    mySkyTextureSetSettings.pixelXLow(count) = "1"
                    mySkyTextureSetSettings.pixelXHigh(count) = "32"
                    mySkyTextureSetSettings.pixelY(count) = "1"
                Case 10
                    mySkyTextureSetSettings.pixelXLow(count) = "1"
                    mySkyTextureSetSettings.pixelXHigh(count) = "32"
                    mySkyTextureSetSettings.pixelY(count) = "255"

            End Select

            ' Every slot's adjustments go back to zero on each load, while the sliders themselves
            ' keep their current positions.
            mySkyTextureSetSettings.red(count) = 0
            mySkyTextureSetSettings.green(count) = 0
            mySkyTextureSetSettings.blue(count) = 0
            mySkyTextureSetSettings.saturation(count) = 0
            mySkyTextureSetSettings.brightness(count) = 0
            mySkyTextureSetSettings.contrast(count) = 0

            count = count + 1

        Loop


    End Sub

    Private Sub setTooltips()

        ' Disposing the earlier ToolTip keeps repeated PopSkyEdit calls from piling up ToolTip
        ' components.
        If mTooltip IsNot Nothing Then mTooltip.Dispose()

        mTooltip = New ToolTip()

        mTooltip.AutoPopDelay = 5000
        mTooltip.InitialDelay = 500
        mTooltip.ReshowDelay = 500

        mTooltip.ShowAlways = False
        mTooltip.ShowAlways = True

        ' The ToolTip is inactive while its texts are assigned and is turned back on once all six
        ' are set.
        mTooltip.Active = False

        With mTooltip

            .SetToolTip(tkr_red, CStr(tkr_red.Value) & "%")
            .SetToolTip(tkr_green, CStr(tkr_green.Value) & "%")
            .SetToolTip(tkr_blue, CStr(tkr_blue.Value) & "%")
            .SetToolTip(tkr_sat, CStr(tkr_sat.Value) & "%")
            .SetToolTip(tkr_brightness, CStr(tkr_brightness.Value) & "%")
            .SetToolTip(tkr_contrast, CStr(tkr_contrast.Value) & "%")

            .Active = True

            .ShowAlways = False
            .ShowAlways = True

        End With

    End Sub

    ''' <summary>
    ''' The handler reads tkr_red.Value rather than the value argument, refreshes the percent
    ''' tooltip, and then reruns the full transform.
    ''' </summary>
    Private Sub tkr_red_ValueChanged(sender As Object, value As Decimal) Handles tkr_red.ValueChanged
        mTooltip.SetToolTip(tkr_red, CStr(tkr_red.Value) & "%")
        SkyTransform()
    End Sub

    Private Sub tkr_green_ValueChanged(sender As Object, value As Decimal) Handles tkr_green.ValueChanged
        mTooltip.SetToolTip(tkr_green, CStr(tkr_green.Value) & "%")
        SkyTransform()
    End Sub

    Private Sub tkr_blue_ValueChanged(sender As Object, value As Decimal) Handles tkr_blue.ValueChanged
        mTooltip.SetToolTip(tkr_blue, CStr(tkr_blue.Value) & "%")
        SkyTransform()
    End Sub

    Private Sub tkr_sat_ValueChanged(sender As Object, value As Decimal) Handles tkr_sat.ValueChanged
        mTooltip.SetToolTip(tkr_sat, CStr(tkr_sat.Value) & "%")
        SkyTransform()
    End Sub

    Private Sub tkr_brightness_ValueChanged(sender As Object, value As Decimal) Handles tkr_brightness.ValueChanged
        mTooltip.SetToolTip(tkr_brightness, CStr(tkr_brightness.Value) & "%")
        SkyTransform()
    End Sub

    Private Sub tkr_contrast_ValueChanged(sender As Object, value As Decimal) Handles tkr_contrast.ValueChanged
        mTooltip.SetToolTip(tkr_contrast, CStr(tkr_contrast.Value) & "%")
        SkyTransform()
    End Sub

    ''' <summary>
    ''' Saving is passed to FSXE_Texture_Set_Functions; this form hands it no bitmap or settings
    ''' directly.
    ''' </summary>
    Private Sub btn_SaveSky_Click(sender As Object, e As EventArgs) Handles btn_SaveSky.Click
        FSXE_Texture_Set_Functions.SaveSkyTetxures()
    End Sub
End Class
