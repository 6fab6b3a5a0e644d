<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSXE_Update_Wx_Influenced_Dialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FSXE_Update_Wx_Influenced_Dialog))
        Me.btn_OK = New HiFiSimControls.HiFiButton
        Me.btn_Cancel = New HiFiSimControls.HiFiButton
        Me.lbl_Header = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txt_AvgSnowIntensity = New System.Windows.Forms.TextBox
        Me.txt_AvgRainIntensity = New System.Windows.Forms.TextBox
        Me.txt_AvgAloftWind = New System.Windows.Forms.TextBox
        Me.txt_AvgSurfaceWind = New System.Windows.Forms.TextBox
        Me.txt_AvgVisibility = New System.Windows.Forms.TextBox
        Me.txt_AvgCloudCover = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbl_Message = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_OK
        '
        Me.btn_OK.BackColor = System.Drawing.Color.Transparent
        Me.btn_OK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_OK.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_OK.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btn_OK.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_OK.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_OK.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_OK.ButtonImageDisabled = CType(resources.GetObject("btn_OK.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_OK.ButtonImageDown = CType(resources.GetObject("btn_OK.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_OK.ButtonImageNormal = CType(resources.GetObject("btn_OK.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_OK.ButtonImageOver = CType(resources.GetObject("btn_OK.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_OK.ButtonShadowOffset = 0
        Me.btn_OK.ButtonStyleIsImage = True
        Me.btn_OK.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OK.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_OK.IconImage = CType(resources.GetObject("btn_OK.IconImage"), System.Drawing.Icon)
        Me.btn_OK.IconPaddingX = 8
        Me.btn_OK.IconPaddingY = 0
        Me.btn_OK.IconSize = HiFiSimControls.HiFiButton.IconSizes.esIconLarge
        Me.btn_OK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_OK.ImagePaddingX = 0
        Me.btn_OK.ImagePaddingY = 0
        Me.btn_OK.Location = New System.Drawing.Point(224, 182)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(75, 23)
        Me.btn_OK.SizeToLabel = False
        Me.btn_OK.TabIndex = 0
        Me.btn_OK.Text = "&OK"
        Me.btn_OK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_OK.TextColorDefault = System.Drawing.Color.White
        Me.btn_OK.TextColorDisabled = System.Drawing.Color.DimGray
        Me.btn_OK.TextColorHover = System.Drawing.Color.White
        Me.btn_OK.TextColorNormal = System.Drawing.Color.White
        Me.btn_OK.TextPaddingX = 17
        Me.btn_OK.TextPaddingY = 0
        Me.btn_OK.TextShadowOffset = 0
        '
        'btn_Cancel
        '
        Me.btn_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.btn_Cancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Cancel.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Cancel.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btn_Cancel.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Cancel.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Cancel.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_Cancel.ButtonImageDisabled = CType(resources.GetObject("btn_Cancel.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_Cancel.ButtonImageDown = CType(resources.GetObject("btn_Cancel.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_Cancel.ButtonImageNormal = CType(resources.GetObject("btn_Cancel.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_Cancel.ButtonImageOver = CType(resources.GetObject("btn_Cancel.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_Cancel.ButtonShadowOffset = 0
        Me.btn_Cancel.ButtonStyleIsImage = True
        Me.btn_Cancel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cancel.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cancel.IconImage = CType(resources.GetObject("btn_Cancel.IconImage"), System.Drawing.Icon)
        Me.btn_Cancel.IconPaddingX = 4
        Me.btn_Cancel.IconPaddingY = 0
        Me.btn_Cancel.IconSize = HiFiSimControls.HiFiButton.IconSizes.esIconLarge
        Me.btn_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cancel.ImagePaddingX = 0
        Me.btn_Cancel.ImagePaddingY = 0
        Me.btn_Cancel.Location = New System.Drawing.Point(305, 182)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(75, 23)
        Me.btn_Cancel.SizeToLabel = False
        Me.btn_Cancel.TabIndex = 1
        Me.btn_Cancel.Text = "&Cancel"
        Me.btn_Cancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Cancel.TextColorDefault = System.Drawing.Color.White
        Me.btn_Cancel.TextColorDisabled = System.Drawing.Color.DimGray
        Me.btn_Cancel.TextColorHover = System.Drawing.Color.White
        Me.btn_Cancel.TextColorNormal = System.Drawing.Color.White
        Me.btn_Cancel.TextPaddingX = 0
        Me.btn_Cancel.TextPaddingY = 0
        Me.btn_Cancel.TextShadowOffset = 0
        '
        'lbl_Header
        '
        Me.lbl_Header.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Header.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Header.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_Header.Location = New System.Drawing.Point(22, 23)
        Me.lbl_Header.Name = "lbl_Header"
        Me.lbl_Header.Size = New System.Drawing.Size(358, 41)
        Me.lbl_Header.TabIndex = 2
        Me.lbl_Header.Text = "ZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZ"
        Me.lbl_Header.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.txt_AvgSnowIntensity)
        Me.GroupBox1.Controls.Add(Me.txt_AvgRainIntensity)
        Me.GroupBox1.Controls.Add(Me.txt_AvgAloftWind)
        Me.GroupBox1.Controls.Add(Me.txt_AvgSurfaceWind)
        Me.GroupBox1.Controls.Add(Me.txt_AvgVisibility)
        Me.GroupBox1.Controls.Add(Me.txt_AvgCloudCover)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lbl_Message)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox1.Location = New System.Drawing.Point(22, 67)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(358, 100)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Enter Your New Wx Influenced Values Between 1 - 10"
        '
        'txt_AvgSnowIntensity
        '
        Me.txt_AvgSnowIntensity.Location = New System.Drawing.Point(327, 72)
        Me.txt_AvgSnowIntensity.MaxLength = 2
        Me.txt_AvgSnowIntensity.Name = "txt_AvgSnowIntensity"
        Me.txt_AvgSnowIntensity.Size = New System.Drawing.Size(22, 21)
        Me.txt_AvgSnowIntensity.TabIndex = 23
        '
        'txt_AvgRainIntensity
        '
        Me.txt_AvgRainIntensity.Location = New System.Drawing.Point(327, 46)
        Me.txt_AvgRainIntensity.MaxLength = 2
        Me.txt_AvgRainIntensity.Name = "txt_AvgRainIntensity"
        Me.txt_AvgRainIntensity.Size = New System.Drawing.Size(22, 21)
        Me.txt_AvgRainIntensity.TabIndex = 21
        '
        'txt_AvgAloftWind
        '
        Me.txt_AvgAloftWind.Location = New System.Drawing.Point(327, 20)
        Me.txt_AvgAloftWind.MaxLength = 2
        Me.txt_AvgAloftWind.Name = "txt_AvgAloftWind"
        Me.txt_AvgAloftWind.Size = New System.Drawing.Size(22, 21)
        Me.txt_AvgAloftWind.TabIndex = 19
        '
        'txt_AvgSurfaceWind
        '
        Me.txt_AvgSurfaceWind.Location = New System.Drawing.Point(148, 72)
        Me.txt_AvgSurfaceWind.MaxLength = 2
        Me.txt_AvgSurfaceWind.Name = "txt_AvgSurfaceWind"
        Me.txt_AvgSurfaceWind.Size = New System.Drawing.Size(22, 21)
        Me.txt_AvgSurfaceWind.TabIndex = 17
        '
        'txt_AvgVisibility
        '
        Me.txt_AvgVisibility.Location = New System.Drawing.Point(148, 46)
        Me.txt_AvgVisibility.MaxLength = 2
        Me.txt_AvgVisibility.Name = "txt_AvgVisibility"
        Me.txt_AvgVisibility.Size = New System.Drawing.Size(22, 21)
        Me.txt_AvgVisibility.TabIndex = 15
        '
        'txt_AvgCloudCover
        '
        Me.txt_AvgCloudCover.Location = New System.Drawing.Point(148, 20)
        Me.txt_AvgCloudCover.MaxLength = 2
        Me.txt_AvgCloudCover.Name = "txt_AvgCloudCover"
        Me.txt_AvgCloudCover.Size = New System.Drawing.Size(22, 21)
        Me.txt_AvgCloudCover.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(179, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(145, 17)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Average Snow Intensity"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(179, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 17)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Average Rain Intensity"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(179, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 17)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Average Aloft Wind"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 17)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Average Surface Wind"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(8, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 17)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Average Visibility"
        '
        'lbl_Message
        '
        Me.lbl_Message.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Message.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Message.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_Message.Location = New System.Drawing.Point(8, 20)
        Me.lbl_Message.Name = "lbl_Message"
        Me.lbl_Message.Size = New System.Drawing.Size(133, 17)
        Me.lbl_Message.TabIndex = 12
        Me.lbl_Message.Text = "Average Cloud Cover"
        '
        'FSXE_Update_Wx_Influenced_Dialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.SlateGray
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(402, 228)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lbl_Header)
        Me.Controls.Add(Me.btn_Cancel)
        Me.Controls.Add(Me.btn_OK)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FSXE_Update_Wx_Influenced_Dialog"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "X Graphics Message Box"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.SlateGray
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_OK As HiFiSimControls.HiFiButton
    Friend WithEvents btn_Cancel As HiFiSimControls.HiFiButton
    Friend WithEvents lbl_Header As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_AvgSnowIntensity As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_AvgRainIntensity As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_AvgAloftWind As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_AvgSurfaceWind As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_AvgVisibility As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_AvgCloudCover As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Message As System.Windows.Forms.Label
End Class
