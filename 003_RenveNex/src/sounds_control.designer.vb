<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sounds_control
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sounds_control))
        Me.pnl_lights = New System.Windows.Forms.Panel
        Me.btn_spot_menu = New HiFiSimControls.HiFiButton
        Me.btn_strobe_menu = New HiFiSimControls.HiFiButton
        Me.btn_halo_menu = New HiFiSimControls.HiFiButton
        Me.Label11 = New System.Windows.Forms.Label
        Me.btn_spot_previous = New HiFiSimControls.HiFiButton
        Me.btn_spot_next = New HiFiSimControls.HiFiButton
        Me.Label12 = New System.Windows.Forms.Label
        Me.btn_strobe_previous = New HiFiSimControls.HiFiButton
        Me.btn_strobe_next = New HiFiSimControls.HiFiButton
        Me.btn_halo_previous = New HiFiSimControls.HiFiButton
        Me.btn_halo_next = New HiFiSimControls.HiFiButton
        Me.Label13 = New System.Windows.Forms.Label
        Me.pic_halo = New System.Windows.Forms.PictureBox
        Me.pic_strobe = New System.Windows.Forms.PictureBox
        Me.pic_spot = New System.Windows.Forms.PictureBox
        Me.btn_SoundsTab = New HiFiSimControls.HiFiButton
        Me.btn_LightsTab = New HiFiSimControls.HiFiButton
        Me.pnl_sounds = New System.Windows.Forms.Panel
        Me.btn_thunderstorms_menu = New HiFiSimControls.HiFiButton
        Me.btn_externalPrecip_menu = New HiFiSimControls.HiFiButton
        Me.btn_cockpitPrecip_menu = New HiFiSimControls.HiFiButton
        Me.lbl_thunderstorms = New System.Windows.Forms.Label
        Me.btn_thunderstorms_Previous = New HiFiSimControls.HiFiButton
        Me.btn_thunderstorms_next = New HiFiSimControls.HiFiButton
        Me.lbl_externalPrecip = New System.Windows.Forms.Label
        Me.btn_externalPrecip_Previous = New HiFiSimControls.HiFiButton
        Me.btn_externalPrecip_next = New HiFiSimControls.HiFiButton
        Me.btn_cockpitPrecip_Previous = New HiFiSimControls.HiFiButton
        Me.btn_cockpitPrecip_next = New HiFiSimControls.HiFiButton
        Me.lbl_cockpitPrecip = New System.Windows.Forms.Label
        Me.pic_cockpitPrecip = New System.Windows.Forms.PictureBox
        Me.pic_externalPrecip = New System.Windows.Forms.PictureBox
        Me.pic_thunderstorms = New System.Windows.Forms.PictureBox
        Me.pnl_lights.SuspendLayout()
        CType(Me.pic_halo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_strobe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_spot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_sounds.SuspendLayout()
        CType(Me.pic_cockpitPrecip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_externalPrecip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_thunderstorms, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl_lights
        '
        Me.pnl_lights.BackColor = System.Drawing.Color.White
        Me.pnl_lights.BackgroundImage = CType(resources.GetObject("pnl_lights.BackgroundImage"), System.Drawing.Image)
        Me.pnl_lights.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_lights.Controls.Add(Me.btn_spot_menu)
        Me.pnl_lights.Controls.Add(Me.btn_strobe_menu)
        Me.pnl_lights.Controls.Add(Me.btn_halo_menu)
        Me.pnl_lights.Controls.Add(Me.Label11)
        Me.pnl_lights.Controls.Add(Me.btn_spot_previous)
        Me.pnl_lights.Controls.Add(Me.btn_spot_next)
        Me.pnl_lights.Controls.Add(Me.Label12)
        Me.pnl_lights.Controls.Add(Me.btn_strobe_previous)
        Me.pnl_lights.Controls.Add(Me.btn_strobe_next)
        Me.pnl_lights.Controls.Add(Me.btn_halo_previous)
        Me.pnl_lights.Controls.Add(Me.btn_halo_next)
        Me.pnl_lights.Controls.Add(Me.Label13)
        Me.pnl_lights.Controls.Add(Me.pic_halo)
        Me.pnl_lights.Controls.Add(Me.pic_strobe)
        Me.pnl_lights.Controls.Add(Me.pic_spot)
        Me.pnl_lights.ForeColor = System.Drawing.Color.SteelBlue
        Me.pnl_lights.Location = New System.Drawing.Point(1, 34)
        Me.pnl_lights.Name = "pnl_lights"
        Me.pnl_lights.Size = New System.Drawing.Size(706, 135)
        Me.pnl_lights.TabIndex = 114
        '
        'btn_spot_menu
        '
        Me.btn_spot_menu.BackColor = System.Drawing.Color.White
        Me.btn_spot_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_spot_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_spot_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_spot_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_spot_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_spot_menu.ButtonImageDisabled = CType(resources.GetObject("btn_spot_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_spot_menu.ButtonImageDown = CType(resources.GetObject("btn_spot_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_spot_menu.ButtonImageNormal = CType(resources.GetObject("btn_spot_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_spot_menu.ButtonImageOver = CType(resources.GetObject("btn_spot_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_spot_menu.ButtonShadowOffset = 0
        Me.btn_spot_menu.ButtonStyleIsImage = True
        Me.btn_spot_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_spot_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_spot_menu.IconImage = Nothing
        Me.btn_spot_menu.IconPaddingX = 0
        Me.btn_spot_menu.IconPaddingY = 0
        Me.btn_spot_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_spot_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_spot_menu.ImagePaddingX = 0
        Me.btn_spot_menu.ImagePaddingY = 0
        Me.btn_spot_menu.Location = New System.Drawing.Point(620, 103)
        Me.btn_spot_menu.Name = "btn_spot_menu"
        Me.btn_spot_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_spot_menu.SizeToLabel = False
        Me.btn_spot_menu.TabIndex = 154
        Me.btn_spot_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_spot_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_spot_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_spot_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_spot_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_spot_menu.TextPaddingX = 0
        Me.btn_spot_menu.TextPaddingY = 0
        Me.btn_spot_menu.TextShadowOffset = 0
        '
        'btn_strobe_menu
        '
        Me.btn_strobe_menu.BackColor = System.Drawing.Color.White
        Me.btn_strobe_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_strobe_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_strobe_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_strobe_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_strobe_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_strobe_menu.ButtonImageDisabled = CType(resources.GetObject("btn_strobe_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_strobe_menu.ButtonImageDown = CType(resources.GetObject("btn_strobe_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_strobe_menu.ButtonImageNormal = CType(resources.GetObject("btn_strobe_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_strobe_menu.ButtonImageOver = CType(resources.GetObject("btn_strobe_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_strobe_menu.ButtonShadowOffset = 0
        Me.btn_strobe_menu.ButtonStyleIsImage = True
        Me.btn_strobe_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_strobe_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_strobe_menu.IconImage = Nothing
        Me.btn_strobe_menu.IconPaddingX = 0
        Me.btn_strobe_menu.IconPaddingY = 0
        Me.btn_strobe_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_strobe_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_strobe_menu.ImagePaddingX = 0
        Me.btn_strobe_menu.ImagePaddingY = 0
        Me.btn_strobe_menu.Location = New System.Drawing.Point(332, 103)
        Me.btn_strobe_menu.Name = "btn_strobe_menu"
        Me.btn_strobe_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_strobe_menu.SizeToLabel = False
        Me.btn_strobe_menu.TabIndex = 153
        Me.btn_strobe_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_strobe_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_strobe_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_strobe_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_strobe_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_strobe_menu.TextPaddingX = 0
        Me.btn_strobe_menu.TextPaddingY = 0
        Me.btn_strobe_menu.TextShadowOffset = 0
        '
        'btn_halo_menu
        '
        Me.btn_halo_menu.BackColor = System.Drawing.Color.White
        Me.btn_halo_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_halo_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_halo_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_halo_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_halo_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_halo_menu.ButtonImageDisabled = CType(resources.GetObject("btn_halo_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_halo_menu.ButtonImageDown = CType(resources.GetObject("btn_halo_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_halo_menu.ButtonImageNormal = CType(resources.GetObject("btn_halo_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_halo_menu.ButtonImageOver = CType(resources.GetObject("btn_halo_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_halo_menu.ButtonShadowOffset = 0
        Me.btn_halo_menu.ButtonStyleIsImage = True
        Me.btn_halo_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_halo_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_halo_menu.IconImage = Nothing
        Me.btn_halo_menu.IconPaddingX = 0
        Me.btn_halo_menu.IconPaddingY = 0
        Me.btn_halo_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_halo_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_halo_menu.ImagePaddingX = 0
        Me.btn_halo_menu.ImagePaddingY = 0
        Me.btn_halo_menu.Location = New System.Drawing.Point(57, 103)
        Me.btn_halo_menu.Name = "btn_halo_menu"
        Me.btn_halo_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_halo_menu.SizeToLabel = False
        Me.btn_halo_menu.TabIndex = 152
        Me.btn_halo_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_halo_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_halo_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_halo_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_halo_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_halo_menu.TextPaddingX = 0
        Me.btn_halo_menu.TextPaddingY = 0
        Me.btn_halo_menu.TextShadowOffset = 0
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.Location = New System.Drawing.Point(581, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(94, 17)
        Me.Label11.TabIndex = 137
        Me.Label11.Text = "Landing Lights"
        '
        'btn_spot_previous
        '
        Me.btn_spot_previous.BackColor = System.Drawing.Color.White
        Me.btn_spot_previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_spot_previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_spot_previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_spot_previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_spot_previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_spot_previous.ButtonImageDisabled = CType(resources.GetObject("btn_spot_previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_spot_previous.ButtonImageDown = CType(resources.GetObject("btn_spot_previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_spot_previous.ButtonImageNormal = CType(resources.GetObject("btn_spot_previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_spot_previous.ButtonImageOver = CType(resources.GetObject("btn_spot_previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_spot_previous.ButtonShadowOffset = 0
        Me.btn_spot_previous.ButtonStyleIsImage = True
        Me.btn_spot_previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_spot_previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_spot_previous.IconImage = Nothing
        Me.btn_spot_previous.IconPaddingX = 0
        Me.btn_spot_previous.IconPaddingY = 0
        Me.btn_spot_previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_spot_previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_spot_previous.ImagePaddingX = 0
        Me.btn_spot_previous.ImagePaddingY = 0
        Me.btn_spot_previous.Location = New System.Drawing.Point(582, 81)
        Me.btn_spot_previous.Name = "btn_spot_previous"
        Me.btn_spot_previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_spot_previous.SizeToLabel = False
        Me.btn_spot_previous.TabIndex = 136
        Me.btn_spot_previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_spot_previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_spot_previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_spot_previous.TextColorHover = System.Drawing.Color.White
        Me.btn_spot_previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_spot_previous.TextPaddingX = 0
        Me.btn_spot_previous.TextPaddingY = 0
        Me.btn_spot_previous.TextShadowOffset = 0
        '
        'btn_spot_next
        '
        Me.btn_spot_next.BackColor = System.Drawing.Color.White
        Me.btn_spot_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_spot_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_spot_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_spot_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_spot_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_spot_next.ButtonImageDisabled = CType(resources.GetObject("btn_spot_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_spot_next.ButtonImageDown = CType(resources.GetObject("btn_spot_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_spot_next.ButtonImageNormal = CType(resources.GetObject("btn_spot_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_spot_next.ButtonImageOver = CType(resources.GetObject("btn_spot_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_spot_next.ButtonShadowOffset = 0
        Me.btn_spot_next.ButtonStyleIsImage = True
        Me.btn_spot_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_spot_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_spot_next.IconImage = Nothing
        Me.btn_spot_next.IconPaddingX = 0
        Me.btn_spot_next.IconPaddingY = 0
        Me.btn_spot_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_spot_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_spot_next.ImagePaddingX = 0
        Me.btn_spot_next.ImagePaddingY = 0
        Me.btn_spot_next.Location = New System.Drawing.Point(667, 81)
        Me.btn_spot_next.Name = "btn_spot_next"
        Me.btn_spot_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_spot_next.SizeToLabel = False
        Me.btn_spot_next.TabIndex = 135
        Me.btn_spot_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_spot_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_spot_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_spot_next.TextColorHover = System.Drawing.Color.White
        Me.btn_spot_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_spot_next.TextPaddingX = 0
        Me.btn_spot_next.TextPaddingY = 0
        Me.btn_spot_next.TextShadowOffset = 0
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label12.Location = New System.Drawing.Point(292, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(94, 17)
        Me.Label12.TabIndex = 133
        Me.Label12.Text = "Aircraft Strobe"
        '
        'btn_strobe_previous
        '
        Me.btn_strobe_previous.BackColor = System.Drawing.Color.White
        Me.btn_strobe_previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_strobe_previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_strobe_previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_strobe_previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_strobe_previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_strobe_previous.ButtonImageDisabled = CType(resources.GetObject("btn_strobe_previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_strobe_previous.ButtonImageDown = CType(resources.GetObject("btn_strobe_previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_strobe_previous.ButtonImageNormal = CType(resources.GetObject("btn_strobe_previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_strobe_previous.ButtonImageOver = CType(resources.GetObject("btn_strobe_previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_strobe_previous.ButtonShadowOffset = 0
        Me.btn_strobe_previous.ButtonStyleIsImage = True
        Me.btn_strobe_previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_strobe_previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_strobe_previous.IconImage = Nothing
        Me.btn_strobe_previous.IconPaddingX = 0
        Me.btn_strobe_previous.IconPaddingY = 0
        Me.btn_strobe_previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_strobe_previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_strobe_previous.ImagePaddingX = 0
        Me.btn_strobe_previous.ImagePaddingY = 0
        Me.btn_strobe_previous.Location = New System.Drawing.Point(293, 81)
        Me.btn_strobe_previous.Name = "btn_strobe_previous"
        Me.btn_strobe_previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_strobe_previous.SizeToLabel = False
        Me.btn_strobe_previous.TabIndex = 132
        Me.btn_strobe_previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_strobe_previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_strobe_previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_strobe_previous.TextColorHover = System.Drawing.Color.White
        Me.btn_strobe_previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_strobe_previous.TextPaddingX = 0
        Me.btn_strobe_previous.TextPaddingY = 0
        Me.btn_strobe_previous.TextShadowOffset = 0
        '
        'btn_strobe_next
        '
        Me.btn_strobe_next.BackColor = System.Drawing.Color.White
        Me.btn_strobe_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_strobe_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_strobe_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_strobe_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_strobe_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_strobe_next.ButtonImageDisabled = CType(resources.GetObject("btn_strobe_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_strobe_next.ButtonImageDown = CType(resources.GetObject("btn_strobe_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_strobe_next.ButtonImageNormal = CType(resources.GetObject("btn_strobe_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_strobe_next.ButtonImageOver = CType(resources.GetObject("btn_strobe_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_strobe_next.ButtonShadowOffset = 0
        Me.btn_strobe_next.ButtonStyleIsImage = True
        Me.btn_strobe_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_strobe_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_strobe_next.IconImage = Nothing
        Me.btn_strobe_next.IconPaddingX = 0
        Me.btn_strobe_next.IconPaddingY = 0
        Me.btn_strobe_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_strobe_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_strobe_next.ImagePaddingX = 0
        Me.btn_strobe_next.ImagePaddingY = 0
        Me.btn_strobe_next.Location = New System.Drawing.Point(378, 81)
        Me.btn_strobe_next.Name = "btn_strobe_next"
        Me.btn_strobe_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_strobe_next.SizeToLabel = False
        Me.btn_strobe_next.TabIndex = 131
        Me.btn_strobe_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_strobe_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_strobe_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_strobe_next.TextColorHover = System.Drawing.Color.White
        Me.btn_strobe_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_strobe_next.TextPaddingX = 0
        Me.btn_strobe_next.TextPaddingY = 0
        Me.btn_strobe_next.TextShadowOffset = 0
        '
        'btn_halo_previous
        '
        Me.btn_halo_previous.BackColor = System.Drawing.Color.White
        Me.btn_halo_previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_halo_previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_halo_previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_halo_previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_halo_previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_halo_previous.ButtonImageDisabled = CType(resources.GetObject("btn_halo_previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_halo_previous.ButtonImageDown = CType(resources.GetObject("btn_halo_previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_halo_previous.ButtonImageNormal = CType(resources.GetObject("btn_halo_previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_halo_previous.ButtonImageOver = CType(resources.GetObject("btn_halo_previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_halo_previous.ButtonShadowOffset = 0
        Me.btn_halo_previous.ButtonStyleIsImage = True
        Me.btn_halo_previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_halo_previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_halo_previous.IconImage = Nothing
        Me.btn_halo_previous.IconPaddingX = 0
        Me.btn_halo_previous.IconPaddingY = 0
        Me.btn_halo_previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_halo_previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_halo_previous.ImagePaddingX = 0
        Me.btn_halo_previous.ImagePaddingY = 0
        Me.btn_halo_previous.Location = New System.Drawing.Point(17, 81)
        Me.btn_halo_previous.Name = "btn_halo_previous"
        Me.btn_halo_previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_halo_previous.SizeToLabel = False
        Me.btn_halo_previous.TabIndex = 129
        Me.btn_halo_previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_halo_previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_halo_previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_halo_previous.TextColorHover = System.Drawing.Color.White
        Me.btn_halo_previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_halo_previous.TextPaddingX = 0
        Me.btn_halo_previous.TextPaddingY = 0
        Me.btn_halo_previous.TextShadowOffset = 0
        '
        'btn_halo_next
        '
        Me.btn_halo_next.BackColor = System.Drawing.Color.White
        Me.btn_halo_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_halo_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_halo_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_halo_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_halo_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_halo_next.ButtonImageDisabled = CType(resources.GetObject("btn_halo_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_halo_next.ButtonImageDown = CType(resources.GetObject("btn_halo_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_halo_next.ButtonImageNormal = CType(resources.GetObject("btn_halo_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_halo_next.ButtonImageOver = CType(resources.GetObject("btn_halo_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_halo_next.ButtonShadowOffset = 0
        Me.btn_halo_next.ButtonStyleIsImage = True
        Me.btn_halo_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_halo_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_halo_next.IconImage = Nothing
        Me.btn_halo_next.IconPaddingX = 0
        Me.btn_halo_next.IconPaddingY = 0
        Me.btn_halo_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_halo_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_halo_next.ImagePaddingX = 0
        Me.btn_halo_next.ImagePaddingY = 0
        Me.btn_halo_next.Location = New System.Drawing.Point(102, 81)
        Me.btn_halo_next.Name = "btn_halo_next"
        Me.btn_halo_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_halo_next.SizeToLabel = False
        Me.btn_halo_next.TabIndex = 128
        Me.btn_halo_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_halo_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_halo_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_halo_next.TextColorHover = System.Drawing.Color.White
        Me.btn_halo_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_halo_next.TextPaddingX = 0
        Me.btn_halo_next.TextPaddingY = 0
        Me.btn_halo_next.TextShadowOffset = 0
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label13.Location = New System.Drawing.Point(16, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(94, 17)
        Me.Label13.TabIndex = 127
        Me.Label13.Text = "Runway Lights"
        '
        'pic_halo
        '
        Me.pic_halo.BackColor = System.Drawing.Color.White
        Me.pic_halo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_halo.Image = CType(resources.GetObject("pic_halo.Image"), System.Drawing.Image)
        Me.pic_halo.Location = New System.Drawing.Point(16, 21)
        Me.pic_halo.Name = "pic_halo"
        Me.pic_halo.Size = New System.Drawing.Size(105, 79)
        Me.pic_halo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_halo.TabIndex = 126
        Me.pic_halo.TabStop = False
        '
        'pic_strobe
        '
        Me.pic_strobe.BackColor = System.Drawing.Color.White
        Me.pic_strobe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_strobe.Image = CType(resources.GetObject("pic_strobe.Image"), System.Drawing.Image)
        Me.pic_strobe.Location = New System.Drawing.Point(292, 21)
        Me.pic_strobe.Name = "pic_strobe"
        Me.pic_strobe.Size = New System.Drawing.Size(105, 79)
        Me.pic_strobe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_strobe.TabIndex = 130
        Me.pic_strobe.TabStop = False
        '
        'pic_spot
        '
        Me.pic_spot.BackColor = System.Drawing.Color.White
        Me.pic_spot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_spot.Image = CType(resources.GetObject("pic_spot.Image"), System.Drawing.Image)
        Me.pic_spot.Location = New System.Drawing.Point(581, 21)
        Me.pic_spot.Name = "pic_spot"
        Me.pic_spot.Size = New System.Drawing.Size(105, 79)
        Me.pic_spot.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_spot.TabIndex = 134
        Me.pic_spot.TabStop = False
        '
        'btn_SoundsTab
        '
        Me.btn_SoundsTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btn_SoundsTab.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_SoundsTab.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_SoundsTab.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_SoundsTab.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_SoundsTab.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_SoundsTab.ButtonImageDisabled = CType(resources.GetObject("btn_SoundsTab.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_SoundsTab.ButtonImageDown = CType(resources.GetObject("btn_SoundsTab.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_SoundsTab.ButtonImageNormal = CType(resources.GetObject("btn_SoundsTab.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_SoundsTab.ButtonImageOver = CType(resources.GetObject("btn_SoundsTab.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_SoundsTab.ButtonShadowOffset = 0
        Me.btn_SoundsTab.ButtonStyleIsImage = True
        Me.btn_SoundsTab.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SoundsTab.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_SoundsTab.IconImage = Nothing
        Me.btn_SoundsTab.IconPaddingX = 0
        Me.btn_SoundsTab.IconPaddingY = 0
        Me.btn_SoundsTab.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_SoundsTab.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_SoundsTab.ImagePaddingX = 0
        Me.btn_SoundsTab.ImagePaddingY = 0
        Me.btn_SoundsTab.Location = New System.Drawing.Point(125, 0)
        Me.btn_SoundsTab.Name = "btn_SoundsTab"
        Me.btn_SoundsTab.Size = New System.Drawing.Size(125, 35)
        Me.btn_SoundsTab.SizeToLabel = False
        Me.btn_SoundsTab.TabIndex = 116
        Me.btn_SoundsTab.Text = "Weather Sounds"
        Me.btn_SoundsTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_SoundsTab.TextColorDefault = System.Drawing.Color.White
        Me.btn_SoundsTab.TextColorDisabled = System.Drawing.Color.White
        Me.btn_SoundsTab.TextColorHover = System.Drawing.Color.White
        Me.btn_SoundsTab.TextColorNormal = System.Drawing.Color.White
        Me.btn_SoundsTab.TextPaddingX = 0
        Me.btn_SoundsTab.TextPaddingY = 0
        Me.btn_SoundsTab.TextShadowOffset = 0
        '
        'btn_LightsTab
        '
        Me.btn_LightsTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btn_LightsTab.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_LightsTab.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_LightsTab.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_LightsTab.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_LightsTab.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_LightsTab.ButtonImageDisabled = CType(resources.GetObject("btn_LightsTab.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_LightsTab.ButtonImageDown = CType(resources.GetObject("btn_LightsTab.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_LightsTab.ButtonImageNormal = CType(resources.GetObject("btn_LightsTab.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_LightsTab.ButtonImageOver = CType(resources.GetObject("btn_LightsTab.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_LightsTab.ButtonShadowOffset = 0
        Me.btn_LightsTab.ButtonStyleIsImage = True
        Me.btn_LightsTab.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LightsTab.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_LightsTab.IconImage = Nothing
        Me.btn_LightsTab.IconPaddingX = 0
        Me.btn_LightsTab.IconPaddingY = 0
        Me.btn_LightsTab.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_LightsTab.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_LightsTab.ImagePaddingX = 0
        Me.btn_LightsTab.ImagePaddingY = 0
        Me.btn_LightsTab.Location = New System.Drawing.Point(1, 0)
        Me.btn_LightsTab.Name = "btn_LightsTab"
        Me.btn_LightsTab.Size = New System.Drawing.Size(125, 35)
        Me.btn_LightsTab.SizeToLabel = False
        Me.btn_LightsTab.TabIndex = 115
        Me.btn_LightsTab.Text = "Lighting Textures"
        Me.btn_LightsTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_LightsTab.TextColorDefault = System.Drawing.Color.White
        Me.btn_LightsTab.TextColorDisabled = System.Drawing.Color.White
        Me.btn_LightsTab.TextColorHover = System.Drawing.Color.White
        Me.btn_LightsTab.TextColorNormal = System.Drawing.Color.White
        Me.btn_LightsTab.TextPaddingX = 0
        Me.btn_LightsTab.TextPaddingY = 0
        Me.btn_LightsTab.TextShadowOffset = 0
        '
        'pnl_sounds
        '
        Me.pnl_sounds.BackColor = System.Drawing.Color.White
        Me.pnl_sounds.BackgroundImage = CType(resources.GetObject("pnl_sounds.BackgroundImage"), System.Drawing.Image)
        Me.pnl_sounds.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_sounds.Controls.Add(Me.btn_thunderstorms_menu)
        Me.pnl_sounds.Controls.Add(Me.btn_externalPrecip_menu)
        Me.pnl_sounds.Controls.Add(Me.btn_cockpitPrecip_menu)
        Me.pnl_sounds.Controls.Add(Me.lbl_thunderstorms)
        Me.pnl_sounds.Controls.Add(Me.btn_thunderstorms_Previous)
        Me.pnl_sounds.Controls.Add(Me.btn_thunderstorms_next)
        Me.pnl_sounds.Controls.Add(Me.lbl_externalPrecip)
        Me.pnl_sounds.Controls.Add(Me.btn_externalPrecip_Previous)
        Me.pnl_sounds.Controls.Add(Me.btn_externalPrecip_next)
        Me.pnl_sounds.Controls.Add(Me.btn_cockpitPrecip_Previous)
        Me.pnl_sounds.Controls.Add(Me.btn_cockpitPrecip_next)
        Me.pnl_sounds.Controls.Add(Me.lbl_cockpitPrecip)
        Me.pnl_sounds.Controls.Add(Me.pic_cockpitPrecip)
        Me.pnl_sounds.Controls.Add(Me.pic_externalPrecip)
        Me.pnl_sounds.Controls.Add(Me.pic_thunderstorms)
        Me.pnl_sounds.ForeColor = System.Drawing.Color.SteelBlue
        Me.pnl_sounds.Location = New System.Drawing.Point(1, 34)
        Me.pnl_sounds.Name = "pnl_sounds"
        Me.pnl_sounds.Size = New System.Drawing.Size(706, 135)
        Me.pnl_sounds.TabIndex = 117
        '
        'btn_thunderstorms_menu
        '
        Me.btn_thunderstorms_menu.BackColor = System.Drawing.Color.White
        Me.btn_thunderstorms_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_thunderstorms_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_thunderstorms_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_thunderstorms_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_thunderstorms_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_thunderstorms_menu.ButtonImageDisabled = CType(resources.GetObject("btn_thunderstorms_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_thunderstorms_menu.ButtonImageDown = CType(resources.GetObject("btn_thunderstorms_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_thunderstorms_menu.ButtonImageNormal = CType(resources.GetObject("btn_thunderstorms_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_thunderstorms_menu.ButtonImageOver = CType(resources.GetObject("btn_thunderstorms_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_thunderstorms_menu.ButtonShadowOffset = 0
        Me.btn_thunderstorms_menu.ButtonStyleIsImage = True
        Me.btn_thunderstorms_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_thunderstorms_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_thunderstorms_menu.IconImage = Nothing
        Me.btn_thunderstorms_menu.IconPaddingX = 0
        Me.btn_thunderstorms_menu.IconPaddingY = 0
        Me.btn_thunderstorms_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_thunderstorms_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_thunderstorms_menu.ImagePaddingX = 0
        Me.btn_thunderstorms_menu.ImagePaddingY = 0
        Me.btn_thunderstorms_menu.Location = New System.Drawing.Point(620, 103)
        Me.btn_thunderstorms_menu.Name = "btn_thunderstorms_menu"
        Me.btn_thunderstorms_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_thunderstorms_menu.SizeToLabel = False
        Me.btn_thunderstorms_menu.TabIndex = 154
        Me.btn_thunderstorms_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_thunderstorms_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_thunderstorms_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_thunderstorms_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_thunderstorms_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_thunderstorms_menu.TextPaddingX = 0
        Me.btn_thunderstorms_menu.TextPaddingY = 0
        Me.btn_thunderstorms_menu.TextShadowOffset = 0
        '
        'btn_externalPrecip_menu
        '
        Me.btn_externalPrecip_menu.BackColor = System.Drawing.Color.White
        Me.btn_externalPrecip_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_externalPrecip_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_externalPrecip_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_externalPrecip_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_externalPrecip_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_externalPrecip_menu.ButtonImageDisabled = CType(resources.GetObject("btn_externalPrecip_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_externalPrecip_menu.ButtonImageDown = CType(resources.GetObject("btn_externalPrecip_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_externalPrecip_menu.ButtonImageNormal = CType(resources.GetObject("btn_externalPrecip_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_externalPrecip_menu.ButtonImageOver = CType(resources.GetObject("btn_externalPrecip_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_externalPrecip_menu.ButtonShadowOffset = 0
        Me.btn_externalPrecip_menu.ButtonStyleIsImage = True
        Me.btn_externalPrecip_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_externalPrecip_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_externalPrecip_menu.IconImage = Nothing
        Me.btn_externalPrecip_menu.IconPaddingX = 0
        Me.btn_externalPrecip_menu.IconPaddingY = 0
        Me.btn_externalPrecip_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_externalPrecip_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_externalPrecip_menu.ImagePaddingX = 0
        Me.btn_externalPrecip_menu.ImagePaddingY = 0
        Me.btn_externalPrecip_menu.Location = New System.Drawing.Point(332, 103)
        Me.btn_externalPrecip_menu.Name = "btn_externalPrecip_menu"
        Me.btn_externalPrecip_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_externalPrecip_menu.SizeToLabel = False
        Me.btn_externalPrecip_menu.TabIndex = 153
        Me.btn_externalPrecip_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_externalPrecip_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_externalPrecip_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_externalPrecip_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_externalPrecip_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_externalPrecip_menu.TextPaddingX = 0
        Me.btn_externalPrecip_menu.TextPaddingY = 0
        Me.btn_externalPrecip_menu.TextShadowOffset = 0
        '
        'btn_cockpitPrecip_menu
        '
        Me.btn_cockpitPrecip_menu.BackColor = System.Drawing.Color.White
        Me.btn_cockpitPrecip_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_cockpitPrecip_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_cockpitPrecip_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_cockpitPrecip_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_cockpitPrecip_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_cockpitPrecip_menu.ButtonImageDisabled = CType(resources.GetObject("btn_cockpitPrecip_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_cockpitPrecip_menu.ButtonImageDown = CType(resources.GetObject("btn_cockpitPrecip_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_cockpitPrecip_menu.ButtonImageNormal = CType(resources.GetObject("btn_cockpitPrecip_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_cockpitPrecip_menu.ButtonImageOver = CType(resources.GetObject("btn_cockpitPrecip_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_cockpitPrecip_menu.ButtonShadowOffset = 0
        Me.btn_cockpitPrecip_menu.ButtonStyleIsImage = True
        Me.btn_cockpitPrecip_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_cockpitPrecip_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_cockpitPrecip_menu.IconImage = Nothing
        Me.btn_cockpitPrecip_menu.IconPaddingX = 0
        Me.btn_cockpitPrecip_menu.IconPaddingY = 0
        Me.btn_cockpitPrecip_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_cockpitPrecip_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_cockpitPrecip_menu.ImagePaddingX = 0
        Me.btn_cockpitPrecip_menu.ImagePaddingY = 0
        Me.btn_cockpitPrecip_menu.Location = New System.Drawing.Point(57, 103)
        Me.btn_cockpitPrecip_menu.Name = "btn_cockpitPrecip_menu"
        Me.btn_cockpitPrecip_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_cockpitPrecip_menu.SizeToLabel = False
        Me.btn_cockpitPrecip_menu.TabIndex = 152
        Me.btn_cockpitPrecip_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_cockpitPrecip_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_cockpitPrecip_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_cockpitPrecip_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_cockpitPrecip_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_cockpitPrecip_menu.TextPaddingX = 0
        Me.btn_cockpitPrecip_menu.TextPaddingY = 0
        Me.btn_cockpitPrecip_menu.TextShadowOffset = 0
        '
        'lbl_thunderstorms
        '
        Me.lbl_thunderstorms.BackColor = System.Drawing.Color.Transparent
        Me.lbl_thunderstorms.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_thunderstorms.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_thunderstorms.Location = New System.Drawing.Point(581, 4)
        Me.lbl_thunderstorms.Name = "lbl_thunderstorms"
        Me.lbl_thunderstorms.Size = New System.Drawing.Size(94, 17)
        Me.lbl_thunderstorms.TabIndex = 122
        Me.lbl_thunderstorms.Text = "Thunderstorms"
        '
        'btn_thunderstorms_Previous
        '
        Me.btn_thunderstorms_Previous.BackColor = System.Drawing.Color.White
        Me.btn_thunderstorms_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_thunderstorms_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_thunderstorms_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_thunderstorms_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_thunderstorms_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_thunderstorms_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_thunderstorms_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_thunderstorms_Previous.ButtonImageDown = CType(resources.GetObject("btn_thunderstorms_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_thunderstorms_Previous.ButtonImageNormal = CType(resources.GetObject("btn_thunderstorms_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_thunderstorms_Previous.ButtonImageOver = CType(resources.GetObject("btn_thunderstorms_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_thunderstorms_Previous.ButtonShadowOffset = 0
        Me.btn_thunderstorms_Previous.ButtonStyleIsImage = True
        Me.btn_thunderstorms_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_thunderstorms_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_thunderstorms_Previous.IconImage = Nothing
        Me.btn_thunderstorms_Previous.IconPaddingX = 0
        Me.btn_thunderstorms_Previous.IconPaddingY = 0
        Me.btn_thunderstorms_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_thunderstorms_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_thunderstorms_Previous.ImagePaddingX = 0
        Me.btn_thunderstorms_Previous.ImagePaddingY = 0
        Me.btn_thunderstorms_Previous.Location = New System.Drawing.Point(582, 81)
        Me.btn_thunderstorms_Previous.Name = "btn_thunderstorms_Previous"
        Me.btn_thunderstorms_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_thunderstorms_Previous.SizeToLabel = False
        Me.btn_thunderstorms_Previous.TabIndex = 121
        Me.btn_thunderstorms_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_thunderstorms_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_thunderstorms_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_thunderstorms_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_thunderstorms_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_thunderstorms_Previous.TextPaddingX = 0
        Me.btn_thunderstorms_Previous.TextPaddingY = 0
        Me.btn_thunderstorms_Previous.TextShadowOffset = 0
        '
        'btn_thunderstorms_next
        '
        Me.btn_thunderstorms_next.BackColor = System.Drawing.Color.White
        Me.btn_thunderstorms_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_thunderstorms_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_thunderstorms_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_thunderstorms_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_thunderstorms_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_thunderstorms_next.ButtonImageDisabled = CType(resources.GetObject("btn_thunderstorms_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_thunderstorms_next.ButtonImageDown = CType(resources.GetObject("btn_thunderstorms_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_thunderstorms_next.ButtonImageNormal = CType(resources.GetObject("btn_thunderstorms_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_thunderstorms_next.ButtonImageOver = CType(resources.GetObject("btn_thunderstorms_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_thunderstorms_next.ButtonShadowOffset = 0
        Me.btn_thunderstorms_next.ButtonStyleIsImage = True
        Me.btn_thunderstorms_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_thunderstorms_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_thunderstorms_next.IconImage = Nothing
        Me.btn_thunderstorms_next.IconPaddingX = 0
        Me.btn_thunderstorms_next.IconPaddingY = 0
        Me.btn_thunderstorms_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_thunderstorms_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_thunderstorms_next.ImagePaddingX = 0
        Me.btn_thunderstorms_next.ImagePaddingY = 0
        Me.btn_thunderstorms_next.Location = New System.Drawing.Point(667, 81)
        Me.btn_thunderstorms_next.Name = "btn_thunderstorms_next"
        Me.btn_thunderstorms_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_thunderstorms_next.SizeToLabel = False
        Me.btn_thunderstorms_next.TabIndex = 120
        Me.btn_thunderstorms_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_thunderstorms_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_thunderstorms_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_thunderstorms_next.TextColorHover = System.Drawing.Color.White
        Me.btn_thunderstorms_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_thunderstorms_next.TextPaddingX = 0
        Me.btn_thunderstorms_next.TextPaddingY = 0
        Me.btn_thunderstorms_next.TextShadowOffset = 0
        '
        'lbl_externalPrecip
        '
        Me.lbl_externalPrecip.BackColor = System.Drawing.Color.Transparent
        Me.lbl_externalPrecip.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_externalPrecip.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_externalPrecip.Location = New System.Drawing.Point(292, 4)
        Me.lbl_externalPrecip.Name = "lbl_externalPrecip"
        Me.lbl_externalPrecip.Size = New System.Drawing.Size(127, 17)
        Me.lbl_externalPrecip.TabIndex = 118
        Me.lbl_externalPrecip.Text = "External Precipitation"
        '
        'btn_externalPrecip_Previous
        '
        Me.btn_externalPrecip_Previous.BackColor = System.Drawing.Color.White
        Me.btn_externalPrecip_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_externalPrecip_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_externalPrecip_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_externalPrecip_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_externalPrecip_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_externalPrecip_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_externalPrecip_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_externalPrecip_Previous.ButtonImageDown = CType(resources.GetObject("btn_externalPrecip_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_externalPrecip_Previous.ButtonImageNormal = CType(resources.GetObject("btn_externalPrecip_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_externalPrecip_Previous.ButtonImageOver = CType(resources.GetObject("btn_externalPrecip_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_externalPrecip_Previous.ButtonShadowOffset = 0
        Me.btn_externalPrecip_Previous.ButtonStyleIsImage = True
        Me.btn_externalPrecip_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_externalPrecip_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_externalPrecip_Previous.IconImage = Nothing
        Me.btn_externalPrecip_Previous.IconPaddingX = 0
        Me.btn_externalPrecip_Previous.IconPaddingY = 0
        Me.btn_externalPrecip_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_externalPrecip_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_externalPrecip_Previous.ImagePaddingX = 0
        Me.btn_externalPrecip_Previous.ImagePaddingY = 0
        Me.btn_externalPrecip_Previous.Location = New System.Drawing.Point(293, 81)
        Me.btn_externalPrecip_Previous.Name = "btn_externalPrecip_Previous"
        Me.btn_externalPrecip_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_externalPrecip_Previous.SizeToLabel = False
        Me.btn_externalPrecip_Previous.TabIndex = 117
        Me.btn_externalPrecip_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_externalPrecip_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_externalPrecip_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_externalPrecip_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_externalPrecip_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_externalPrecip_Previous.TextPaddingX = 0
        Me.btn_externalPrecip_Previous.TextPaddingY = 0
        Me.btn_externalPrecip_Previous.TextShadowOffset = 0
        '
        'btn_externalPrecip_next
        '
        Me.btn_externalPrecip_next.BackColor = System.Drawing.Color.White
        Me.btn_externalPrecip_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_externalPrecip_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_externalPrecip_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_externalPrecip_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_externalPrecip_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_externalPrecip_next.ButtonImageDisabled = CType(resources.GetObject("btn_externalPrecip_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_externalPrecip_next.ButtonImageDown = CType(resources.GetObject("btn_externalPrecip_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_externalPrecip_next.ButtonImageNormal = CType(resources.GetObject("btn_externalPrecip_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_externalPrecip_next.ButtonImageOver = CType(resources.GetObject("btn_externalPrecip_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_externalPrecip_next.ButtonShadowOffset = 0
        Me.btn_externalPrecip_next.ButtonStyleIsImage = True
        Me.btn_externalPrecip_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_externalPrecip_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_externalPrecip_next.IconImage = Nothing
        Me.btn_externalPrecip_next.IconPaddingX = 0
        Me.btn_externalPrecip_next.IconPaddingY = 0
        Me.btn_externalPrecip_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_externalPrecip_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_externalPrecip_next.ImagePaddingX = 0
        Me.btn_externalPrecip_next.ImagePaddingY = 0
        Me.btn_externalPrecip_next.Location = New System.Drawing.Point(378, 81)
        Me.btn_externalPrecip_next.Name = "btn_externalPrecip_next"
        Me.btn_externalPrecip_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_externalPrecip_next.SizeToLabel = False
        Me.btn_externalPrecip_next.TabIndex = 116
        Me.btn_externalPrecip_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_externalPrecip_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_externalPrecip_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_externalPrecip_next.TextColorHover = System.Drawing.Color.White
        Me.btn_externalPrecip_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_externalPrecip_next.TextPaddingX = 0
        Me.btn_externalPrecip_next.TextPaddingY = 0
        Me.btn_externalPrecip_next.TextShadowOffset = 0
        '
        'btn_cockpitPrecip_Previous
        '
        Me.btn_cockpitPrecip_Previous.BackColor = System.Drawing.Color.White
        Me.btn_cockpitPrecip_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_cockpitPrecip_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_cockpitPrecip_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_cockpitPrecip_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_cockpitPrecip_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_cockpitPrecip_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_cockpitPrecip_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_cockpitPrecip_Previous.ButtonImageDown = CType(resources.GetObject("btn_cockpitPrecip_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_cockpitPrecip_Previous.ButtonImageNormal = CType(resources.GetObject("btn_cockpitPrecip_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_cockpitPrecip_Previous.ButtonImageOver = CType(resources.GetObject("btn_cockpitPrecip_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_cockpitPrecip_Previous.ButtonShadowOffset = 0
        Me.btn_cockpitPrecip_Previous.ButtonStyleIsImage = True
        Me.btn_cockpitPrecip_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_cockpitPrecip_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_cockpitPrecip_Previous.IconImage = Nothing
        Me.btn_cockpitPrecip_Previous.IconPaddingX = 0
        Me.btn_cockpitPrecip_Previous.IconPaddingY = 0
        Me.btn_cockpitPrecip_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_cockpitPrecip_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_cockpitPrecip_Previous.ImagePaddingX = 0
        Me.btn_cockpitPrecip_Previous.ImagePaddingY = 0
        Me.btn_cockpitPrecip_Previous.Location = New System.Drawing.Point(17, 81)
        Me.btn_cockpitPrecip_Previous.Name = "btn_cockpitPrecip_Previous"
        Me.btn_cockpitPrecip_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_cockpitPrecip_Previous.SizeToLabel = False
        Me.btn_cockpitPrecip_Previous.TabIndex = 114
        Me.btn_cockpitPrecip_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_cockpitPrecip_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_cockpitPrecip_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_cockpitPrecip_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_cockpitPrecip_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_cockpitPrecip_Previous.TextPaddingX = 0
        Me.btn_cockpitPrecip_Previous.TextPaddingY = 0
        Me.btn_cockpitPrecip_Previous.TextShadowOffset = 0
        '
        'btn_cockpitPrecip_next
        '
        Me.btn_cockpitPrecip_next.BackColor = System.Drawing.Color.White
        Me.btn_cockpitPrecip_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_cockpitPrecip_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_cockpitPrecip_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_cockpitPrecip_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_cockpitPrecip_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_cockpitPrecip_next.ButtonImageDisabled = CType(resources.GetObject("btn_cockpitPrecip_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_cockpitPrecip_next.ButtonImageDown = CType(resources.GetObject("btn_cockpitPrecip_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_cockpitPrecip_next.ButtonImageNormal = CType(resources.GetObject("btn_cockpitPrecip_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_cockpitPrecip_next.ButtonImageOver = CType(resources.GetObject("btn_cockpitPrecip_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_cockpitPrecip_next.ButtonShadowOffset = 0
        Me.btn_cockpitPrecip_next.ButtonStyleIsImage = True
        Me.btn_cockpitPrecip_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_cockpitPrecip_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_cockpitPrecip_next.IconImage = Nothing
        Me.btn_cockpitPrecip_next.IconPaddingX = 0
        Me.btn_cockpitPrecip_next.IconPaddingY = 0
        Me.btn_cockpitPrecip_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.i24x24
        Me.btn_cockpitPrecip_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_cockpitPrecip_next.ImagePaddingX = 0
        Me.btn_cockpitPrecip_next.ImagePaddingY = 0
        Me.btn_cockpitPrecip_next.Location = New System.Drawing.Point(102, 81)
        Me.btn_cockpitPrecip_next.Name = "btn_cockpitPrecip_next"
        Me.btn_cockpitPrecip_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_cockpitPrecip_next.SizeToLabel = False
        Me.btn_cockpitPrecip_next.TabIndex = 113
        Me.btn_cockpitPrecip_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_cockpitPrecip_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_cockpitPrecip_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_cockpitPrecip_next.TextColorHover = System.Drawing.Color.White
        Me.btn_cockpitPrecip_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_cockpitPrecip_next.TextPaddingX = 0
        Me.btn_cockpitPrecip_next.TextPaddingY = 0
        Me.btn_cockpitPrecip_next.TextShadowOffset = 0
        '
        'lbl_cockpitPrecip
        '
        Me.lbl_cockpitPrecip.BackColor = System.Drawing.Color.Transparent
        Me.lbl_cockpitPrecip.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cockpitPrecip.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_cockpitPrecip.Location = New System.Drawing.Point(16, 4)
        Me.lbl_cockpitPrecip.Name = "lbl_cockpitPrecip"
        Me.lbl_cockpitPrecip.Size = New System.Drawing.Size(132, 17)
        Me.lbl_cockpitPrecip.TabIndex = 112
        Me.lbl_cockpitPrecip.Text = "Cockpit Precipitation"
        '
        'pic_cockpitPrecip
        '
        Me.pic_cockpitPrecip.BackColor = System.Drawing.Color.White
        Me.pic_cockpitPrecip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_cockpitPrecip.Image = CType(resources.GetObject("pic_cockpitPrecip.Image"), System.Drawing.Image)
        Me.pic_cockpitPrecip.Location = New System.Drawing.Point(16, 21)
        Me.pic_cockpitPrecip.Name = "pic_cockpitPrecip"
        Me.pic_cockpitPrecip.Size = New System.Drawing.Size(105, 79)
        Me.pic_cockpitPrecip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_cockpitPrecip.TabIndex = 111
        Me.pic_cockpitPrecip.TabStop = False
        '
        'pic_externalPrecip
        '
        Me.pic_externalPrecip.BackColor = System.Drawing.Color.White
        Me.pic_externalPrecip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_externalPrecip.Image = CType(resources.GetObject("pic_externalPrecip.Image"), System.Drawing.Image)
        Me.pic_externalPrecip.Location = New System.Drawing.Point(292, 21)
        Me.pic_externalPrecip.Name = "pic_externalPrecip"
        Me.pic_externalPrecip.Size = New System.Drawing.Size(105, 79)
        Me.pic_externalPrecip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_externalPrecip.TabIndex = 115
        Me.pic_externalPrecip.TabStop = False
        '
        'pic_thunderstorms
        '
        Me.pic_thunderstorms.BackColor = System.Drawing.Color.White
        Me.pic_thunderstorms.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_thunderstorms.Image = CType(resources.GetObject("pic_thunderstorms.Image"), System.Drawing.Image)
        Me.pic_thunderstorms.Location = New System.Drawing.Point(581, 21)
        Me.pic_thunderstorms.Name = "pic_thunderstorms"
        Me.pic_thunderstorms.Size = New System.Drawing.Size(105, 79)
        Me.pic_thunderstorms.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_thunderstorms.TabIndex = 119
        Me.pic_thunderstorms.TabStop = False
        '
        'sounds_control
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Controls.Add(Me.btn_SoundsTab)
        Me.Controls.Add(Me.btn_LightsTab)
        Me.Controls.Add(Me.pnl_lights)
        Me.Controls.Add(Me.pnl_sounds)
        Me.DoubleBuffered = True
        Me.Name = "sounds_control"
        Me.Size = New System.Drawing.Size(709, 170)
        Me.pnl_lights.ResumeLayout(False)
        CType(Me.pic_halo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_strobe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_spot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_sounds.ResumeLayout(False)
        CType(Me.pic_cockpitPrecip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_externalPrecip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_thunderstorms, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnl_lights As System.Windows.Forms.Panel
    Friend WithEvents btn_SoundsTab As HiFiSimControls.HiFiButton
    Friend WithEvents btn_LightsTab As HiFiSimControls.HiFiButton
    Friend WithEvents pnl_sounds As System.Windows.Forms.Panel
    Friend WithEvents lbl_thunderstorms As System.Windows.Forms.Label
    Friend WithEvents btn_thunderstorms_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_thunderstorms_next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_thunderstorms As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_externalPrecip As System.Windows.Forms.Label
    Friend WithEvents btn_externalPrecip_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_externalPrecip_next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_externalPrecip As System.Windows.Forms.PictureBox
    Friend WithEvents btn_cockpitPrecip_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_cockpitPrecip_next As HiFiSimControls.HiFiButton
    Friend WithEvents lbl_cockpitPrecip As System.Windows.Forms.Label
    Friend WithEvents pic_cockpitPrecip As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btn_spot_previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_spot_next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_spot As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btn_strobe_previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_strobe_next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_strobe As System.Windows.Forms.PictureBox
    Friend WithEvents btn_halo_previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_halo_next As HiFiSimControls.HiFiButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents pic_halo As System.Windows.Forms.PictureBox
    Friend WithEvents btn_halo_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_strobe_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_spot_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_cockpitPrecip_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_thunderstorms_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_externalPrecip_menu As HiFiSimControls.HiFiButton

End Class
