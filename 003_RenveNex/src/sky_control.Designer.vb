Partial Class sky_control
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sky_control))
        Me.btn_SunMoonTab = New HiFiSimControls.HiFiButton()
        Me.lbl_moon = New System.Windows.Forms.Label()
        Me.btn_moon_previous = New HiFiSimControls.HiFiButton()
        Me.btn_moon_next = New HiFiSimControls.HiFiButton()
        Me.pic_moon = New System.Windows.Forms.PictureBox()
        Me.btn_sun_previous = New HiFiSimControls.HiFiButton()
        Me.btn_sun_next = New HiFiSimControls.HiFiButton()
        Me.pnl_sunmoon = New System.Windows.Forms.Panel()
        Me.btn_flare_menu = New HiFiSimControls.HiFiButton()
        Me.btn_lightning_menu = New HiFiSimControls.HiFiButton()
        Me.btn_moon_menu = New HiFiSimControls.HiFiButton()
        Me.btn_sun_menu = New HiFiSimControls.HiFiButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_lightning_previous = New HiFiSimControls.HiFiButton()
        Me.btn_lightning_next = New HiFiSimControls.HiFiButton()
        Me.pic_lightning = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btn_flare_previous = New HiFiSimControls.HiFiButton()
        Me.btn_flare_next = New HiFiSimControls.HiFiButton()
        Me.pic_flare = New System.Windows.Forms.PictureBox()
        Me.lbl_Sun = New System.Windows.Forms.Label()
        Me.pic_sun = New System.Windows.Forms.PictureBox()
        Me.pnl_sky = New System.Windows.Forms.Panel()
        Me.btn_sky_night_menu = New HiFiSimControls.HiFiButton()
        Me.btn_sky_dusk_menu = New HiFiSimControls.HiFiButton()
        Me.btn_sky_day_menu = New HiFiSimControls.HiFiButton()
        Me.btn_sky_dawn_menu = New HiFiSimControls.HiFiButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btn_sky_dusk_previous = New HiFiSimControls.HiFiButton()
        Me.btn_sky_dusk_next = New HiFiSimControls.HiFiButton()
        Me.pic_SkyDusk = New System.Windows.Forms.PictureBox()
        Me.lbl_sky_day = New System.Windows.Forms.Label()
        Me.btn_sky_day_previous = New HiFiSimControls.HiFiButton()
        Me.btn_sky_day_next = New HiFiSimControls.HiFiButton()
        Me.pic_SkyDay = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btn_sky_night_previous = New HiFiSimControls.HiFiButton()
        Me.btn_sky_night_next = New HiFiSimControls.HiFiButton()
        Me.pic_SkyNight = New System.Windows.Forms.PictureBox()
        Me.btn_sky_dawn_previous = New HiFiSimControls.HiFiButton()
        Me.btn_sky_dawn_next = New HiFiSimControls.HiFiButton()
        Me.lbl_sky_dawn = New System.Windows.Forms.Label()
        Me.pic_SkyDawn = New System.Windows.Forms.PictureBox()
        Me.btn_SkyTab = New HiFiSimControls.HiFiButton()
        CType(Me.pic_moon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_sunmoon.SuspendLayout()
        CType(Me.pic_lightning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_flare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_sun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_sky.SuspendLayout()
        CType(Me.pic_SkyDusk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_SkyDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_SkyNight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_SkyDawn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_SunMoonTab
        '
        Me.btn_SunMoonTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btn_SunMoonTab.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_SunMoonTab.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_SunMoonTab.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_SunMoonTab.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_SunMoonTab.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_SunMoonTab.ButtonImageDisabled = CType(resources.GetObject("btn_SunMoonTab.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_SunMoonTab.ButtonImageDown = CType(resources.GetObject("btn_SunMoonTab.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_SunMoonTab.ButtonImageNormal = CType(resources.GetObject("btn_SunMoonTab.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_SunMoonTab.ButtonImageOver = CType(resources.GetObject("btn_SunMoonTab.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_SunMoonTab.ButtonShadowOffset = 0
        Me.btn_SunMoonTab.ButtonStyleIsImage = True
        Me.btn_SunMoonTab.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SunMoonTab.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_SunMoonTab.IconImage = Nothing
        Me.btn_SunMoonTab.IconPaddingX = 0
        Me.btn_SunMoonTab.IconPaddingY = 0
        Me.btn_SunMoonTab.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_SunMoonTab.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_SunMoonTab.ImagePaddingX = 0
        Me.btn_SunMoonTab.ImagePaddingY = 0
        Me.btn_SunMoonTab.Location = New System.Drawing.Point(134, 0)
        Me.btn_SunMoonTab.Name = "btn_SunMoonTab"
        Me.btn_SunMoonTab.Size = New System.Drawing.Size(187, 35)
        Me.btn_SunMoonTab.SizeToLabel = False
        Me.btn_SunMoonTab.TabIndex = 153
        Me.btn_SunMoonTab.Text = "Sun/Moon/Lightning Textures"
        Me.btn_SunMoonTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_SunMoonTab.TextColorDefault = System.Drawing.Color.White
        Me.btn_SunMoonTab.TextColorDisabled = System.Drawing.Color.White
        Me.btn_SunMoonTab.TextColorHover = System.Drawing.Color.White
        Me.btn_SunMoonTab.TextColorNormal = System.Drawing.Color.White
        Me.btn_SunMoonTab.TextPaddingX = 0
        Me.btn_SunMoonTab.TextPaddingY = 0
        Me.btn_SunMoonTab.TextShadowOffset = 0
        '
        'lbl_moon
        '
        Me.lbl_moon.BackColor = System.Drawing.Color.Transparent
        Me.lbl_moon.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_moon.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_moon.Location = New System.Drawing.Point(203, 4)
        Me.lbl_moon.Name = "lbl_moon"
        Me.lbl_moon.Size = New System.Drawing.Size(105, 17)
        Me.lbl_moon.TabIndex = 118
        Me.lbl_moon.Text = "Moon"
        '
        'btn_moon_previous
        '
        Me.btn_moon_previous.BackColor = System.Drawing.Color.White
        Me.btn_moon_previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_moon_previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_moon_previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_moon_previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_moon_previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_moon_previous.ButtonImageDisabled = CType(resources.GetObject("btn_moon_previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_moon_previous.ButtonImageDown = CType(resources.GetObject("btn_moon_previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_moon_previous.ButtonImageNormal = CType(resources.GetObject("btn_moon_previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_moon_previous.ButtonImageOver = CType(resources.GetObject("btn_moon_previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_moon_previous.ButtonShadowOffset = 0
        Me.btn_moon_previous.ButtonStyleIsImage = True
        Me.btn_moon_previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_moon_previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_moon_previous.IconImage = Nothing
        Me.btn_moon_previous.IconPaddingX = 0
        Me.btn_moon_previous.IconPaddingY = 0
        Me.btn_moon_previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_moon_previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_moon_previous.ImagePaddingX = 0
        Me.btn_moon_previous.ImagePaddingY = 0
        Me.btn_moon_previous.Location = New System.Drawing.Point(204, 81)
        Me.btn_moon_previous.Name = "btn_moon_previous"
        Me.btn_moon_previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_moon_previous.SizeToLabel = False
        Me.btn_moon_previous.TabIndex = 117
        Me.btn_moon_previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_moon_previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_moon_previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_moon_previous.TextColorHover = System.Drawing.Color.White
        Me.btn_moon_previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_moon_previous.TextPaddingX = 0
        Me.btn_moon_previous.TextPaddingY = 0
        Me.btn_moon_previous.TextShadowOffset = 0
        '
        'btn_moon_next
        '
        Me.btn_moon_next.BackColor = System.Drawing.Color.White
        Me.btn_moon_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_moon_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_moon_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_moon_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_moon_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_moon_next.ButtonImageDisabled = CType(resources.GetObject("btn_moon_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_moon_next.ButtonImageDown = CType(resources.GetObject("btn_moon_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_moon_next.ButtonImageNormal = CType(resources.GetObject("btn_moon_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_moon_next.ButtonImageOver = CType(resources.GetObject("btn_moon_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_moon_next.ButtonShadowOffset = 0
        Me.btn_moon_next.ButtonStyleIsImage = True
        Me.btn_moon_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_moon_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_moon_next.IconImage = Nothing
        Me.btn_moon_next.IconPaddingX = 0
        Me.btn_moon_next.IconPaddingY = 0
        Me.btn_moon_next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_moon_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_moon_next.ImagePaddingX = 0
        Me.btn_moon_next.ImagePaddingY = 0
        Me.btn_moon_next.Location = New System.Drawing.Point(289, 81)
        Me.btn_moon_next.Name = "btn_moon_next"
        Me.btn_moon_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_moon_next.SizeToLabel = False
        Me.btn_moon_next.TabIndex = 116
        Me.btn_moon_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_moon_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_moon_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_moon_next.TextColorHover = System.Drawing.Color.White
        Me.btn_moon_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_moon_next.TextPaddingX = 0
        Me.btn_moon_next.TextPaddingY = 0
        Me.btn_moon_next.TextShadowOffset = 0
        '
        'pic_moon
        '
        Me.pic_moon.BackColor = System.Drawing.Color.White
        Me.pic_moon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_moon.Image = CType(resources.GetObject("pic_moon.Image"), System.Drawing.Image)
        Me.pic_moon.Location = New System.Drawing.Point(203, 21)
        Me.pic_moon.Name = "pic_moon"
        Me.pic_moon.Size = New System.Drawing.Size(105, 79)
        Me.pic_moon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_moon.TabIndex = 115
        Me.pic_moon.TabStop = False
        '
        'btn_sun_previous
        '
        Me.btn_sun_previous.BackColor = System.Drawing.Color.White
        Me.btn_sun_previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sun_previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_sun_previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_sun_previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sun_previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_sun_previous.ButtonImageDisabled = CType(resources.GetObject("btn_sun_previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_sun_previous.ButtonImageDown = CType(resources.GetObject("btn_sun_previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_sun_previous.ButtonImageNormal = CType(resources.GetObject("btn_sun_previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_sun_previous.ButtonImageOver = CType(resources.GetObject("btn_sun_previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_sun_previous.ButtonShadowOffset = 0
        Me.btn_sun_previous.ButtonStyleIsImage = True
        Me.btn_sun_previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_sun_previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sun_previous.IconImage = Nothing
        Me.btn_sun_previous.IconPaddingX = 0
        Me.btn_sun_previous.IconPaddingY = 0
        Me.btn_sun_previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_sun_previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sun_previous.ImagePaddingX = 0
        Me.btn_sun_previous.ImagePaddingY = 0
        Me.btn_sun_previous.Location = New System.Drawing.Point(17, 81)
        Me.btn_sun_previous.Name = "btn_sun_previous"
        Me.btn_sun_previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_sun_previous.SizeToLabel = False
        Me.btn_sun_previous.TabIndex = 114
        Me.btn_sun_previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_sun_previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_sun_previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_sun_previous.TextColorHover = System.Drawing.Color.White
        Me.btn_sun_previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_sun_previous.TextPaddingX = 0
        Me.btn_sun_previous.TextPaddingY = 0
        Me.btn_sun_previous.TextShadowOffset = 0
        '
        'btn_sun_next
        '
        Me.btn_sun_next.BackColor = System.Drawing.Color.White
        Me.btn_sun_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sun_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_sun_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_sun_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sun_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_sun_next.ButtonImageDisabled = CType(resources.GetObject("btn_sun_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_sun_next.ButtonImageDown = CType(resources.GetObject("btn_sun_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_sun_next.ButtonImageNormal = CType(resources.GetObject("btn_sun_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_sun_next.ButtonImageOver = CType(resources.GetObject("btn_sun_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_sun_next.ButtonShadowOffset = 0
        Me.btn_sun_next.ButtonStyleIsImage = True
        Me.btn_sun_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_sun_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sun_next.IconImage = Nothing
        Me.btn_sun_next.IconPaddingX = 0
        Me.btn_sun_next.IconPaddingY = 0
        Me.btn_sun_next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_sun_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sun_next.ImagePaddingX = 0
        Me.btn_sun_next.ImagePaddingY = 0
        Me.btn_sun_next.Location = New System.Drawing.Point(102, 81)
        Me.btn_sun_next.Name = "btn_sun_next"
        Me.btn_sun_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_sun_next.SizeToLabel = False
        Me.btn_sun_next.TabIndex = 113
        Me.btn_sun_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_sun_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_sun_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_sun_next.TextColorHover = System.Drawing.Color.White
        Me.btn_sun_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_sun_next.TextPaddingX = 0
        Me.btn_sun_next.TextPaddingY = 0
        Me.btn_sun_next.TextShadowOffset = 0
        '
        'pnl_sunmoon
        '
        Me.pnl_sunmoon.BackColor = System.Drawing.Color.White
        Me.pnl_sunmoon.BackgroundImage = CType(resources.GetObject("pnl_sunmoon.BackgroundImage"), System.Drawing.Image)
        Me.pnl_sunmoon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_sunmoon.Controls.Add(Me.btn_flare_menu)
        Me.pnl_sunmoon.Controls.Add(Me.btn_lightning_menu)
        Me.pnl_sunmoon.Controls.Add(Me.btn_moon_menu)
        Me.pnl_sunmoon.Controls.Add(Me.btn_sun_menu)
        Me.pnl_sunmoon.Controls.Add(Me.Label1)
        Me.pnl_sunmoon.Controls.Add(Me.btn_lightning_previous)
        Me.pnl_sunmoon.Controls.Add(Me.btn_lightning_next)
        Me.pnl_sunmoon.Controls.Add(Me.pic_lightning)
        Me.pnl_sunmoon.Controls.Add(Me.Label2)
        Me.pnl_sunmoon.Controls.Add(Me.btn_flare_previous)
        Me.pnl_sunmoon.Controls.Add(Me.btn_flare_next)
        Me.pnl_sunmoon.Controls.Add(Me.pic_flare)
        Me.pnl_sunmoon.Controls.Add(Me.lbl_moon)
        Me.pnl_sunmoon.Controls.Add(Me.btn_moon_previous)
        Me.pnl_sunmoon.Controls.Add(Me.btn_moon_next)
        Me.pnl_sunmoon.Controls.Add(Me.pic_moon)
        Me.pnl_sunmoon.Controls.Add(Me.btn_sun_previous)
        Me.pnl_sunmoon.Controls.Add(Me.btn_sun_next)
        Me.pnl_sunmoon.Controls.Add(Me.lbl_Sun)
        Me.pnl_sunmoon.Controls.Add(Me.pic_sun)
        Me.pnl_sunmoon.Location = New System.Drawing.Point(1, 34)
        Me.pnl_sunmoon.Name = "pnl_sunmoon"
        Me.pnl_sunmoon.Size = New System.Drawing.Size(706, 135)
        Me.pnl_sunmoon.TabIndex = 154
        '
        'btn_flare_menu
        '
        Me.btn_flare_menu.BackColor = System.Drawing.Color.White
        Me.btn_flare_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_flare_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_flare_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_flare_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_flare_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_flare_menu.ButtonImageDisabled = CType(resources.GetObject("btn_flare_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_flare_menu.ButtonImageDown = CType(resources.GetObject("btn_flare_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_flare_menu.ButtonImageNormal = CType(resources.GetObject("btn_flare_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_flare_menu.ButtonImageOver = CType(resources.GetObject("btn_flare_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_flare_menu.ButtonShadowOffset = 0
        Me.btn_flare_menu.ButtonStyleIsImage = True
        Me.btn_flare_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_flare_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_flare_menu.IconImage = Nothing
        Me.btn_flare_menu.IconPaddingX = 0
        Me.btn_flare_menu.IconPaddingY = 0
        Me.btn_flare_menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_flare_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_flare_menu.ImagePaddingX = 0
        Me.btn_flare_menu.ImagePaddingY = 0
        Me.btn_flare_menu.Location = New System.Drawing.Point(621, 103)
        Me.btn_flare_menu.Name = "btn_flare_menu"
        Me.btn_flare_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_flare_menu.SizeToLabel = False
        Me.btn_flare_menu.TabIndex = 151
        Me.btn_flare_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_flare_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_flare_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_flare_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_flare_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_flare_menu.TextPaddingX = 0
        Me.btn_flare_menu.TextPaddingY = 0
        Me.btn_flare_menu.TextShadowOffset = 0
        '
        'btn_lightning_menu
        '
        Me.btn_lightning_menu.BackColor = System.Drawing.Color.White
        Me.btn_lightning_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_lightning_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_lightning_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_lightning_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_lightning_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_lightning_menu.ButtonImageDisabled = CType(resources.GetObject("btn_lightning_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_lightning_menu.ButtonImageDown = CType(resources.GetObject("btn_lightning_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_lightning_menu.ButtonImageNormal = CType(resources.GetObject("btn_lightning_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_lightning_menu.ButtonImageOver = CType(resources.GetObject("btn_lightning_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_lightning_menu.ButtonShadowOffset = 0
        Me.btn_lightning_menu.ButtonStyleIsImage = True
        Me.btn_lightning_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_lightning_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_lightning_menu.IconImage = Nothing
        Me.btn_lightning_menu.IconPaddingX = 0
        Me.btn_lightning_menu.IconPaddingY = 0
        Me.btn_lightning_menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_lightning_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_lightning_menu.ImagePaddingX = 0
        Me.btn_lightning_menu.ImagePaddingY = 0
        Me.btn_lightning_menu.Location = New System.Drawing.Point(433, 103)
        Me.btn_lightning_menu.Name = "btn_lightning_menu"
        Me.btn_lightning_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_lightning_menu.SizeToLabel = False
        Me.btn_lightning_menu.TabIndex = 150
        Me.btn_lightning_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_lightning_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_lightning_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_lightning_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_lightning_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_lightning_menu.TextPaddingX = 0
        Me.btn_lightning_menu.TextPaddingY = 0
        Me.btn_lightning_menu.TextShadowOffset = 0
        '
        'btn_moon_menu
        '
        Me.btn_moon_menu.BackColor = System.Drawing.Color.White
        Me.btn_moon_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_moon_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_moon_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_moon_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_moon_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_moon_menu.ButtonImageDisabled = CType(resources.GetObject("btn_moon_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_moon_menu.ButtonImageDown = CType(resources.GetObject("btn_moon_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_moon_menu.ButtonImageNormal = CType(resources.GetObject("btn_moon_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_moon_menu.ButtonImageOver = CType(resources.GetObject("btn_moon_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_moon_menu.ButtonShadowOffset = 0
        Me.btn_moon_menu.ButtonStyleIsImage = True
        Me.btn_moon_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_moon_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_moon_menu.IconImage = Nothing
        Me.btn_moon_menu.IconPaddingX = 0
        Me.btn_moon_menu.IconPaddingY = 0
        Me.btn_moon_menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_moon_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_moon_menu.ImagePaddingX = 0
        Me.btn_moon_menu.ImagePaddingY = 0
        Me.btn_moon_menu.Location = New System.Drawing.Point(244, 103)
        Me.btn_moon_menu.Name = "btn_moon_menu"
        Me.btn_moon_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_moon_menu.SizeToLabel = False
        Me.btn_moon_menu.TabIndex = 149
        Me.btn_moon_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_moon_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_moon_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_moon_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_moon_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_moon_menu.TextPaddingX = 0
        Me.btn_moon_menu.TextPaddingY = 0
        Me.btn_moon_menu.TextShadowOffset = 0
        '
        'btn_sun_menu
        '
        Me.btn_sun_menu.BackColor = System.Drawing.Color.White
        Me.btn_sun_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sun_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_sun_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_sun_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sun_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_sun_menu.ButtonImageDisabled = CType(resources.GetObject("btn_sun_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_sun_menu.ButtonImageDown = CType(resources.GetObject("btn_sun_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_sun_menu.ButtonImageNormal = CType(resources.GetObject("btn_sun_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_sun_menu.ButtonImageOver = CType(resources.GetObject("btn_sun_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_sun_menu.ButtonShadowOffset = 0
        Me.btn_sun_menu.ButtonStyleIsImage = True
        Me.btn_sun_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_sun_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sun_menu.IconImage = Nothing
        Me.btn_sun_menu.IconPaddingX = 0
        Me.btn_sun_menu.IconPaddingY = 0
        Me.btn_sun_menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_sun_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sun_menu.ImagePaddingX = 0
        Me.btn_sun_menu.ImagePaddingY = 0
        Me.btn_sun_menu.Location = New System.Drawing.Point(57, 103)
        Me.btn_sun_menu.Name = "btn_sun_menu"
        Me.btn_sun_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_sun_menu.SizeToLabel = False
        Me.btn_sun_menu.TabIndex = 148
        Me.btn_sun_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_sun_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_sun_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_sun_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_sun_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_sun_menu.TextPaddingX = 0
        Me.btn_sun_menu.TextPaddingY = 0
        Me.btn_sun_menu.TextShadowOffset = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(392, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 17)
        Me.Label1.TabIndex = 145
        Me.Label1.Text = "Lightning"
        '
        'btn_lightning_previous
        '
        Me.btn_lightning_previous.BackColor = System.Drawing.Color.White
        Me.btn_lightning_previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_lightning_previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_lightning_previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_lightning_previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_lightning_previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_lightning_previous.ButtonImageDisabled = CType(resources.GetObject("btn_lightning_previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_lightning_previous.ButtonImageDown = CType(resources.GetObject("btn_lightning_previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_lightning_previous.ButtonImageNormal = CType(resources.GetObject("btn_lightning_previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_lightning_previous.ButtonImageOver = CType(resources.GetObject("btn_lightning_previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_lightning_previous.ButtonShadowOffset = 0
        Me.btn_lightning_previous.ButtonStyleIsImage = True
        Me.btn_lightning_previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_lightning_previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_lightning_previous.IconImage = Nothing
        Me.btn_lightning_previous.IconPaddingX = 0
        Me.btn_lightning_previous.IconPaddingY = 0
        Me.btn_lightning_previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_lightning_previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_lightning_previous.ImagePaddingX = 0
        Me.btn_lightning_previous.ImagePaddingY = 0
        Me.btn_lightning_previous.Location = New System.Drawing.Point(393, 81)
        Me.btn_lightning_previous.Name = "btn_lightning_previous"
        Me.btn_lightning_previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_lightning_previous.SizeToLabel = False
        Me.btn_lightning_previous.TabIndex = 144
        Me.btn_lightning_previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_lightning_previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_lightning_previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_lightning_previous.TextColorHover = System.Drawing.Color.White
        Me.btn_lightning_previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_lightning_previous.TextPaddingX = 0
        Me.btn_lightning_previous.TextPaddingY = 0
        Me.btn_lightning_previous.TextShadowOffset = 0
        '
        'btn_lightning_next
        '
        Me.btn_lightning_next.BackColor = System.Drawing.Color.White
        Me.btn_lightning_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_lightning_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_lightning_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_lightning_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_lightning_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_lightning_next.ButtonImageDisabled = CType(resources.GetObject("btn_lightning_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_lightning_next.ButtonImageDown = CType(resources.GetObject("btn_lightning_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_lightning_next.ButtonImageNormal = CType(resources.GetObject("btn_lightning_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_lightning_next.ButtonImageOver = CType(resources.GetObject("btn_lightning_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_lightning_next.ButtonShadowOffset = 0
        Me.btn_lightning_next.ButtonStyleIsImage = True
        Me.btn_lightning_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_lightning_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_lightning_next.IconImage = Nothing
        Me.btn_lightning_next.IconPaddingX = 0
        Me.btn_lightning_next.IconPaddingY = 0
        Me.btn_lightning_next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_lightning_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_lightning_next.ImagePaddingX = 0
        Me.btn_lightning_next.ImagePaddingY = 0
        Me.btn_lightning_next.Location = New System.Drawing.Point(478, 81)
        Me.btn_lightning_next.Name = "btn_lightning_next"
        Me.btn_lightning_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_lightning_next.SizeToLabel = False
        Me.btn_lightning_next.TabIndex = 143
        Me.btn_lightning_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_lightning_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_lightning_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_lightning_next.TextColorHover = System.Drawing.Color.White
        Me.btn_lightning_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_lightning_next.TextPaddingX = 0
        Me.btn_lightning_next.TextPaddingY = 0
        Me.btn_lightning_next.TextShadowOffset = 0
        '
        'pic_lightning
        '
        Me.pic_lightning.BackColor = System.Drawing.Color.White
        Me.pic_lightning.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_lightning.Image = CType(resources.GetObject("pic_lightning.Image"), System.Drawing.Image)
        Me.pic_lightning.Location = New System.Drawing.Point(392, 21)
        Me.pic_lightning.Name = "pic_lightning"
        Me.pic_lightning.Size = New System.Drawing.Size(105, 79)
        Me.pic_lightning.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_lightning.TabIndex = 142
        Me.pic_lightning.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(581, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 17)
        Me.Label2.TabIndex = 141
        Me.Label2.Text = "Flare"
        '
        'btn_flare_previous
        '
        Me.btn_flare_previous.BackColor = System.Drawing.Color.White
        Me.btn_flare_previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_flare_previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_flare_previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_flare_previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_flare_previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_flare_previous.ButtonImageDisabled = CType(resources.GetObject("btn_flare_previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_flare_previous.ButtonImageDown = CType(resources.GetObject("btn_flare_previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_flare_previous.ButtonImageNormal = CType(resources.GetObject("btn_flare_previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_flare_previous.ButtonImageOver = CType(resources.GetObject("btn_flare_previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_flare_previous.ButtonShadowOffset = 0
        Me.btn_flare_previous.ButtonStyleIsImage = True
        Me.btn_flare_previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_flare_previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_flare_previous.IconImage = Nothing
        Me.btn_flare_previous.IconPaddingX = 0
        Me.btn_flare_previous.IconPaddingY = 0
        Me.btn_flare_previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_flare_previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_flare_previous.ImagePaddingX = 0
        Me.btn_flare_previous.ImagePaddingY = 0
        Me.btn_flare_previous.Location = New System.Drawing.Point(582, 81)
        Me.btn_flare_previous.Name = "btn_flare_previous"
        Me.btn_flare_previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_flare_previous.SizeToLabel = False
        Me.btn_flare_previous.TabIndex = 140
        Me.btn_flare_previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_flare_previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_flare_previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_flare_previous.TextColorHover = System.Drawing.Color.White
        Me.btn_flare_previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_flare_previous.TextPaddingX = 0
        Me.btn_flare_previous.TextPaddingY = 0
        Me.btn_flare_previous.TextShadowOffset = 0
        '
        'btn_flare_next
        '
        Me.btn_flare_next.BackColor = System.Drawing.Color.White
        Me.btn_flare_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_flare_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_flare_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_flare_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_flare_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_flare_next.ButtonImageDisabled = CType(resources.GetObject("btn_flare_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_flare_next.ButtonImageDown = CType(resources.GetObject("btn_flare_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_flare_next.ButtonImageNormal = CType(resources.GetObject("btn_flare_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_flare_next.ButtonImageOver = CType(resources.GetObject("btn_flare_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_flare_next.ButtonShadowOffset = 0
        Me.btn_flare_next.ButtonStyleIsImage = True
        Me.btn_flare_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_flare_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_flare_next.IconImage = Nothing
        Me.btn_flare_next.IconPaddingX = 0
        Me.btn_flare_next.IconPaddingY = 0
        Me.btn_flare_next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_flare_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_flare_next.ImagePaddingX = 0
        Me.btn_flare_next.ImagePaddingY = 0
        Me.btn_flare_next.Location = New System.Drawing.Point(667, 81)
        Me.btn_flare_next.Name = "btn_flare_next"
        Me.btn_flare_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_flare_next.SizeToLabel = False
        Me.btn_flare_next.TabIndex = 139
        Me.btn_flare_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_flare_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_flare_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_flare_next.TextColorHover = System.Drawing.Color.White
        Me.btn_flare_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_flare_next.TextPaddingX = 0
        Me.btn_flare_next.TextPaddingY = 0
        Me.btn_flare_next.TextShadowOffset = 0
        '
        'pic_flare
        '
        Me.pic_flare.BackColor = System.Drawing.Color.White
        Me.pic_flare.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_flare.Image = CType(resources.GetObject("pic_flare.Image"), System.Drawing.Image)
        Me.pic_flare.Location = New System.Drawing.Point(581, 21)
        Me.pic_flare.Name = "pic_flare"
        Me.pic_flare.Size = New System.Drawing.Size(105, 79)
        Me.pic_flare.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_flare.TabIndex = 138
        Me.pic_flare.TabStop = False
        '
        'lbl_Sun
        '
        Me.lbl_Sun.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Sun.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Sun.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_Sun.Location = New System.Drawing.Point(16, 4)
        Me.lbl_Sun.Name = "lbl_Sun"
        Me.lbl_Sun.Size = New System.Drawing.Size(94, 17)
        Me.lbl_Sun.TabIndex = 112
        Me.lbl_Sun.Text = "Sun"
        '
        'pic_sun
        '
        Me.pic_sun.BackColor = System.Drawing.Color.White
        Me.pic_sun.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_sun.Image = CType(resources.GetObject("pic_sun.Image"), System.Drawing.Image)
        Me.pic_sun.Location = New System.Drawing.Point(16, 21)
        Me.pic_sun.Name = "pic_sun"
        Me.pic_sun.Size = New System.Drawing.Size(105, 79)
        Me.pic_sun.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_sun.TabIndex = 111
        Me.pic_sun.TabStop = False
        '
        'pnl_sky
        '
        Me.pnl_sky.BackColor = System.Drawing.Color.White
        Me.pnl_sky.BackgroundImage = CType(resources.GetObject("pnl_sky.BackgroundImage"), System.Drawing.Image)
        Me.pnl_sky.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_sky.Controls.Add(Me.btn_sky_night_menu)
        Me.pnl_sky.Controls.Add(Me.btn_sky_dusk_menu)
        Me.pnl_sky.Controls.Add(Me.btn_sky_day_menu)
        Me.pnl_sky.Controls.Add(Me.btn_sky_dawn_menu)
        Me.pnl_sky.Controls.Add(Me.Label12)
        Me.pnl_sky.Controls.Add(Me.btn_sky_dusk_previous)
        Me.pnl_sky.Controls.Add(Me.btn_sky_dusk_next)
        Me.pnl_sky.Controls.Add(Me.pic_SkyDusk)
        Me.pnl_sky.Controls.Add(Me.lbl_sky_day)
        Me.pnl_sky.Controls.Add(Me.btn_sky_day_previous)
        Me.pnl_sky.Controls.Add(Me.btn_sky_day_next)
        Me.pnl_sky.Controls.Add(Me.pic_SkyDay)
        Me.pnl_sky.Controls.Add(Me.Label7)
        Me.pnl_sky.Controls.Add(Me.btn_sky_night_previous)
        Me.pnl_sky.Controls.Add(Me.btn_sky_night_next)
        Me.pnl_sky.Controls.Add(Me.pic_SkyNight)
        Me.pnl_sky.Controls.Add(Me.btn_sky_dawn_previous)
        Me.pnl_sky.Controls.Add(Me.btn_sky_dawn_next)
        Me.pnl_sky.Controls.Add(Me.lbl_sky_dawn)
        Me.pnl_sky.Controls.Add(Me.pic_SkyDawn)
        Me.pnl_sky.Location = New System.Drawing.Point(1, 34)
        Me.pnl_sky.Name = "pnl_sky"
        Me.pnl_sky.Size = New System.Drawing.Size(706, 135)
        Me.pnl_sky.TabIndex = 157
        '
        'btn_sky_night_menu
        '
        Me.btn_sky_night_menu.BackColor = System.Drawing.Color.White
        Me.btn_sky_night_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_night_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_sky_night_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_sky_night_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_night_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_sky_night_menu.ButtonImageDisabled = CType(resources.GetObject("btn_sky_night_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_sky_night_menu.ButtonImageDown = CType(resources.GetObject("btn_sky_night_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_sky_night_menu.ButtonImageNormal = CType(resources.GetObject("btn_sky_night_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_sky_night_menu.ButtonImageOver = CType(resources.GetObject("btn_sky_night_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_sky_night_menu.ButtonShadowOffset = 0
        Me.btn_sky_night_menu.ButtonStyleIsImage = True
        Me.btn_sky_night_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_sky_night_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_night_menu.IconImage = Nothing
        Me.btn_sky_night_menu.IconPaddingX = 0
        Me.btn_sky_night_menu.IconPaddingY = 0
        Me.btn_sky_night_menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_sky_night_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_night_menu.ImagePaddingX = 0
        Me.btn_sky_night_menu.ImagePaddingY = 0
        Me.btn_sky_night_menu.Location = New System.Drawing.Point(621, 103)
        Me.btn_sky_night_menu.Name = "btn_sky_night_menu"
        Me.btn_sky_night_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_sky_night_menu.SizeToLabel = False
        Me.btn_sky_night_menu.TabIndex = 150
        Me.btn_sky_night_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_sky_night_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_sky_night_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_sky_night_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_sky_night_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_sky_night_menu.TextPaddingX = 0
        Me.btn_sky_night_menu.TextPaddingY = 0
        Me.btn_sky_night_menu.TextShadowOffset = 0
        '
        'btn_sky_dusk_menu
        '
        Me.btn_sky_dusk_menu.BackColor = System.Drawing.Color.White
        Me.btn_sky_dusk_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_dusk_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_sky_dusk_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_sky_dusk_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_dusk_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_sky_dusk_menu.ButtonImageDisabled = CType(resources.GetObject("btn_sky_dusk_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_sky_dusk_menu.ButtonImageDown = CType(resources.GetObject("btn_sky_dusk_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_sky_dusk_menu.ButtonImageNormal = CType(resources.GetObject("btn_sky_dusk_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_sky_dusk_menu.ButtonImageOver = CType(resources.GetObject("btn_sky_dusk_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_sky_dusk_menu.ButtonShadowOffset = 0
        Me.btn_sky_dusk_menu.ButtonStyleIsImage = True
        Me.btn_sky_dusk_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_sky_dusk_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_dusk_menu.IconImage = Nothing
        Me.btn_sky_dusk_menu.IconPaddingX = 0
        Me.btn_sky_dusk_menu.IconPaddingY = 0
        Me.btn_sky_dusk_menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_sky_dusk_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_dusk_menu.ImagePaddingX = 0
        Me.btn_sky_dusk_menu.ImagePaddingY = 0
        Me.btn_sky_dusk_menu.Location = New System.Drawing.Point(433, 103)
        Me.btn_sky_dusk_menu.Name = "btn_sky_dusk_menu"
        Me.btn_sky_dusk_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_sky_dusk_menu.SizeToLabel = False
        Me.btn_sky_dusk_menu.TabIndex = 149
        Me.btn_sky_dusk_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_sky_dusk_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_sky_dusk_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_sky_dusk_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_sky_dusk_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_sky_dusk_menu.TextPaddingX = 0
        Me.btn_sky_dusk_menu.TextPaddingY = 0
        Me.btn_sky_dusk_menu.TextShadowOffset = 0
        '
        'btn_sky_day_menu
        '
        Me.btn_sky_day_menu.BackColor = System.Drawing.Color.White
        Me.btn_sky_day_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_day_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_sky_day_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_sky_day_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_day_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_sky_day_menu.ButtonImageDisabled = CType(resources.GetObject("btn_sky_day_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_sky_day_menu.ButtonImageDown = CType(resources.GetObject("btn_sky_day_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_sky_day_menu.ButtonImageNormal = CType(resources.GetObject("btn_sky_day_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_sky_day_menu.ButtonImageOver = CType(resources.GetObject("btn_sky_day_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_sky_day_menu.ButtonShadowOffset = 0
        Me.btn_sky_day_menu.ButtonStyleIsImage = True
        Me.btn_sky_day_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_sky_day_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_day_menu.IconImage = Nothing
        Me.btn_sky_day_menu.IconPaddingX = 0
        Me.btn_sky_day_menu.IconPaddingY = 0
        Me.btn_sky_day_menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_sky_day_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_day_menu.ImagePaddingX = 0
        Me.btn_sky_day_menu.ImagePaddingY = 0
        Me.btn_sky_day_menu.Location = New System.Drawing.Point(244, 103)
        Me.btn_sky_day_menu.Name = "btn_sky_day_menu"
        Me.btn_sky_day_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_sky_day_menu.SizeToLabel = False
        Me.btn_sky_day_menu.TabIndex = 148
        Me.btn_sky_day_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_sky_day_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_sky_day_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_sky_day_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_sky_day_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_sky_day_menu.TextPaddingX = 0
        Me.btn_sky_day_menu.TextPaddingY = 0
        Me.btn_sky_day_menu.TextShadowOffset = 0
        '
        'btn_sky_dawn_menu
        '
        Me.btn_sky_dawn_menu.BackColor = System.Drawing.Color.White
        Me.btn_sky_dawn_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_dawn_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_sky_dawn_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_sky_dawn_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_dawn_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_sky_dawn_menu.ButtonImageDisabled = CType(resources.GetObject("btn_sky_dawn_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_sky_dawn_menu.ButtonImageDown = CType(resources.GetObject("btn_sky_dawn_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_sky_dawn_menu.ButtonImageNormal = CType(resources.GetObject("btn_sky_dawn_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_sky_dawn_menu.ButtonImageOver = CType(resources.GetObject("btn_sky_dawn_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_sky_dawn_menu.ButtonShadowOffset = 0
        Me.btn_sky_dawn_menu.ButtonStyleIsImage = True
        Me.btn_sky_dawn_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_sky_dawn_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_dawn_menu.IconImage = Nothing
        Me.btn_sky_dawn_menu.IconPaddingX = 0
        Me.btn_sky_dawn_menu.IconPaddingY = 0
        Me.btn_sky_dawn_menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_sky_dawn_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_dawn_menu.ImagePaddingX = 0
        Me.btn_sky_dawn_menu.ImagePaddingY = 0
        Me.btn_sky_dawn_menu.Location = New System.Drawing.Point(57, 103)
        Me.btn_sky_dawn_menu.Name = "btn_sky_dawn_menu"
        Me.btn_sky_dawn_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_sky_dawn_menu.SizeToLabel = False
        Me.btn_sky_dawn_menu.TabIndex = 147
        Me.btn_sky_dawn_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_sky_dawn_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_sky_dawn_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_sky_dawn_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_sky_dawn_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_sky_dawn_menu.TextPaddingX = 0
        Me.btn_sky_dawn_menu.TextPaddingY = 0
        Me.btn_sky_dawn_menu.TextShadowOffset = 0
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label12.Location = New System.Drawing.Point(392, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 17)
        Me.Label12.TabIndex = 133
        Me.Label12.Text = "Sky Dusk"
        '
        'btn_sky_dusk_previous
        '
        Me.btn_sky_dusk_previous.BackColor = System.Drawing.Color.White
        Me.btn_sky_dusk_previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_dusk_previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_sky_dusk_previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_sky_dusk_previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_dusk_previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_sky_dusk_previous.ButtonImageDisabled = CType(resources.GetObject("btn_sky_dusk_previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_sky_dusk_previous.ButtonImageDown = CType(resources.GetObject("btn_sky_dusk_previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_sky_dusk_previous.ButtonImageNormal = CType(resources.GetObject("btn_sky_dusk_previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_sky_dusk_previous.ButtonImageOver = CType(resources.GetObject("btn_sky_dusk_previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_sky_dusk_previous.ButtonShadowOffset = 0
        Me.btn_sky_dusk_previous.ButtonStyleIsImage = True
        Me.btn_sky_dusk_previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_sky_dusk_previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_dusk_previous.IconImage = Nothing
        Me.btn_sky_dusk_previous.IconPaddingX = 0
        Me.btn_sky_dusk_previous.IconPaddingY = 0
        Me.btn_sky_dusk_previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_sky_dusk_previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_dusk_previous.ImagePaddingX = 0
        Me.btn_sky_dusk_previous.ImagePaddingY = 0
        Me.btn_sky_dusk_previous.Location = New System.Drawing.Point(393, 81)
        Me.btn_sky_dusk_previous.Name = "btn_sky_dusk_previous"
        Me.btn_sky_dusk_previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_sky_dusk_previous.SizeToLabel = False
        Me.btn_sky_dusk_previous.TabIndex = 132
        Me.btn_sky_dusk_previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_sky_dusk_previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_sky_dusk_previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_sky_dusk_previous.TextColorHover = System.Drawing.Color.White
        Me.btn_sky_dusk_previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_sky_dusk_previous.TextPaddingX = 0
        Me.btn_sky_dusk_previous.TextPaddingY = 0
        Me.btn_sky_dusk_previous.TextShadowOffset = 0
        '
        'btn_sky_dusk_next
        '
        Me.btn_sky_dusk_next.BackColor = System.Drawing.Color.White
        Me.btn_sky_dusk_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_dusk_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_sky_dusk_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_sky_dusk_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_dusk_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_sky_dusk_next.ButtonImageDisabled = CType(resources.GetObject("btn_sky_dusk_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_sky_dusk_next.ButtonImageDown = CType(resources.GetObject("btn_sky_dusk_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_sky_dusk_next.ButtonImageNormal = CType(resources.GetObject("btn_sky_dusk_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_sky_dusk_next.ButtonImageOver = CType(resources.GetObject("btn_sky_dusk_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_sky_dusk_next.ButtonShadowOffset = 0
        Me.btn_sky_dusk_next.ButtonStyleIsImage = True
        Me.btn_sky_dusk_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_sky_dusk_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_dusk_next.IconImage = Nothing
        Me.btn_sky_dusk_next.IconPaddingX = 0
        Me.btn_sky_dusk_next.IconPaddingY = 0
        Me.btn_sky_dusk_next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_sky_dusk_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_dusk_next.ImagePaddingX = 0
        Me.btn_sky_dusk_next.ImagePaddingY = 0
        Me.btn_sky_dusk_next.Location = New System.Drawing.Point(478, 81)
        Me.btn_sky_dusk_next.Name = "btn_sky_dusk_next"
        Me.btn_sky_dusk_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_sky_dusk_next.SizeToLabel = False
        Me.btn_sky_dusk_next.TabIndex = 131
        Me.btn_sky_dusk_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_sky_dusk_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_sky_dusk_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_sky_dusk_next.TextColorHover = System.Drawing.Color.White
        Me.btn_sky_dusk_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_sky_dusk_next.TextPaddingX = 0
        Me.btn_sky_dusk_next.TextPaddingY = 0
        Me.btn_sky_dusk_next.TextShadowOffset = 0
        '
        'pic_SkyDusk
        '
        Me.pic_SkyDusk.BackColor = System.Drawing.Color.White
        Me.pic_SkyDusk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_SkyDusk.Image = CType(resources.GetObject("pic_SkyDusk.Image"), System.Drawing.Image)
        Me.pic_SkyDusk.Location = New System.Drawing.Point(392, 21)
        Me.pic_SkyDusk.Name = "pic_SkyDusk"
        Me.pic_SkyDusk.Size = New System.Drawing.Size(105, 79)
        Me.pic_SkyDusk.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_SkyDusk.TabIndex = 130
        Me.pic_SkyDusk.TabStop = False
        '
        'lbl_sky_day
        '
        Me.lbl_sky_day.BackColor = System.Drawing.Color.Transparent
        Me.lbl_sky_day.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_sky_day.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_sky_day.Location = New System.Drawing.Point(203, 4)
        Me.lbl_sky_day.Name = "lbl_sky_day"
        Me.lbl_sky_day.Size = New System.Drawing.Size(105, 17)
        Me.lbl_sky_day.TabIndex = 128
        Me.lbl_sky_day.Text = "Sky Day"
        '
        'btn_sky_day_previous
        '
        Me.btn_sky_day_previous.BackColor = System.Drawing.Color.White
        Me.btn_sky_day_previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_day_previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_sky_day_previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_sky_day_previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_day_previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_sky_day_previous.ButtonImageDisabled = CType(resources.GetObject("btn_sky_day_previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_sky_day_previous.ButtonImageDown = CType(resources.GetObject("btn_sky_day_previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_sky_day_previous.ButtonImageNormal = CType(resources.GetObject("btn_sky_day_previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_sky_day_previous.ButtonImageOver = CType(resources.GetObject("btn_sky_day_previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_sky_day_previous.ButtonShadowOffset = 0
        Me.btn_sky_day_previous.ButtonStyleIsImage = True
        Me.btn_sky_day_previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_sky_day_previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_day_previous.IconImage = Nothing
        Me.btn_sky_day_previous.IconPaddingX = 0
        Me.btn_sky_day_previous.IconPaddingY = 0
        Me.btn_sky_day_previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_sky_day_previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_day_previous.ImagePaddingX = 0
        Me.btn_sky_day_previous.ImagePaddingY = 0
        Me.btn_sky_day_previous.Location = New System.Drawing.Point(204, 81)
        Me.btn_sky_day_previous.Name = "btn_sky_day_previous"
        Me.btn_sky_day_previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_sky_day_previous.SizeToLabel = False
        Me.btn_sky_day_previous.TabIndex = 127
        Me.btn_sky_day_previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_sky_day_previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_sky_day_previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_sky_day_previous.TextColorHover = System.Drawing.Color.White
        Me.btn_sky_day_previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_sky_day_previous.TextPaddingX = 0
        Me.btn_sky_day_previous.TextPaddingY = 0
        Me.btn_sky_day_previous.TextShadowOffset = 0
        '
        'btn_sky_day_next
        '
        Me.btn_sky_day_next.BackColor = System.Drawing.Color.White
        Me.btn_sky_day_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_day_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_sky_day_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_sky_day_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_day_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_sky_day_next.ButtonImageDisabled = CType(resources.GetObject("btn_sky_day_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_sky_day_next.ButtonImageDown = CType(resources.GetObject("btn_sky_day_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_sky_day_next.ButtonImageNormal = CType(resources.GetObject("btn_sky_day_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_sky_day_next.ButtonImageOver = CType(resources.GetObject("btn_sky_day_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_sky_day_next.ButtonShadowOffset = 0
        Me.btn_sky_day_next.ButtonStyleIsImage = True
        Me.btn_sky_day_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_sky_day_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_day_next.IconImage = Nothing
        Me.btn_sky_day_next.IconPaddingX = 0
        Me.btn_sky_day_next.IconPaddingY = 0
        Me.btn_sky_day_next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_sky_day_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_day_next.ImagePaddingX = 0
        Me.btn_sky_day_next.ImagePaddingY = 0
        Me.btn_sky_day_next.Location = New System.Drawing.Point(289, 81)
        Me.btn_sky_day_next.Name = "btn_sky_day_next"
        Me.btn_sky_day_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_sky_day_next.SizeToLabel = False
        Me.btn_sky_day_next.TabIndex = 126
        Me.btn_sky_day_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_sky_day_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_sky_day_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_sky_day_next.TextColorHover = System.Drawing.Color.White
        Me.btn_sky_day_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_sky_day_next.TextPaddingX = 0
        Me.btn_sky_day_next.TextPaddingY = 0
        Me.btn_sky_day_next.TextShadowOffset = 0
        '
        'pic_SkyDay
        '
        Me.pic_SkyDay.BackColor = System.Drawing.Color.White
        Me.pic_SkyDay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_SkyDay.Image = CType(resources.GetObject("pic_SkyDay.Image"), System.Drawing.Image)
        Me.pic_SkyDay.Location = New System.Drawing.Point(203, 21)
        Me.pic_SkyDay.Name = "pic_SkyDay"
        Me.pic_SkyDay.Size = New System.Drawing.Size(105, 79)
        Me.pic_SkyDay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_SkyDay.TabIndex = 125
        Me.pic_SkyDay.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label7.Location = New System.Drawing.Point(581, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 17)
        Me.Label7.TabIndex = 118
        Me.Label7.Text = "Sky Night"
        '
        'btn_sky_night_previous
        '
        Me.btn_sky_night_previous.BackColor = System.Drawing.Color.White
        Me.btn_sky_night_previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_night_previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_sky_night_previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_sky_night_previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_night_previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_sky_night_previous.ButtonImageDisabled = CType(resources.GetObject("btn_sky_night_previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_sky_night_previous.ButtonImageDown = CType(resources.GetObject("btn_sky_night_previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_sky_night_previous.ButtonImageNormal = CType(resources.GetObject("btn_sky_night_previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_sky_night_previous.ButtonImageOver = CType(resources.GetObject("btn_sky_night_previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_sky_night_previous.ButtonShadowOffset = 0
        Me.btn_sky_night_previous.ButtonStyleIsImage = True
        Me.btn_sky_night_previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_sky_night_previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_night_previous.IconImage = Nothing
        Me.btn_sky_night_previous.IconPaddingX = 0
        Me.btn_sky_night_previous.IconPaddingY = 0
        Me.btn_sky_night_previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_sky_night_previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_night_previous.ImagePaddingX = 0
        Me.btn_sky_night_previous.ImagePaddingY = 0
        Me.btn_sky_night_previous.Location = New System.Drawing.Point(582, 81)
        Me.btn_sky_night_previous.Name = "btn_sky_night_previous"
        Me.btn_sky_night_previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_sky_night_previous.SizeToLabel = False
        Me.btn_sky_night_previous.TabIndex = 117
        Me.btn_sky_night_previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_sky_night_previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_sky_night_previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_sky_night_previous.TextColorHover = System.Drawing.Color.White
        Me.btn_sky_night_previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_sky_night_previous.TextPaddingX = 0
        Me.btn_sky_night_previous.TextPaddingY = 0
        Me.btn_sky_night_previous.TextShadowOffset = 0
        '
        'btn_sky_night_next
        '
        Me.btn_sky_night_next.BackColor = System.Drawing.Color.White
        Me.btn_sky_night_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_night_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_sky_night_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_sky_night_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_night_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_sky_night_next.ButtonImageDisabled = CType(resources.GetObject("btn_sky_night_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_sky_night_next.ButtonImageDown = CType(resources.GetObject("btn_sky_night_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_sky_night_next.ButtonImageNormal = CType(resources.GetObject("btn_sky_night_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_sky_night_next.ButtonImageOver = CType(resources.GetObject("btn_sky_night_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_sky_night_next.ButtonShadowOffset = 0
        Me.btn_sky_night_next.ButtonStyleIsImage = True
        Me.btn_sky_night_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_sky_night_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_night_next.IconImage = Nothing
        Me.btn_sky_night_next.IconPaddingX = 0
        Me.btn_sky_night_next.IconPaddingY = 0
        Me.btn_sky_night_next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_sky_night_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_night_next.ImagePaddingX = 0
        Me.btn_sky_night_next.ImagePaddingY = 0
        Me.btn_sky_night_next.Location = New System.Drawing.Point(667, 81)
        Me.btn_sky_night_next.Name = "btn_sky_night_next"
        Me.btn_sky_night_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_sky_night_next.SizeToLabel = False
        Me.btn_sky_night_next.TabIndex = 116
        Me.btn_sky_night_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_sky_night_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_sky_night_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_sky_night_next.TextColorHover = System.Drawing.Color.White
        Me.btn_sky_night_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_sky_night_next.TextPaddingX = 0
        Me.btn_sky_night_next.TextPaddingY = 0
        Me.btn_sky_night_next.TextShadowOffset = 0
        '
        'pic_SkyNight
        '
        Me.pic_SkyNight.BackColor = System.Drawing.Color.White
        Me.pic_SkyNight.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_SkyNight.Image = CType(resources.GetObject("pic_SkyNight.Image"), System.Drawing.Image)
        Me.pic_SkyNight.Location = New System.Drawing.Point(581, 21)
        Me.pic_SkyNight.Name = "pic_SkyNight"
        Me.pic_SkyNight.Size = New System.Drawing.Size(105, 79)
        Me.pic_SkyNight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_SkyNight.TabIndex = 115
        Me.pic_SkyNight.TabStop = False
        '
        'btn_sky_dawn_previous
        '
        Me.btn_sky_dawn_previous.BackColor = System.Drawing.Color.White
        Me.btn_sky_dawn_previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_dawn_previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_sky_dawn_previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_sky_dawn_previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_dawn_previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_sky_dawn_previous.ButtonImageDisabled = CType(resources.GetObject("btn_sky_dawn_previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_sky_dawn_previous.ButtonImageDown = CType(resources.GetObject("btn_sky_dawn_previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_sky_dawn_previous.ButtonImageNormal = CType(resources.GetObject("btn_sky_dawn_previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_sky_dawn_previous.ButtonImageOver = CType(resources.GetObject("btn_sky_dawn_previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_sky_dawn_previous.ButtonShadowOffset = 0
        Me.btn_sky_dawn_previous.ButtonStyleIsImage = True
        Me.btn_sky_dawn_previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_sky_dawn_previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_dawn_previous.IconImage = Nothing
        Me.btn_sky_dawn_previous.IconPaddingX = 0
        Me.btn_sky_dawn_previous.IconPaddingY = 0
        Me.btn_sky_dawn_previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_sky_dawn_previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_dawn_previous.ImagePaddingX = 0
        Me.btn_sky_dawn_previous.ImagePaddingY = 0
        Me.btn_sky_dawn_previous.Location = New System.Drawing.Point(17, 81)
        Me.btn_sky_dawn_previous.Name = "btn_sky_dawn_previous"
        Me.btn_sky_dawn_previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_sky_dawn_previous.SizeToLabel = False
        Me.btn_sky_dawn_previous.TabIndex = 114
        Me.btn_sky_dawn_previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_sky_dawn_previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_sky_dawn_previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_sky_dawn_previous.TextColorHover = System.Drawing.Color.White
        Me.btn_sky_dawn_previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_sky_dawn_previous.TextPaddingX = 0
        Me.btn_sky_dawn_previous.TextPaddingY = 0
        Me.btn_sky_dawn_previous.TextShadowOffset = 0
        '
        'btn_sky_dawn_next
        '
        Me.btn_sky_dawn_next.BackColor = System.Drawing.Color.White
        Me.btn_sky_dawn_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_dawn_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_sky_dawn_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_sky_dawn_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_sky_dawn_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_sky_dawn_next.ButtonImageDisabled = CType(resources.GetObject("btn_sky_dawn_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_sky_dawn_next.ButtonImageDown = CType(resources.GetObject("btn_sky_dawn_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_sky_dawn_next.ButtonImageNormal = CType(resources.GetObject("btn_sky_dawn_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_sky_dawn_next.ButtonImageOver = CType(resources.GetObject("btn_sky_dawn_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_sky_dawn_next.ButtonShadowOffset = 0
        Me.btn_sky_dawn_next.ButtonStyleIsImage = True
        Me.btn_sky_dawn_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_sky_dawn_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_dawn_next.IconImage = Nothing
        Me.btn_sky_dawn_next.IconPaddingX = 0
        Me.btn_sky_dawn_next.IconPaddingY = 0
        Me.btn_sky_dawn_next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_sky_dawn_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sky_dawn_next.ImagePaddingX = 0
        Me.btn_sky_dawn_next.ImagePaddingY = 0
        Me.btn_sky_dawn_next.Location = New System.Drawing.Point(102, 81)
        Me.btn_sky_dawn_next.Name = "btn_sky_dawn_next"
        Me.btn_sky_dawn_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_sky_dawn_next.SizeToLabel = False
        Me.btn_sky_dawn_next.TabIndex = 113
        Me.btn_sky_dawn_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_sky_dawn_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_sky_dawn_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_sky_dawn_next.TextColorHover = System.Drawing.Color.White
        Me.btn_sky_dawn_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_sky_dawn_next.TextPaddingX = 0
        Me.btn_sky_dawn_next.TextPaddingY = 0
        Me.btn_sky_dawn_next.TextShadowOffset = 0
        '
        'lbl_sky_dawn
        '
        Me.lbl_sky_dawn.BackColor = System.Drawing.Color.Transparent
        Me.lbl_sky_dawn.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_sky_dawn.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_sky_dawn.Location = New System.Drawing.Point(16, 4)
        Me.lbl_sky_dawn.Name = "lbl_sky_dawn"
        Me.lbl_sky_dawn.Size = New System.Drawing.Size(94, 17)
        Me.lbl_sky_dawn.TabIndex = 112
        Me.lbl_sky_dawn.Text = "Sky Dawn"
        '
        'pic_SkyDawn
        '
        Me.pic_SkyDawn.BackColor = System.Drawing.Color.White
        Me.pic_SkyDawn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_SkyDawn.Image = CType(resources.GetObject("pic_SkyDawn.Image"), System.Drawing.Image)
        Me.pic_SkyDawn.Location = New System.Drawing.Point(16, 21)
        Me.pic_SkyDawn.Name = "pic_SkyDawn"
        Me.pic_SkyDawn.Size = New System.Drawing.Size(105, 79)
        Me.pic_SkyDawn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_SkyDawn.TabIndex = 111
        Me.pic_SkyDawn.TabStop = False
        '
        'btn_SkyTab
        '
        Me.btn_SkyTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btn_SkyTab.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_SkyTab.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_SkyTab.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_SkyTab.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_SkyTab.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_SkyTab.ButtonImageDisabled = CType(resources.GetObject("btn_SkyTab.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_SkyTab.ButtonImageDown = CType(resources.GetObject("btn_SkyTab.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_SkyTab.ButtonImageNormal = CType(resources.GetObject("btn_SkyTab.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_SkyTab.ButtonImageOver = CType(resources.GetObject("btn_SkyTab.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_SkyTab.ButtonShadowOffset = 0
        Me.btn_SkyTab.ButtonStyleIsImage = True
        Me.btn_SkyTab.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SkyTab.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_SkyTab.IconImage = Nothing
        Me.btn_SkyTab.IconPaddingX = 0
        Me.btn_SkyTab.IconPaddingY = 0
        Me.btn_SkyTab.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_SkyTab.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_SkyTab.ImagePaddingX = 0
        Me.btn_SkyTab.ImagePaddingY = 0
        Me.btn_SkyTab.Location = New System.Drawing.Point(1, 0)
        Me.btn_SkyTab.Name = "btn_SkyTab"
        Me.btn_SkyTab.Size = New System.Drawing.Size(133, 35)
        Me.btn_SkyTab.SizeToLabel = False
        Me.btn_SkyTab.TabIndex = 158
        Me.btn_SkyTab.Text = "Sky Textures"
        Me.btn_SkyTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_SkyTab.TextColorDefault = System.Drawing.Color.White
        Me.btn_SkyTab.TextColorDisabled = System.Drawing.Color.White
        Me.btn_SkyTab.TextColorHover = System.Drawing.Color.White
        Me.btn_SkyTab.TextColorNormal = System.Drawing.Color.White
        Me.btn_SkyTab.TextPaddingX = 0
        Me.btn_SkyTab.TextPaddingY = 0
        Me.btn_SkyTab.TextShadowOffset = 0
        '
        'sky_control
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Controls.Add(Me.btn_SkyTab)
        Me.Controls.Add(Me.btn_SunMoonTab)
        Me.Controls.Add(Me.pnl_sky)
        Me.Controls.Add(Me.pnl_sunmoon)
        Me.DoubleBuffered = True
        Me.Name = "sky_control"
        Me.Size = New System.Drawing.Size(709, 170)
        CType(Me.pic_moon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_sunmoon.ResumeLayout(False)
        CType(Me.pic_lightning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_flare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_sun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_sky.ResumeLayout(False)
        CType(Me.pic_SkyDusk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_SkyDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_SkyNight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_SkyDawn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
