<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sky_edit
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sky_edit))
        Me.tkr_red = New HiFiSimControls.HiFiTrackBar()
        Me.tkr_green = New HiFiSimControls.HiFiTrackBar()
        Me.tkr_blue = New HiFiSimControls.HiFiTrackBar()
        Me.tkr_sat = New HiFiSimControls.HiFiTrackBar()
        Me.tkr_brightness = New HiFiSimControls.HiFiTrackBar()
        Me.tkr_contrast = New HiFiSimControls.HiFiTrackBar()
        Me.pic_source = New System.Windows.Forms.PictureBox()
        Me.pic_result = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btn_SaveSky = New HiFiSimControls.HiFiButton()
        CType(Me.pic_source, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_result, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tkr_red
        '
        Me.tkr_red.BackColor = System.Drawing.Color.Transparent
        Me.tkr_red.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.tkr_red.BorderStyle = HiFiSimControls.HiFiBorderStyle.None
        Me.tkr_red.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tkr_red.ForeColor = System.Drawing.Color.SteelBlue
        Me.tkr_red.IndentHeight = 6
        Me.tkr_red.IndentWidth = 6
        Me.tkr_red.LargeChange = 2
        Me.tkr_red.Location = New System.Drawing.Point(27, 322)
        Me.tkr_red.Maximum = 100
        Me.tkr_red.Minimum = -100
        Me.tkr_red.Name = "tkr_red"
        Me.tkr_red.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.tkr_red.Size = New System.Drawing.Size(330, 45)
        Me.tkr_red.SmallChange = 1
        Me.tkr_red.TabIndex = 110
        Me.tkr_red.TextTickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.tkr_red.TickColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.tkr_red.TickFrequency = 20
        Me.tkr_red.TickHeight = 2
        Me.tkr_red.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.tkr_red.TrackerColor = System.Drawing.Color.Salmon
        Me.tkr_red.TrackerSize = New System.Drawing.Size(16, 16)
        Me.tkr_red.TrackLineColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.tkr_red.TrackLineHeight = 3
        Me.tkr_red.Value = 0
        '
        'tkr_green
        '
        Me.tkr_green.BackColor = System.Drawing.Color.Transparent
        Me.tkr_green.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.tkr_green.BorderStyle = HiFiSimControls.HiFiBorderStyle.None
        Me.tkr_green.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tkr_green.ForeColor = System.Drawing.Color.SteelBlue
        Me.tkr_green.IndentHeight = 6
        Me.tkr_green.IndentWidth = 6
        Me.tkr_green.LargeChange = 2
        Me.tkr_green.Location = New System.Drawing.Point(27, 404)
        Me.tkr_green.Maximum = 100
        Me.tkr_green.Minimum = -100
        Me.tkr_green.Name = "tkr_green"
        Me.tkr_green.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.tkr_green.Size = New System.Drawing.Size(330, 45)
        Me.tkr_green.SmallChange = 1
        Me.tkr_green.TabIndex = 111
        Me.tkr_green.TextTickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.tkr_green.TickColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.tkr_green.TickFrequency = 20
        Me.tkr_green.TickHeight = 2
        Me.tkr_green.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.tkr_green.TrackerColor = System.Drawing.Color.LimeGreen
        Me.tkr_green.TrackerSize = New System.Drawing.Size(16, 16)
        Me.tkr_green.TrackLineColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.tkr_green.TrackLineHeight = 3
        Me.tkr_green.Value = 0
        '
        'tkr_blue
        '
        Me.tkr_blue.BackColor = System.Drawing.Color.Transparent
        Me.tkr_blue.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.tkr_blue.BorderStyle = HiFiSimControls.HiFiBorderStyle.None
        Me.tkr_blue.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tkr_blue.ForeColor = System.Drawing.Color.SteelBlue
        Me.tkr_blue.IndentHeight = 6
        Me.tkr_blue.IndentWidth = 6
        Me.tkr_blue.LargeChange = 2
        Me.tkr_blue.Location = New System.Drawing.Point(27, 485)
        Me.tkr_blue.Maximum = 100
        Me.tkr_blue.Minimum = -100
        Me.tkr_blue.Name = "tkr_blue"
        Me.tkr_blue.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.tkr_blue.Size = New System.Drawing.Size(330, 45)
        Me.tkr_blue.SmallChange = 1
        Me.tkr_blue.TabIndex = 112
        Me.tkr_blue.TextTickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.tkr_blue.TickColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.tkr_blue.TickFrequency = 20
        Me.tkr_blue.TickHeight = 2
        Me.tkr_blue.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.tkr_blue.TrackerColor = System.Drawing.Color.Blue
        Me.tkr_blue.TrackerSize = New System.Drawing.Size(16, 16)
        Me.tkr_blue.TrackLineColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.tkr_blue.TrackLineHeight = 3
        Me.tkr_blue.Value = 0
        '
        'tkr_sat
        '
        Me.tkr_sat.BackColor = System.Drawing.Color.Transparent
        Me.tkr_sat.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.tkr_sat.BorderStyle = HiFiSimControls.HiFiBorderStyle.None
        Me.tkr_sat.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tkr_sat.ForeColor = System.Drawing.Color.SteelBlue
        Me.tkr_sat.IndentHeight = 6
        Me.tkr_sat.IndentWidth = 6
        Me.tkr_sat.LargeChange = 2
        Me.tkr_sat.Location = New System.Drawing.Point(378, 322)
        Me.tkr_sat.Maximum = 100
        Me.tkr_sat.Minimum = -100
        Me.tkr_sat.Name = "tkr_sat"
        Me.tkr_sat.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.tkr_sat.Size = New System.Drawing.Size(330, 45)
        Me.tkr_sat.SmallChange = 10
        Me.tkr_sat.TabIndex = 113
        Me.tkr_sat.TextTickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.tkr_sat.TickColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.tkr_sat.TickFrequency = 20
        Me.tkr_sat.TickHeight = 2
        Me.tkr_sat.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.tkr_sat.TrackerColor = System.Drawing.Color.Purple
        Me.tkr_sat.TrackerSize = New System.Drawing.Size(16, 16)
        Me.tkr_sat.TrackLineColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.tkr_sat.TrackLineHeight = 3
        Me.tkr_sat.Value = 0
        '
        'tkr_brightness
        '
        Me.tkr_brightness.BackColor = System.Drawing.Color.Transparent
        Me.tkr_brightness.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.tkr_brightness.BorderStyle = HiFiSimControls.HiFiBorderStyle.None
        Me.tkr_brightness.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tkr_brightness.ForeColor = System.Drawing.Color.SteelBlue
        Me.tkr_brightness.IndentHeight = 6
        Me.tkr_brightness.IndentWidth = 6
        Me.tkr_brightness.LargeChange = 2
        Me.tkr_brightness.Location = New System.Drawing.Point(378, 404)
        Me.tkr_brightness.Maximum = 100
        Me.tkr_brightness.Minimum = -100
        Me.tkr_brightness.Name = "tkr_brightness"
        Me.tkr_brightness.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.tkr_brightness.Size = New System.Drawing.Size(330, 45)
        Me.tkr_brightness.SmallChange = 1
        Me.tkr_brightness.TabIndex = 114
        Me.tkr_brightness.TextTickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.tkr_brightness.TickColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.tkr_brightness.TickFrequency = 20
        Me.tkr_brightness.TickHeight = 2
        Me.tkr_brightness.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.tkr_brightness.TrackerColor = System.Drawing.Color.Gold
        Me.tkr_brightness.TrackerSize = New System.Drawing.Size(16, 16)
        Me.tkr_brightness.TrackLineColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.tkr_brightness.TrackLineHeight = 3
        Me.tkr_brightness.Value = 0
        '
        'tkr_contrast
        '
        Me.tkr_contrast.BackColor = System.Drawing.Color.Transparent
        Me.tkr_contrast.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.tkr_contrast.BorderStyle = HiFiSimControls.HiFiBorderStyle.None
        Me.tkr_contrast.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tkr_contrast.ForeColor = System.Drawing.Color.SteelBlue
        Me.tkr_contrast.IndentHeight = 6
        Me.tkr_contrast.IndentWidth = 6
        Me.tkr_contrast.LargeChange = 2
        Me.tkr_contrast.Location = New System.Drawing.Point(378, 485)
        Me.tkr_contrast.Maximum = 100
        Me.tkr_contrast.Minimum = -100
        Me.tkr_contrast.Name = "tkr_contrast"
        Me.tkr_contrast.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.tkr_contrast.Size = New System.Drawing.Size(330, 45)
        Me.tkr_contrast.SmallChange = 1
        Me.tkr_contrast.TabIndex = 115
        Me.tkr_contrast.TextTickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.tkr_contrast.TickColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.tkr_contrast.TickFrequency = 20
        Me.tkr_contrast.TickHeight = 2
        Me.tkr_contrast.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.tkr_contrast.TrackerColor = System.Drawing.Color.Silver
        Me.tkr_contrast.TrackerSize = New System.Drawing.Size(16, 16)
        Me.tkr_contrast.TrackLineColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.tkr_contrast.TrackLineHeight = 3
        Me.tkr_contrast.Value = 0
        '
        'pic_source
        '
        Me.pic_source.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_source.Location = New System.Drawing.Point(60, 37)
        Me.pic_source.Name = "pic_source"
        Me.pic_source.Size = New System.Drawing.Size(256, 256)
        Me.pic_source.TabIndex = 116
        Me.pic_source.TabStop = False
        '
        'pic_result
        '
        Me.pic_result.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_result.Location = New System.Drawing.Point(418, 37)
        Me.pic_result.Name = "pic_result"
        Me.pic_result.Size = New System.Drawing.Size(256, 256)
        Me.pic_result.TabIndex = 117
        Me.pic_result.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(27, 310)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 118
        Me.Label1.Text = "Red"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(27, 388)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 119
        Me.Label2.Text = "Green"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(27, 473)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 120
        Me.Label3.Text = "Blue"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(381, 311)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 121
        Me.Label4.Text = "Saturation"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(381, 388)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 122
        Me.Label5.Text = "Brightness"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label6.Location = New System.Drawing.Point(381, 473)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 123
        Me.Label6.Text = "Contrast"
        '
        'btn_SaveSky
        '
        Me.btn_SaveSky.BackColor = System.Drawing.Color.White
        Me.btn_SaveSky.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_SaveSky.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_SaveSky.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_SaveSky.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_SaveSky.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_SaveSky.ButtonImageDisabled = CType(resources.GetObject("btn_SaveSky.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_SaveSky.ButtonImageDown = CType(resources.GetObject("btn_SaveSky.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_SaveSky.ButtonImageNormal = CType(resources.GetObject("btn_SaveSky.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_SaveSky.ButtonImageOver = CType(resources.GetObject("btn_SaveSky.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_SaveSky.ButtonShadowOffset = 0
        Me.btn_SaveSky.ButtonStyleIsImage = True
        Me.btn_SaveSky.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SaveSky.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_SaveSky.IconImage = CType(resources.GetObject("btn_SaveSky.IconImage"), System.Drawing.Icon)
        Me.btn_SaveSky.IconPaddingX = 6
        Me.btn_SaveSky.IconPaddingY = 1
        Me.btn_SaveSky.IconSize = CType(4, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_SaveSky.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_SaveSky.ImagePaddingX = 0
        Me.btn_SaveSky.ImagePaddingY = 0
        Me.btn_SaveSky.Location = New System.Drawing.Point(579, 543)
        Me.btn_SaveSky.Name = "btn_SaveSky"
        Me.btn_SaveSky.Size = New System.Drawing.Size(129, 25)
        Me.btn_SaveSky.SizeToLabel = False
        Me.btn_SaveSky.TabIndex = 138
        Me.btn_SaveSky.Text = "Save Sky Textures"
        Me.btn_SaveSky.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btn_SaveSky.TextColorDefault = System.Drawing.Color.White
        Me.btn_SaveSky.TextColorDisabled = System.Drawing.Color.DimGray
        Me.btn_SaveSky.TextColorHover = System.Drawing.Color.White
        Me.btn_SaveSky.TextColorNormal = System.Drawing.Color.White
        Me.btn_SaveSky.TextPaddingX = 8
        Me.btn_SaveSky.TextPaddingY = 4
        Me.btn_SaveSky.TextShadowOffset = 0
        '
        'sky_edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Controls.Add(Me.btn_SaveSky)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pic_result)
        Me.Controls.Add(Me.pic_source)
        Me.Controls.Add(Me.tkr_contrast)
        Me.Controls.Add(Me.tkr_brightness)
        Me.Controls.Add(Me.tkr_sat)
        Me.Controls.Add(Me.tkr_blue)
        Me.Controls.Add(Me.tkr_green)
        Me.Controls.Add(Me.tkr_red)
        Me.Name = "sky_edit"
        Me.Size = New System.Drawing.Size(720, 576)
        CType(Me.pic_source, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_result, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tkr_red As HiFiSimControls.HiFiTrackBar
    Friend WithEvents tkr_green As HiFiSimControls.HiFiTrackBar
    Friend WithEvents tkr_blue As HiFiSimControls.HiFiTrackBar
    Friend WithEvents tkr_sat As HiFiSimControls.HiFiTrackBar
    Friend WithEvents tkr_brightness As HiFiSimControls.HiFiTrackBar
    Friend WithEvents tkr_contrast As HiFiSimControls.HiFiTrackBar
    Friend WithEvents pic_source As System.Windows.Forms.PictureBox
    Friend WithEvents pic_result As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btn_SaveSky As HiFiSimControls.HiFiButton

End Class
