Partial Class water_control
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(water_control))
        Me.Label4 = New System.Windows.Forms.Label
        Me.btn_reflection_Previous = New HiFiSimControls.HiFiButton
        Me.btn_Water1Tab = New HiFiSimControls.HiFiButton
        Me.btn_reflection_next = New HiFiSimControls.HiFiButton
        Me.pic_reflection = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btn_inlandBlue_Previous = New HiFiSimControls.HiFiButton
        Me.btn_inlandBlue_Next = New HiFiSimControls.HiFiButton
        Me.pic_inlandBlue = New System.Windows.Forms.PictureBox
        Me.btn_waves_Previous = New HiFiSimControls.HiFiButton
        Me.btn_waves_next = New HiFiSimControls.HiFiButton
        Me.pnl_water = New System.Windows.Forms.Panel
        Me.btn_inlandBrown_Menu = New HiFiSimControls.HiFiButton
        Me.btn_inlandBlue_Menu = New HiFiSimControls.HiFiButton
        Me.btn_reflection_menu = New HiFiSimControls.HiFiButton
        Me.btn_waves_menu = New HiFiSimControls.HiFiButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.btn_inlandBrown_Previous = New HiFiSimControls.HiFiButton
        Me.btn_inlandBrown_Next = New HiFiSimControls.HiFiButton
        Me.pic_inlandBrown = New System.Windows.Forms.PictureBox
        Me.lbl_waves = New System.Windows.Forms.Label
        Me.pic_waves = New System.Windows.Forms.PictureBox
        Me.pnl_waterColor = New System.Windows.Forms.Panel
        Me.btn_TropicalOceanHigh_Menu = New HiFiSimControls.HiFiButton
        Me.btn_TropicalOceanMed_Menu = New HiFiSimControls.HiFiButton
        Me.btn_TropicalOceanLow_Menu = New HiFiSimControls.HiFiButton
        Me.btn_oceanHigh_Menu = New HiFiSimControls.HiFiButton
        Me.btn_oceanMed_Menu = New HiFiSimControls.HiFiButton
        Me.btn_oceanLow_Menu = New HiFiSimControls.HiFiButton
        Me.btn_oceanHigh_Previous = New HiFiSimControls.HiFiButton
        Me.btn_oceanHigh_Next = New HiFiSimControls.HiFiButton
        Me.Label11 = New System.Windows.Forms.Label
        Me.pic_oceanHigh = New System.Windows.Forms.PictureBox
        Me.btn_oceanMed_Previous = New HiFiSimControls.HiFiButton
        Me.btn_oceanMed_Next = New HiFiSimControls.HiFiButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.pic_oceanMed = New System.Windows.Forms.PictureBox
        Me.btn_oceanLow_Previous = New HiFiSimControls.HiFiButton
        Me.btn_oceanLow_Next = New HiFiSimControls.HiFiButton
        Me.btn_TropicalOceanMed_Previous = New HiFiSimControls.HiFiButton
        Me.btn_TropicalOceanMed_Next = New HiFiSimControls.HiFiButton
        Me.btn_TropicalOceanLow_Previous = New HiFiSimControls.HiFiButton
        Me.btn_TropicalOceanLow_Next = New HiFiSimControls.HiFiButton
        Me.btn_TropicalOceanHigh_Previous = New HiFiSimControls.HiFiButton
        Me.btn_TropicalOceanHigh_Next = New HiFiSimControls.HiFiButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.lbl_detail1 = New System.Windows.Forms.Label
        Me.lbl_aptsign = New System.Windows.Forms.Label
        Me.lbl_airport_clutter = New System.Windows.Forms.Label
        Me.pic_oceanLow = New System.Windows.Forms.PictureBox
        Me.pic_tropicalOceanMed = New System.Windows.Forms.PictureBox
        Me.pic_tropicalOceanLow = New System.Windows.Forms.PictureBox
        Me.pic_tropicalOceanHigh = New System.Windows.Forms.PictureBox
        Me.btn_Water2Tab = New HiFiSimControls.HiFiButton
        CType(Me.pic_reflection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_inlandBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_water.SuspendLayout()
        CType(Me.pic_inlandBrown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_waves, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_waterColor.SuspendLayout()
        CType(Me.pic_oceanHigh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_oceanMed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_oceanLow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_tropicalOceanMed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_tropicalOceanLow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_tropicalOceanHigh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(203, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 17)
        Me.Label4.TabIndex = 122
        Me.Label4.Text = "Reflection (Shader 1.0)"
        '
        'btn_reflection_Previous
        '
        Me.btn_reflection_Previous.BackColor = System.Drawing.Color.White
        Me.btn_reflection_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_reflection_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_reflection_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_reflection_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_reflection_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_reflection_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_reflection_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_reflection_Previous.ButtonImageDown = CType(resources.GetObject("btn_reflection_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_reflection_Previous.ButtonImageNormal = CType(resources.GetObject("btn_reflection_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_reflection_Previous.ButtonImageOver = CType(resources.GetObject("btn_reflection_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_reflection_Previous.ButtonShadowOffset = CType(0, Short)
        Me.btn_reflection_Previous.ButtonStyleIsImage = True
        Me.btn_reflection_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_reflection_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_reflection_Previous.IconImage = Nothing
        Me.btn_reflection_Previous.IconPaddingX = 0
        Me.btn_reflection_Previous.IconPaddingY = 0
        Me.btn_reflection_Previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_reflection_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_reflection_Previous.ImagePaddingX = 0
        Me.btn_reflection_Previous.ImagePaddingY = 0
        Me.btn_reflection_Previous.Location = New System.Drawing.Point(204, 81)
        Me.btn_reflection_Previous.Name = "btn_reflection_Previous"
        Me.btn_reflection_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_reflection_Previous.SizeToLabel = False
        Me.btn_reflection_Previous.TabIndex = 121
        Me.btn_reflection_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_reflection_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_reflection_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_reflection_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_reflection_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_reflection_Previous.TextPaddingX = 0
        Me.btn_reflection_Previous.TextPaddingY = 0
        Me.btn_reflection_Previous.TextShadowOffset = CType(0, Short)
        '
        'btn_Water1Tab
        '
        Me.btn_Water1Tab.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btn_Water1Tab.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Water1Tab.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_Water1Tab.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_Water1Tab.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Water1Tab.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_Water1Tab.ButtonImageDisabled = CType(resources.GetObject("btn_Water1Tab.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_Water1Tab.ButtonImageDown = CType(resources.GetObject("btn_Water1Tab.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_Water1Tab.ButtonImageNormal = CType(resources.GetObject("btn_Water1Tab.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_Water1Tab.ButtonImageOver = CType(resources.GetObject("btn_Water1Tab.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_Water1Tab.ButtonShadowOffset = CType(0, Short)
        Me.btn_Water1Tab.ButtonStyleIsImage = True
        Me.btn_Water1Tab.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Water1Tab.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Water1Tab.IconImage = Nothing
        Me.btn_Water1Tab.IconPaddingX = 0
        Me.btn_Water1Tab.IconPaddingY = 0
        Me.btn_Water1Tab.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_Water1Tab.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Water1Tab.ImagePaddingX = 0
        Me.btn_Water1Tab.ImagePaddingY = 0
        Me.btn_Water1Tab.Location = New System.Drawing.Point(1, 0)
        Me.btn_Water1Tab.Name = "btn_Water1Tab"
        Me.btn_Water1Tab.Size = New System.Drawing.Size(134, 35)
        Me.btn_Water1Tab.SizeToLabel = False
        Me.btn_Water1Tab.TabIndex = 143
        Me.btn_Water1Tab.Text = "Water Textures 1"
        Me.btn_Water1Tab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Water1Tab.TextColorDefault = System.Drawing.Color.White
        Me.btn_Water1Tab.TextColorDisabled = System.Drawing.Color.White
        Me.btn_Water1Tab.TextColorHover = System.Drawing.Color.White
        Me.btn_Water1Tab.TextColorNormal = System.Drawing.Color.White
        Me.btn_Water1Tab.TextPaddingX = 0
        Me.btn_Water1Tab.TextPaddingY = 0
        Me.btn_Water1Tab.TextShadowOffset = CType(0, Short)
        '
        'btn_reflection_next
        '
        Me.btn_reflection_next.BackColor = System.Drawing.Color.White
        Me.btn_reflection_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_reflection_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_reflection_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_reflection_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_reflection_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_reflection_next.ButtonImageDisabled = CType(resources.GetObject("btn_reflection_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_reflection_next.ButtonImageDown = CType(resources.GetObject("btn_reflection_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_reflection_next.ButtonImageNormal = CType(resources.GetObject("btn_reflection_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_reflection_next.ButtonImageOver = CType(resources.GetObject("btn_reflection_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_reflection_next.ButtonShadowOffset = CType(0, Short)
        Me.btn_reflection_next.ButtonStyleIsImage = True
        Me.btn_reflection_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_reflection_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_reflection_next.IconImage = Nothing
        Me.btn_reflection_next.IconPaddingX = 0
        Me.btn_reflection_next.IconPaddingY = 0
        Me.btn_reflection_next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_reflection_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_reflection_next.ImagePaddingX = 0
        Me.btn_reflection_next.ImagePaddingY = 0
        Me.btn_reflection_next.Location = New System.Drawing.Point(289, 81)
        Me.btn_reflection_next.Name = "btn_reflection_next"
        Me.btn_reflection_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_reflection_next.SizeToLabel = False
        Me.btn_reflection_next.TabIndex = 120
        Me.btn_reflection_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_reflection_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_reflection_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_reflection_next.TextColorHover = System.Drawing.Color.White
        Me.btn_reflection_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_reflection_next.TextPaddingX = 0
        Me.btn_reflection_next.TextPaddingY = 0
        Me.btn_reflection_next.TextShadowOffset = CType(0, Short)
        '
        'pic_reflection
        '
        Me.pic_reflection.BackColor = System.Drawing.Color.White
        Me.pic_reflection.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_reflection.Image = CType(resources.GetObject("pic_reflection.Image"), System.Drawing.Image)
        Me.pic_reflection.Location = New System.Drawing.Point(203, 21)
        Me.pic_reflection.Name = "pic_reflection"
        Me.pic_reflection.Size = New System.Drawing.Size(105, 79)
        Me.pic_reflection.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_reflection.TabIndex = 119
        Me.pic_reflection.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(394, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 17)
        Me.Label3.TabIndex = 118
        Me.Label3.Text = "Inland Blue"
        '
        'btn_inlandBlue_Previous
        '
        Me.btn_inlandBlue_Previous.BackColor = System.Drawing.Color.White
        Me.btn_inlandBlue_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_inlandBlue_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_inlandBlue_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_inlandBlue_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_inlandBlue_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_inlandBlue_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_inlandBlue_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_inlandBlue_Previous.ButtonImageDown = CType(resources.GetObject("btn_inlandBlue_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_inlandBlue_Previous.ButtonImageNormal = CType(resources.GetObject("btn_inlandBlue_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_inlandBlue_Previous.ButtonImageOver = CType(resources.GetObject("btn_inlandBlue_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_inlandBlue_Previous.ButtonShadowOffset = CType(0, Short)
        Me.btn_inlandBlue_Previous.ButtonStyleIsImage = True
        Me.btn_inlandBlue_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_inlandBlue_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_inlandBlue_Previous.IconImage = Nothing
        Me.btn_inlandBlue_Previous.IconPaddingX = 0
        Me.btn_inlandBlue_Previous.IconPaddingY = 0
        Me.btn_inlandBlue_Previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_inlandBlue_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_inlandBlue_Previous.ImagePaddingX = 0
        Me.btn_inlandBlue_Previous.ImagePaddingY = 0
        Me.btn_inlandBlue_Previous.Location = New System.Drawing.Point(393, 81)
        Me.btn_inlandBlue_Previous.Name = "btn_inlandBlue_Previous"
        Me.btn_inlandBlue_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_inlandBlue_Previous.SizeToLabel = False
        Me.btn_inlandBlue_Previous.TabIndex = 117
        Me.btn_inlandBlue_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_inlandBlue_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_inlandBlue_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_inlandBlue_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_inlandBlue_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_inlandBlue_Previous.TextPaddingX = 0
        Me.btn_inlandBlue_Previous.TextPaddingY = 0
        Me.btn_inlandBlue_Previous.TextShadowOffset = CType(0, Short)
        '
        'btn_inlandBlue_Next
        '
        Me.btn_inlandBlue_Next.BackColor = System.Drawing.Color.White
        Me.btn_inlandBlue_Next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_inlandBlue_Next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_inlandBlue_Next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_inlandBlue_Next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_inlandBlue_Next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_inlandBlue_Next.ButtonImageDisabled = CType(resources.GetObject("btn_inlandBlue_Next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_inlandBlue_Next.ButtonImageDown = CType(resources.GetObject("btn_inlandBlue_Next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_inlandBlue_Next.ButtonImageNormal = CType(resources.GetObject("btn_inlandBlue_Next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_inlandBlue_Next.ButtonImageOver = CType(resources.GetObject("btn_inlandBlue_Next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_inlandBlue_Next.ButtonShadowOffset = CType(0, Short)
        Me.btn_inlandBlue_Next.ButtonStyleIsImage = True
        Me.btn_inlandBlue_Next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_inlandBlue_Next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_inlandBlue_Next.IconImage = Nothing
        Me.btn_inlandBlue_Next.IconPaddingX = 0
        Me.btn_inlandBlue_Next.IconPaddingY = 0
        Me.btn_inlandBlue_Next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_inlandBlue_Next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_inlandBlue_Next.ImagePaddingX = 0
        Me.btn_inlandBlue_Next.ImagePaddingY = 0
        Me.btn_inlandBlue_Next.Location = New System.Drawing.Point(478, 81)
        Me.btn_inlandBlue_Next.Name = "btn_inlandBlue_Next"
        Me.btn_inlandBlue_Next.Size = New System.Drawing.Size(18, 18)
        Me.btn_inlandBlue_Next.SizeToLabel = False
        Me.btn_inlandBlue_Next.TabIndex = 116
        Me.btn_inlandBlue_Next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_inlandBlue_Next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_inlandBlue_Next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_inlandBlue_Next.TextColorHover = System.Drawing.Color.White
        Me.btn_inlandBlue_Next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_inlandBlue_Next.TextPaddingX = 0
        Me.btn_inlandBlue_Next.TextPaddingY = 0
        Me.btn_inlandBlue_Next.TextShadowOffset = CType(0, Short)
        '
        'pic_inlandBlue
        '
        Me.pic_inlandBlue.BackColor = System.Drawing.Color.White
        Me.pic_inlandBlue.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_inlandBlue.Image = CType(resources.GetObject("pic_inlandBlue.Image"), System.Drawing.Image)
        Me.pic_inlandBlue.Location = New System.Drawing.Point(392, 21)
        Me.pic_inlandBlue.Name = "pic_inlandBlue"
        Me.pic_inlandBlue.Size = New System.Drawing.Size(105, 79)
        Me.pic_inlandBlue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_inlandBlue.TabIndex = 115
        Me.pic_inlandBlue.TabStop = False
        '
        'btn_waves_Previous
        '
        Me.btn_waves_Previous.BackColor = System.Drawing.Color.White
        Me.btn_waves_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_waves_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_waves_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_waves_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_waves_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_waves_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_waves_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_waves_Previous.ButtonImageDown = CType(resources.GetObject("btn_waves_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_waves_Previous.ButtonImageNormal = CType(resources.GetObject("btn_waves_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_waves_Previous.ButtonImageOver = CType(resources.GetObject("btn_waves_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_waves_Previous.ButtonShadowOffset = CType(0, Short)
        Me.btn_waves_Previous.ButtonStyleIsImage = True
        Me.btn_waves_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_waves_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_waves_Previous.IconImage = Nothing
        Me.btn_waves_Previous.IconPaddingX = 0
        Me.btn_waves_Previous.IconPaddingY = 0
        Me.btn_waves_Previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_waves_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_waves_Previous.ImagePaddingX = 0
        Me.btn_waves_Previous.ImagePaddingY = 0
        Me.btn_waves_Previous.Location = New System.Drawing.Point(17, 81)
        Me.btn_waves_Previous.Name = "btn_waves_Previous"
        Me.btn_waves_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_waves_Previous.SizeToLabel = False
        Me.btn_waves_Previous.TabIndex = 114
        Me.btn_waves_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_waves_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_waves_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_waves_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_waves_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_waves_Previous.TextPaddingX = 0
        Me.btn_waves_Previous.TextPaddingY = 0
        Me.btn_waves_Previous.TextShadowOffset = CType(0, Short)
        '
        'btn_waves_next
        '
        Me.btn_waves_next.BackColor = System.Drawing.Color.White
        Me.btn_waves_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_waves_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_waves_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_waves_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_waves_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_waves_next.ButtonImageDisabled = CType(resources.GetObject("btn_waves_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_waves_next.ButtonImageDown = CType(resources.GetObject("btn_waves_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_waves_next.ButtonImageNormal = CType(resources.GetObject("btn_waves_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_waves_next.ButtonImageOver = CType(resources.GetObject("btn_waves_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_waves_next.ButtonShadowOffset = CType(0, Short)
        Me.btn_waves_next.ButtonStyleIsImage = True
        Me.btn_waves_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_waves_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_waves_next.IconImage = Nothing
        Me.btn_waves_next.IconPaddingX = 0
        Me.btn_waves_next.IconPaddingY = 0
        Me.btn_waves_next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_waves_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_waves_next.ImagePaddingX = 0
        Me.btn_waves_next.ImagePaddingY = 0
        Me.btn_waves_next.Location = New System.Drawing.Point(102, 81)
        Me.btn_waves_next.Name = "btn_waves_next"
        Me.btn_waves_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_waves_next.SizeToLabel = False
        Me.btn_waves_next.TabIndex = 113
        Me.btn_waves_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_waves_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_waves_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_waves_next.TextColorHover = System.Drawing.Color.White
        Me.btn_waves_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_waves_next.TextPaddingX = 0
        Me.btn_waves_next.TextPaddingY = 0
        Me.btn_waves_next.TextShadowOffset = CType(0, Short)
        '
        'pnl_water
        '
        Me.pnl_water.BackColor = System.Drawing.Color.White
        Me.pnl_water.BackgroundImage = CType(resources.GetObject("pnl_water.BackgroundImage"), System.Drawing.Image)
        Me.pnl_water.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_water.Controls.Add(Me.btn_inlandBrown_Menu)
        Me.pnl_water.Controls.Add(Me.btn_inlandBlue_Menu)
        Me.pnl_water.Controls.Add(Me.btn_reflection_menu)
        Me.pnl_water.Controls.Add(Me.btn_waves_menu)
        Me.pnl_water.Controls.Add(Me.Label1)
        Me.pnl_water.Controls.Add(Me.btn_inlandBrown_Previous)
        Me.pnl_water.Controls.Add(Me.btn_inlandBrown_Next)
        Me.pnl_water.Controls.Add(Me.pic_inlandBrown)
        Me.pnl_water.Controls.Add(Me.Label4)
        Me.pnl_water.Controls.Add(Me.btn_reflection_Previous)
        Me.pnl_water.Controls.Add(Me.btn_reflection_next)
        Me.pnl_water.Controls.Add(Me.pic_reflection)
        Me.pnl_water.Controls.Add(Me.Label3)
        Me.pnl_water.Controls.Add(Me.btn_inlandBlue_Previous)
        Me.pnl_water.Controls.Add(Me.btn_inlandBlue_Next)
        Me.pnl_water.Controls.Add(Me.pic_inlandBlue)
        Me.pnl_water.Controls.Add(Me.btn_waves_Previous)
        Me.pnl_water.Controls.Add(Me.btn_waves_next)
        Me.pnl_water.Controls.Add(Me.lbl_waves)
        Me.pnl_water.Controls.Add(Me.pic_waves)
        Me.pnl_water.Location = New System.Drawing.Point(1, 34)
        Me.pnl_water.Name = "pnl_water"
        Me.pnl_water.Size = New System.Drawing.Size(706, 135)
        Me.pnl_water.TabIndex = 144
        '
        'btn_inlandBrown_Menu
        '
        Me.btn_inlandBrown_Menu.BackColor = System.Drawing.Color.White
        Me.btn_inlandBrown_Menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_inlandBrown_Menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_inlandBrown_Menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_inlandBrown_Menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_inlandBrown_Menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_inlandBrown_Menu.ButtonImageDisabled = CType(resources.GetObject("btn_inlandBrown_Menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_inlandBrown_Menu.ButtonImageDown = CType(resources.GetObject("btn_inlandBrown_Menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_inlandBrown_Menu.ButtonImageNormal = CType(resources.GetObject("btn_inlandBrown_Menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_inlandBrown_Menu.ButtonImageOver = CType(resources.GetObject("btn_inlandBrown_Menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_inlandBrown_Menu.ButtonShadowOffset = CType(0, Short)
        Me.btn_inlandBrown_Menu.ButtonStyleIsImage = True
        Me.btn_inlandBrown_Menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_inlandBrown_Menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_inlandBrown_Menu.IconImage = Nothing
        Me.btn_inlandBrown_Menu.IconPaddingX = 0
        Me.btn_inlandBrown_Menu.IconPaddingY = 0
        Me.btn_inlandBrown_Menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_inlandBrown_Menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_inlandBrown_Menu.ImagePaddingX = 0
        Me.btn_inlandBrown_Menu.ImagePaddingY = 0
        Me.btn_inlandBrown_Menu.Location = New System.Drawing.Point(620, 103)
        Me.btn_inlandBrown_Menu.Name = "btn_inlandBrown_Menu"
        Me.btn_inlandBrown_Menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_inlandBrown_Menu.SizeToLabel = False
        Me.btn_inlandBrown_Menu.TabIndex = 151
        Me.btn_inlandBrown_Menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_inlandBrown_Menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_inlandBrown_Menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_inlandBrown_Menu.TextColorHover = System.Drawing.Color.White
        Me.btn_inlandBrown_Menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_inlandBrown_Menu.TextPaddingX = 0
        Me.btn_inlandBrown_Menu.TextPaddingY = 0
        Me.btn_inlandBrown_Menu.TextShadowOffset = CType(0, Short)
        '
        'btn_inlandBlue_Menu
        '
        Me.btn_inlandBlue_Menu.BackColor = System.Drawing.Color.White
        Me.btn_inlandBlue_Menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_inlandBlue_Menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_inlandBlue_Menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_inlandBlue_Menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_inlandBlue_Menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_inlandBlue_Menu.ButtonImageDisabled = CType(resources.GetObject("btn_inlandBlue_Menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_inlandBlue_Menu.ButtonImageDown = CType(resources.GetObject("btn_inlandBlue_Menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_inlandBlue_Menu.ButtonImageNormal = CType(resources.GetObject("btn_inlandBlue_Menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_inlandBlue_Menu.ButtonImageOver = CType(resources.GetObject("btn_inlandBlue_Menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_inlandBlue_Menu.ButtonShadowOffset = CType(0, Short)
        Me.btn_inlandBlue_Menu.ButtonStyleIsImage = True
        Me.btn_inlandBlue_Menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_inlandBlue_Menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_inlandBlue_Menu.IconImage = Nothing
        Me.btn_inlandBlue_Menu.IconPaddingX = 0
        Me.btn_inlandBlue_Menu.IconPaddingY = 0
        Me.btn_inlandBlue_Menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_inlandBlue_Menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_inlandBlue_Menu.ImagePaddingX = 0
        Me.btn_inlandBlue_Menu.ImagePaddingY = 0
        Me.btn_inlandBlue_Menu.Location = New System.Drawing.Point(433, 103)
        Me.btn_inlandBlue_Menu.Name = "btn_inlandBlue_Menu"
        Me.btn_inlandBlue_Menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_inlandBlue_Menu.SizeToLabel = False
        Me.btn_inlandBlue_Menu.TabIndex = 150
        Me.btn_inlandBlue_Menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_inlandBlue_Menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_inlandBlue_Menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_inlandBlue_Menu.TextColorHover = System.Drawing.Color.White
        Me.btn_inlandBlue_Menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_inlandBlue_Menu.TextPaddingX = 0
        Me.btn_inlandBlue_Menu.TextPaddingY = 0
        Me.btn_inlandBlue_Menu.TextShadowOffset = CType(0, Short)
        '
        'btn_reflection_menu
        '
        Me.btn_reflection_menu.BackColor = System.Drawing.Color.White
        Me.btn_reflection_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_reflection_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_reflection_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_reflection_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_reflection_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_reflection_menu.ButtonImageDisabled = CType(resources.GetObject("btn_reflection_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_reflection_menu.ButtonImageDown = CType(resources.GetObject("btn_reflection_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_reflection_menu.ButtonImageNormal = CType(resources.GetObject("btn_reflection_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_reflection_menu.ButtonImageOver = CType(resources.GetObject("btn_reflection_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_reflection_menu.ButtonShadowOffset = CType(0, Short)
        Me.btn_reflection_menu.ButtonStyleIsImage = True
        Me.btn_reflection_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_reflection_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_reflection_menu.IconImage = Nothing
        Me.btn_reflection_menu.IconPaddingX = 0
        Me.btn_reflection_menu.IconPaddingY = 0
        Me.btn_reflection_menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_reflection_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_reflection_menu.ImagePaddingX = 0
        Me.btn_reflection_menu.ImagePaddingY = 0
        Me.btn_reflection_menu.Location = New System.Drawing.Point(244, 103)
        Me.btn_reflection_menu.Name = "btn_reflection_menu"
        Me.btn_reflection_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_reflection_menu.SizeToLabel = False
        Me.btn_reflection_menu.TabIndex = 149
        Me.btn_reflection_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_reflection_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_reflection_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_reflection_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_reflection_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_reflection_menu.TextPaddingX = 0
        Me.btn_reflection_menu.TextPaddingY = 0
        Me.btn_reflection_menu.TextShadowOffset = CType(0, Short)
        '
        'btn_waves_menu
        '
        Me.btn_waves_menu.BackColor = System.Drawing.Color.White
        Me.btn_waves_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_waves_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_waves_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_waves_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_waves_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_waves_menu.ButtonImageDisabled = CType(resources.GetObject("btn_waves_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_waves_menu.ButtonImageDown = CType(resources.GetObject("btn_waves_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_waves_menu.ButtonImageNormal = CType(resources.GetObject("btn_waves_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_waves_menu.ButtonImageOver = CType(resources.GetObject("btn_waves_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_waves_menu.ButtonShadowOffset = CType(0, Short)
        Me.btn_waves_menu.ButtonStyleIsImage = True
        Me.btn_waves_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_waves_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_waves_menu.IconImage = Nothing
        Me.btn_waves_menu.IconPaddingX = 0
        Me.btn_waves_menu.IconPaddingY = 0
        Me.btn_waves_menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_waves_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_waves_menu.ImagePaddingX = 0
        Me.btn_waves_menu.ImagePaddingY = 0
        Me.btn_waves_menu.Location = New System.Drawing.Point(57, 103)
        Me.btn_waves_menu.Name = "btn_waves_menu"
        Me.btn_waves_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_waves_menu.SizeToLabel = False
        Me.btn_waves_menu.TabIndex = 148
        Me.btn_waves_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_waves_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_waves_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_waves_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_waves_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_waves_menu.TextPaddingX = 0
        Me.btn_waves_menu.TextPaddingY = 0
        Me.btn_waves_menu.TextShadowOffset = CType(0, Short)
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(581, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 17)
        Me.Label1.TabIndex = 126
        Me.Label1.Text = "Inland Brown"
        '
        'btn_inlandBrown_Previous
        '
        Me.btn_inlandBrown_Previous.BackColor = System.Drawing.Color.White
        Me.btn_inlandBrown_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_inlandBrown_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_inlandBrown_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_inlandBrown_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_inlandBrown_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_inlandBrown_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_inlandBrown_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_inlandBrown_Previous.ButtonImageDown = CType(resources.GetObject("btn_inlandBrown_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_inlandBrown_Previous.ButtonImageNormal = CType(resources.GetObject("btn_inlandBrown_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_inlandBrown_Previous.ButtonImageOver = CType(resources.GetObject("btn_inlandBrown_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_inlandBrown_Previous.ButtonShadowOffset = CType(0, Short)
        Me.btn_inlandBrown_Previous.ButtonStyleIsImage = True
        Me.btn_inlandBrown_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_inlandBrown_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_inlandBrown_Previous.IconImage = Nothing
        Me.btn_inlandBrown_Previous.IconPaddingX = 0
        Me.btn_inlandBrown_Previous.IconPaddingY = 0
        Me.btn_inlandBrown_Previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_inlandBrown_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_inlandBrown_Previous.ImagePaddingX = 0
        Me.btn_inlandBrown_Previous.ImagePaddingY = 0
        Me.btn_inlandBrown_Previous.Location = New System.Drawing.Point(582, 81)
        Me.btn_inlandBrown_Previous.Name = "btn_inlandBrown_Previous"
        Me.btn_inlandBrown_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_inlandBrown_Previous.SizeToLabel = False
        Me.btn_inlandBrown_Previous.TabIndex = 125
        Me.btn_inlandBrown_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_inlandBrown_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_inlandBrown_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_inlandBrown_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_inlandBrown_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_inlandBrown_Previous.TextPaddingX = 0
        Me.btn_inlandBrown_Previous.TextPaddingY = 0
        Me.btn_inlandBrown_Previous.TextShadowOffset = CType(0, Short)
        '
        'btn_inlandBrown_Next
        '
        Me.btn_inlandBrown_Next.BackColor = System.Drawing.Color.White
        Me.btn_inlandBrown_Next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_inlandBrown_Next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_inlandBrown_Next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_inlandBrown_Next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_inlandBrown_Next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_inlandBrown_Next.ButtonImageDisabled = CType(resources.GetObject("btn_inlandBrown_Next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_inlandBrown_Next.ButtonImageDown = CType(resources.GetObject("btn_inlandBrown_Next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_inlandBrown_Next.ButtonImageNormal = CType(resources.GetObject("btn_inlandBrown_Next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_inlandBrown_Next.ButtonImageOver = CType(resources.GetObject("btn_inlandBrown_Next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_inlandBrown_Next.ButtonShadowOffset = CType(0, Short)
        Me.btn_inlandBrown_Next.ButtonStyleIsImage = True
        Me.btn_inlandBrown_Next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_inlandBrown_Next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_inlandBrown_Next.IconImage = Nothing
        Me.btn_inlandBrown_Next.IconPaddingX = 0
        Me.btn_inlandBrown_Next.IconPaddingY = 0
        Me.btn_inlandBrown_Next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_inlandBrown_Next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_inlandBrown_Next.ImagePaddingX = 0
        Me.btn_inlandBrown_Next.ImagePaddingY = 0
        Me.btn_inlandBrown_Next.Location = New System.Drawing.Point(667, 81)
        Me.btn_inlandBrown_Next.Name = "btn_inlandBrown_Next"
        Me.btn_inlandBrown_Next.Size = New System.Drawing.Size(18, 18)
        Me.btn_inlandBrown_Next.SizeToLabel = False
        Me.btn_inlandBrown_Next.TabIndex = 124
        Me.btn_inlandBrown_Next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_inlandBrown_Next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_inlandBrown_Next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_inlandBrown_Next.TextColorHover = System.Drawing.Color.White
        Me.btn_inlandBrown_Next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_inlandBrown_Next.TextPaddingX = 0
        Me.btn_inlandBrown_Next.TextPaddingY = 0
        Me.btn_inlandBrown_Next.TextShadowOffset = CType(0, Short)
        '
        'pic_inlandBrown
        '
        Me.pic_inlandBrown.BackColor = System.Drawing.Color.White
        Me.pic_inlandBrown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_inlandBrown.Image = CType(resources.GetObject("pic_inlandBrown.Image"), System.Drawing.Image)
        Me.pic_inlandBrown.Location = New System.Drawing.Point(581, 21)
        Me.pic_inlandBrown.Name = "pic_inlandBrown"
        Me.pic_inlandBrown.Size = New System.Drawing.Size(105, 79)
        Me.pic_inlandBrown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_inlandBrown.TabIndex = 123
        Me.pic_inlandBrown.TabStop = False
        '
        'lbl_waves
        '
        Me.lbl_waves.BackColor = System.Drawing.Color.Transparent
        Me.lbl_waves.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_waves.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_waves.Location = New System.Drawing.Point(16, 4)
        Me.lbl_waves.Name = "lbl_waves"
        Me.lbl_waves.Size = New System.Drawing.Size(118, 17)
        Me.lbl_waves.TabIndex = 112
        Me.lbl_waves.Text = "Waves (Shader 2.0)"
        '
        'pic_waves
        '
        Me.pic_waves.BackColor = System.Drawing.Color.White
        Me.pic_waves.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_waves.Image = CType(resources.GetObject("pic_waves.Image"), System.Drawing.Image)
        Me.pic_waves.Location = New System.Drawing.Point(16, 21)
        Me.pic_waves.Name = "pic_waves"
        Me.pic_waves.Size = New System.Drawing.Size(105, 79)
        Me.pic_waves.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_waves.TabIndex = 111
        Me.pic_waves.TabStop = False
        '
        'pnl_waterColor
        '
        Me.pnl_waterColor.BackColor = System.Drawing.Color.White
        Me.pnl_waterColor.BackgroundImage = CType(resources.GetObject("pnl_waterColor.BackgroundImage"), System.Drawing.Image)
        Me.pnl_waterColor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_waterColor.Controls.Add(Me.btn_TropicalOceanHigh_Menu)
        Me.pnl_waterColor.Controls.Add(Me.btn_TropicalOceanMed_Menu)
        Me.pnl_waterColor.Controls.Add(Me.btn_TropicalOceanLow_Menu)
        Me.pnl_waterColor.Controls.Add(Me.btn_oceanHigh_Menu)
        Me.pnl_waterColor.Controls.Add(Me.btn_oceanMed_Menu)
        Me.pnl_waterColor.Controls.Add(Me.btn_oceanLow_Menu)
        Me.pnl_waterColor.Controls.Add(Me.btn_oceanHigh_Previous)
        Me.pnl_waterColor.Controls.Add(Me.btn_oceanHigh_Next)
        Me.pnl_waterColor.Controls.Add(Me.Label11)
        Me.pnl_waterColor.Controls.Add(Me.pic_oceanHigh)
        Me.pnl_waterColor.Controls.Add(Me.btn_oceanMed_Previous)
        Me.pnl_waterColor.Controls.Add(Me.btn_oceanMed_Next)
        Me.pnl_waterColor.Controls.Add(Me.Label10)
        Me.pnl_waterColor.Controls.Add(Me.pic_oceanMed)
        Me.pnl_waterColor.Controls.Add(Me.btn_oceanLow_Previous)
        Me.pnl_waterColor.Controls.Add(Me.btn_oceanLow_Next)
        Me.pnl_waterColor.Controls.Add(Me.btn_TropicalOceanMed_Previous)
        Me.pnl_waterColor.Controls.Add(Me.btn_TropicalOceanMed_Next)
        Me.pnl_waterColor.Controls.Add(Me.btn_TropicalOceanLow_Previous)
        Me.pnl_waterColor.Controls.Add(Me.btn_TropicalOceanLow_Next)
        Me.pnl_waterColor.Controls.Add(Me.btn_TropicalOceanHigh_Previous)
        Me.pnl_waterColor.Controls.Add(Me.btn_TropicalOceanHigh_Next)
        Me.pnl_waterColor.Controls.Add(Me.Label9)
        Me.pnl_waterColor.Controls.Add(Me.lbl_detail1)
        Me.pnl_waterColor.Controls.Add(Me.lbl_aptsign)
        Me.pnl_waterColor.Controls.Add(Me.lbl_airport_clutter)
        Me.pnl_waterColor.Controls.Add(Me.pic_oceanLow)
        Me.pnl_waterColor.Controls.Add(Me.pic_tropicalOceanMed)
        Me.pnl_waterColor.Controls.Add(Me.pic_tropicalOceanLow)
        Me.pnl_waterColor.Controls.Add(Me.pic_tropicalOceanHigh)
        Me.pnl_waterColor.Location = New System.Drawing.Point(1, 34)
        Me.pnl_waterColor.Name = "pnl_waterColor"
        Me.pnl_waterColor.Size = New System.Drawing.Size(706, 135)
        Me.pnl_waterColor.TabIndex = 145
        '
        'btn_TropicalOceanHigh_Menu
        '
        Me.btn_TropicalOceanHigh_Menu.BackColor = System.Drawing.Color.White
        Me.btn_TropicalOceanHigh_Menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanHigh_Menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_TropicalOceanHigh_Menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_TropicalOceanHigh_Menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanHigh_Menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_TropicalOceanHigh_Menu.ButtonImageDisabled = CType(resources.GetObject("btn_TropicalOceanHigh_Menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanHigh_Menu.ButtonImageDown = CType(resources.GetObject("btn_TropicalOceanHigh_Menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanHigh_Menu.ButtonImageNormal = CType(resources.GetObject("btn_TropicalOceanHigh_Menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanHigh_Menu.ButtonImageOver = CType(resources.GetObject("btn_TropicalOceanHigh_Menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanHigh_Menu.ButtonShadowOffset = CType(0, Short)
        Me.btn_TropicalOceanHigh_Menu.ButtonStyleIsImage = True
        Me.btn_TropicalOceanHigh_Menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_TropicalOceanHigh_Menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanHigh_Menu.IconImage = Nothing
        Me.btn_TropicalOceanHigh_Menu.IconPaddingX = 0
        Me.btn_TropicalOceanHigh_Menu.IconPaddingY = 0
        Me.btn_TropicalOceanHigh_Menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_TropicalOceanHigh_Menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanHigh_Menu.ImagePaddingX = 0
        Me.btn_TropicalOceanHigh_Menu.ImagePaddingY = 0
        Me.btn_TropicalOceanHigh_Menu.Location = New System.Drawing.Point(621, 103)
        Me.btn_TropicalOceanHigh_Menu.Name = "btn_TropicalOceanHigh_Menu"
        Me.btn_TropicalOceanHigh_Menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_TropicalOceanHigh_Menu.SizeToLabel = False
        Me.btn_TropicalOceanHigh_Menu.TabIndex = 153
        Me.btn_TropicalOceanHigh_Menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_TropicalOceanHigh_Menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_TropicalOceanHigh_Menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_TropicalOceanHigh_Menu.TextColorHover = System.Drawing.Color.White
        Me.btn_TropicalOceanHigh_Menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_TropicalOceanHigh_Menu.TextPaddingX = 0
        Me.btn_TropicalOceanHigh_Menu.TextPaddingY = 0
        Me.btn_TropicalOceanHigh_Menu.TextShadowOffset = CType(0, Short)
        '
        'btn_TropicalOceanMed_Menu
        '
        Me.btn_TropicalOceanMed_Menu.BackColor = System.Drawing.Color.White
        Me.btn_TropicalOceanMed_Menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanMed_Menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_TropicalOceanMed_Menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_TropicalOceanMed_Menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanMed_Menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_TropicalOceanMed_Menu.ButtonImageDisabled = CType(resources.GetObject("btn_TropicalOceanMed_Menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanMed_Menu.ButtonImageDown = CType(resources.GetObject("btn_TropicalOceanMed_Menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanMed_Menu.ButtonImageNormal = CType(resources.GetObject("btn_TropicalOceanMed_Menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanMed_Menu.ButtonImageOver = CType(resources.GetObject("btn_TropicalOceanMed_Menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanMed_Menu.ButtonShadowOffset = CType(0, Short)
        Me.btn_TropicalOceanMed_Menu.ButtonStyleIsImage = True
        Me.btn_TropicalOceanMed_Menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_TropicalOceanMed_Menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanMed_Menu.IconImage = Nothing
        Me.btn_TropicalOceanMed_Menu.IconPaddingX = 0
        Me.btn_TropicalOceanMed_Menu.IconPaddingY = 0
        Me.btn_TropicalOceanMed_Menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_TropicalOceanMed_Menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanMed_Menu.ImagePaddingX = 0
        Me.btn_TropicalOceanMed_Menu.ImagePaddingY = 0
        Me.btn_TropicalOceanMed_Menu.Location = New System.Drawing.Point(506, 103)
        Me.btn_TropicalOceanMed_Menu.Name = "btn_TropicalOceanMed_Menu"
        Me.btn_TropicalOceanMed_Menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_TropicalOceanMed_Menu.SizeToLabel = False
        Me.btn_TropicalOceanMed_Menu.TabIndex = 152
        Me.btn_TropicalOceanMed_Menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_TropicalOceanMed_Menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_TropicalOceanMed_Menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_TropicalOceanMed_Menu.TextColorHover = System.Drawing.Color.White
        Me.btn_TropicalOceanMed_Menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_TropicalOceanMed_Menu.TextPaddingX = 0
        Me.btn_TropicalOceanMed_Menu.TextPaddingY = 0
        Me.btn_TropicalOceanMed_Menu.TextShadowOffset = CType(0, Short)
        '
        'btn_TropicalOceanLow_Menu
        '
        Me.btn_TropicalOceanLow_Menu.BackColor = System.Drawing.Color.White
        Me.btn_TropicalOceanLow_Menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanLow_Menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_TropicalOceanLow_Menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_TropicalOceanLow_Menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanLow_Menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_TropicalOceanLow_Menu.ButtonImageDisabled = CType(resources.GetObject("btn_TropicalOceanLow_Menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanLow_Menu.ButtonImageDown = CType(resources.GetObject("btn_TropicalOceanLow_Menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanLow_Menu.ButtonImageNormal = CType(resources.GetObject("btn_TropicalOceanLow_Menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanLow_Menu.ButtonImageOver = CType(resources.GetObject("btn_TropicalOceanLow_Menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanLow_Menu.ButtonShadowOffset = CType(0, Short)
        Me.btn_TropicalOceanLow_Menu.ButtonStyleIsImage = True
        Me.btn_TropicalOceanLow_Menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_TropicalOceanLow_Menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanLow_Menu.IconImage = Nothing
        Me.btn_TropicalOceanLow_Menu.IconPaddingX = 0
        Me.btn_TropicalOceanLow_Menu.IconPaddingY = 0
        Me.btn_TropicalOceanLow_Menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_TropicalOceanLow_Menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanLow_Menu.ImagePaddingX = 0
        Me.btn_TropicalOceanLow_Menu.ImagePaddingY = 0
        Me.btn_TropicalOceanLow_Menu.Location = New System.Drawing.Point(397, 103)
        Me.btn_TropicalOceanLow_Menu.Name = "btn_TropicalOceanLow_Menu"
        Me.btn_TropicalOceanLow_Menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_TropicalOceanLow_Menu.SizeToLabel = False
        Me.btn_TropicalOceanLow_Menu.TabIndex = 151
        Me.btn_TropicalOceanLow_Menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_TropicalOceanLow_Menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_TropicalOceanLow_Menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_TropicalOceanLow_Menu.TextColorHover = System.Drawing.Color.White
        Me.btn_TropicalOceanLow_Menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_TropicalOceanLow_Menu.TextPaddingX = 0
        Me.btn_TropicalOceanLow_Menu.TextPaddingY = 0
        Me.btn_TropicalOceanLow_Menu.TextShadowOffset = CType(0, Short)
        '
        'btn_oceanHigh_Menu
        '
        Me.btn_oceanHigh_Menu.BackColor = System.Drawing.Color.White
        Me.btn_oceanHigh_Menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanHigh_Menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_oceanHigh_Menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_oceanHigh_Menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanHigh_Menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_oceanHigh_Menu.ButtonImageDisabled = CType(resources.GetObject("btn_oceanHigh_Menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_oceanHigh_Menu.ButtonImageDown = CType(resources.GetObject("btn_oceanHigh_Menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_oceanHigh_Menu.ButtonImageNormal = CType(resources.GetObject("btn_oceanHigh_Menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_oceanHigh_Menu.ButtonImageOver = CType(resources.GetObject("btn_oceanHigh_Menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_oceanHigh_Menu.ButtonShadowOffset = CType(0, Short)
        Me.btn_oceanHigh_Menu.ButtonStyleIsImage = True
        Me.btn_oceanHigh_Menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_oceanHigh_Menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanHigh_Menu.IconImage = Nothing
        Me.btn_oceanHigh_Menu.IconPaddingX = 0
        Me.btn_oceanHigh_Menu.IconPaddingY = 0
        Me.btn_oceanHigh_Menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_oceanHigh_Menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanHigh_Menu.ImagePaddingX = 0
        Me.btn_oceanHigh_Menu.ImagePaddingY = 0
        Me.btn_oceanHigh_Menu.Location = New System.Drawing.Point(283, 103)
        Me.btn_oceanHigh_Menu.Name = "btn_oceanHigh_Menu"
        Me.btn_oceanHigh_Menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_oceanHigh_Menu.SizeToLabel = False
        Me.btn_oceanHigh_Menu.TabIndex = 150
        Me.btn_oceanHigh_Menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_oceanHigh_Menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_oceanHigh_Menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_oceanHigh_Menu.TextColorHover = System.Drawing.Color.White
        Me.btn_oceanHigh_Menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_oceanHigh_Menu.TextPaddingX = 0
        Me.btn_oceanHigh_Menu.TextPaddingY = 0
        Me.btn_oceanHigh_Menu.TextShadowOffset = CType(0, Short)
        '
        'btn_oceanMed_Menu
        '
        Me.btn_oceanMed_Menu.BackColor = System.Drawing.Color.White
        Me.btn_oceanMed_Menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanMed_Menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_oceanMed_Menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_oceanMed_Menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanMed_Menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_oceanMed_Menu.ButtonImageDisabled = CType(resources.GetObject("btn_oceanMed_Menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_oceanMed_Menu.ButtonImageDown = CType(resources.GetObject("btn_oceanMed_Menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_oceanMed_Menu.ButtonImageNormal = CType(resources.GetObject("btn_oceanMed_Menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_oceanMed_Menu.ButtonImageOver = CType(resources.GetObject("btn_oceanMed_Menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_oceanMed_Menu.ButtonShadowOffset = CType(0, Short)
        Me.btn_oceanMed_Menu.ButtonStyleIsImage = True
        Me.btn_oceanMed_Menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_oceanMed_Menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanMed_Menu.IconImage = Nothing
        Me.btn_oceanMed_Menu.IconPaddingX = 0
        Me.btn_oceanMed_Menu.IconPaddingY = 0
        Me.btn_oceanMed_Menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_oceanMed_Menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanMed_Menu.ImagePaddingX = 0
        Me.btn_oceanMed_Menu.ImagePaddingY = 0
        Me.btn_oceanMed_Menu.Location = New System.Drawing.Point(169, 103)
        Me.btn_oceanMed_Menu.Name = "btn_oceanMed_Menu"
        Me.btn_oceanMed_Menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_oceanMed_Menu.SizeToLabel = False
        Me.btn_oceanMed_Menu.TabIndex = 149
        Me.btn_oceanMed_Menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_oceanMed_Menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_oceanMed_Menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_oceanMed_Menu.TextColorHover = System.Drawing.Color.White
        Me.btn_oceanMed_Menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_oceanMed_Menu.TextPaddingX = 0
        Me.btn_oceanMed_Menu.TextPaddingY = 0
        Me.btn_oceanMed_Menu.TextShadowOffset = CType(0, Short)
        '
        'btn_oceanLow_Menu
        '
        Me.btn_oceanLow_Menu.BackColor = System.Drawing.Color.White
        Me.btn_oceanLow_Menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanLow_Menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_oceanLow_Menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_oceanLow_Menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanLow_Menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_oceanLow_Menu.ButtonImageDisabled = CType(resources.GetObject("btn_oceanLow_Menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_oceanLow_Menu.ButtonImageDown = CType(resources.GetObject("btn_oceanLow_Menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_oceanLow_Menu.ButtonImageNormal = CType(resources.GetObject("btn_oceanLow_Menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_oceanLow_Menu.ButtonImageOver = CType(resources.GetObject("btn_oceanLow_Menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_oceanLow_Menu.ButtonShadowOffset = CType(0, Short)
        Me.btn_oceanLow_Menu.ButtonStyleIsImage = True
        Me.btn_oceanLow_Menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_oceanLow_Menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanLow_Menu.IconImage = Nothing
        Me.btn_oceanLow_Menu.IconPaddingX = 0
        Me.btn_oceanLow_Menu.IconPaddingY = 0
        Me.btn_oceanLow_Menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_oceanLow_Menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanLow_Menu.ImagePaddingX = 0
        Me.btn_oceanLow_Menu.ImagePaddingY = 0
        Me.btn_oceanLow_Menu.Location = New System.Drawing.Point(57, 103)
        Me.btn_oceanLow_Menu.Name = "btn_oceanLow_Menu"
        Me.btn_oceanLow_Menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_oceanLow_Menu.SizeToLabel = False
        Me.btn_oceanLow_Menu.TabIndex = 148
        Me.btn_oceanLow_Menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_oceanLow_Menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_oceanLow_Menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_oceanLow_Menu.TextColorHover = System.Drawing.Color.White
        Me.btn_oceanLow_Menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_oceanLow_Menu.TextPaddingX = 0
        Me.btn_oceanLow_Menu.TextPaddingY = 0
        Me.btn_oceanLow_Menu.TextShadowOffset = CType(0, Short)
        '
        'btn_oceanHigh_Previous
        '
        Me.btn_oceanHigh_Previous.BackColor = System.Drawing.Color.White
        Me.btn_oceanHigh_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanHigh_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_oceanHigh_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_oceanHigh_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanHigh_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_oceanHigh_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_oceanHigh_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_oceanHigh_Previous.ButtonImageDown = CType(resources.GetObject("btn_oceanHigh_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_oceanHigh_Previous.ButtonImageNormal = CType(resources.GetObject("btn_oceanHigh_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_oceanHigh_Previous.ButtonImageOver = CType(resources.GetObject("btn_oceanHigh_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_oceanHigh_Previous.ButtonShadowOffset = CType(0, Short)
        Me.btn_oceanHigh_Previous.ButtonStyleIsImage = True
        Me.btn_oceanHigh_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_oceanHigh_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanHigh_Previous.IconImage = Nothing
        Me.btn_oceanHigh_Previous.IconPaddingX = 0
        Me.btn_oceanHigh_Previous.IconPaddingY = 0
        Me.btn_oceanHigh_Previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_oceanHigh_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanHigh_Previous.ImagePaddingX = 0
        Me.btn_oceanHigh_Previous.ImagePaddingY = 0
        Me.btn_oceanHigh_Previous.Location = New System.Drawing.Point(243, 81)
        Me.btn_oceanHigh_Previous.Name = "btn_oceanHigh_Previous"
        Me.btn_oceanHigh_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_oceanHigh_Previous.SizeToLabel = False
        Me.btn_oceanHigh_Previous.TabIndex = 119
        Me.btn_oceanHigh_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_oceanHigh_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_oceanHigh_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_oceanHigh_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_oceanHigh_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_oceanHigh_Previous.TextPaddingX = 0
        Me.btn_oceanHigh_Previous.TextPaddingY = 0
        Me.btn_oceanHigh_Previous.TextShadowOffset = CType(0, Short)
        '
        'btn_oceanHigh_Next
        '
        Me.btn_oceanHigh_Next.BackColor = System.Drawing.Color.White
        Me.btn_oceanHigh_Next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanHigh_Next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_oceanHigh_Next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_oceanHigh_Next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanHigh_Next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_oceanHigh_Next.ButtonImageDisabled = CType(resources.GetObject("btn_oceanHigh_Next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_oceanHigh_Next.ButtonImageDown = CType(resources.GetObject("btn_oceanHigh_Next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_oceanHigh_Next.ButtonImageNormal = CType(resources.GetObject("btn_oceanHigh_Next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_oceanHigh_Next.ButtonImageOver = CType(resources.GetObject("btn_oceanHigh_Next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_oceanHigh_Next.ButtonShadowOffset = CType(0, Short)
        Me.btn_oceanHigh_Next.ButtonStyleIsImage = True
        Me.btn_oceanHigh_Next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_oceanHigh_Next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanHigh_Next.IconImage = Nothing
        Me.btn_oceanHigh_Next.IconPaddingX = 0
        Me.btn_oceanHigh_Next.IconPaddingY = 0
        Me.btn_oceanHigh_Next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_oceanHigh_Next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanHigh_Next.ImagePaddingX = 0
        Me.btn_oceanHigh_Next.ImagePaddingY = 0
        Me.btn_oceanHigh_Next.Location = New System.Drawing.Point(328, 81)
        Me.btn_oceanHigh_Next.Name = "btn_oceanHigh_Next"
        Me.btn_oceanHigh_Next.Size = New System.Drawing.Size(18, 18)
        Me.btn_oceanHigh_Next.SizeToLabel = False
        Me.btn_oceanHigh_Next.TabIndex = 118
        Me.btn_oceanHigh_Next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_oceanHigh_Next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_oceanHigh_Next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_oceanHigh_Next.TextColorHover = System.Drawing.Color.White
        Me.btn_oceanHigh_Next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_oceanHigh_Next.TextPaddingX = 0
        Me.btn_oceanHigh_Next.TextPaddingY = 0
        Me.btn_oceanHigh_Next.TextShadowOffset = CType(0, Short)
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.Location = New System.Drawing.Point(239, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(109, 17)
        Me.Label11.TabIndex = 117
        Me.Label11.Text = "Ocean High"
        '
        'pic_oceanHigh
        '
        Me.pic_oceanHigh.BackColor = System.Drawing.Color.White
        Me.pic_oceanHigh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_oceanHigh.Image = CType(resources.GetObject("pic_oceanHigh.Image"), System.Drawing.Image)
        Me.pic_oceanHigh.Location = New System.Drawing.Point(242, 21)
        Me.pic_oceanHigh.Name = "pic_oceanHigh"
        Me.pic_oceanHigh.Size = New System.Drawing.Size(105, 79)
        Me.pic_oceanHigh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_oceanHigh.TabIndex = 116
        Me.pic_oceanHigh.TabStop = False
        '
        'btn_oceanMed_Previous
        '
        Me.btn_oceanMed_Previous.BackColor = System.Drawing.Color.White
        Me.btn_oceanMed_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanMed_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_oceanMed_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_oceanMed_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanMed_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_oceanMed_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_oceanMed_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_oceanMed_Previous.ButtonImageDown = CType(resources.GetObject("btn_oceanMed_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_oceanMed_Previous.ButtonImageNormal = CType(resources.GetObject("btn_oceanMed_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_oceanMed_Previous.ButtonImageOver = CType(resources.GetObject("btn_oceanMed_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_oceanMed_Previous.ButtonShadowOffset = CType(0, Short)
        Me.btn_oceanMed_Previous.ButtonStyleIsImage = True
        Me.btn_oceanMed_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_oceanMed_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanMed_Previous.IconImage = Nothing
        Me.btn_oceanMed_Previous.IconPaddingX = 0
        Me.btn_oceanMed_Previous.IconPaddingY = 0
        Me.btn_oceanMed_Previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_oceanMed_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanMed_Previous.ImagePaddingX = 0
        Me.btn_oceanMed_Previous.ImagePaddingY = 0
        Me.btn_oceanMed_Previous.Location = New System.Drawing.Point(130, 81)
        Me.btn_oceanMed_Previous.Name = "btn_oceanMed_Previous"
        Me.btn_oceanMed_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_oceanMed_Previous.SizeToLabel = False
        Me.btn_oceanMed_Previous.TabIndex = 115
        Me.btn_oceanMed_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_oceanMed_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_oceanMed_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_oceanMed_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_oceanMed_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_oceanMed_Previous.TextPaddingX = 0
        Me.btn_oceanMed_Previous.TextPaddingY = 0
        Me.btn_oceanMed_Previous.TextShadowOffset = CType(0, Short)
        '
        'btn_oceanMed_Next
        '
        Me.btn_oceanMed_Next.BackColor = System.Drawing.Color.White
        Me.btn_oceanMed_Next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanMed_Next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_oceanMed_Next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_oceanMed_Next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanMed_Next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_oceanMed_Next.ButtonImageDisabled = CType(resources.GetObject("btn_oceanMed_Next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_oceanMed_Next.ButtonImageDown = CType(resources.GetObject("btn_oceanMed_Next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_oceanMed_Next.ButtonImageNormal = CType(resources.GetObject("btn_oceanMed_Next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_oceanMed_Next.ButtonImageOver = CType(resources.GetObject("btn_oceanMed_Next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_oceanMed_Next.ButtonShadowOffset = CType(0, Short)
        Me.btn_oceanMed_Next.ButtonStyleIsImage = True
        Me.btn_oceanMed_Next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_oceanMed_Next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanMed_Next.IconImage = Nothing
        Me.btn_oceanMed_Next.IconPaddingX = 0
        Me.btn_oceanMed_Next.IconPaddingY = 0
        Me.btn_oceanMed_Next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_oceanMed_Next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanMed_Next.ImagePaddingX = 0
        Me.btn_oceanMed_Next.ImagePaddingY = 0
        Me.btn_oceanMed_Next.Location = New System.Drawing.Point(215, 81)
        Me.btn_oceanMed_Next.Name = "btn_oceanMed_Next"
        Me.btn_oceanMed_Next.Size = New System.Drawing.Size(18, 18)
        Me.btn_oceanMed_Next.SizeToLabel = False
        Me.btn_oceanMed_Next.TabIndex = 114
        Me.btn_oceanMed_Next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_oceanMed_Next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_oceanMed_Next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_oceanMed_Next.TextColorHover = System.Drawing.Color.White
        Me.btn_oceanMed_Next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_oceanMed_Next.TextPaddingX = 0
        Me.btn_oceanMed_Next.TextPaddingY = 0
        Me.btn_oceanMed_Next.TextShadowOffset = CType(0, Short)
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(131, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 17)
        Me.Label10.TabIndex = 113
        Me.Label10.Text = "Ocean Medium"
        '
        'pic_oceanMed
        '
        Me.pic_oceanMed.BackColor = System.Drawing.Color.White
        Me.pic_oceanMed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_oceanMed.Image = CType(resources.GetObject("pic_oceanMed.Image"), System.Drawing.Image)
        Me.pic_oceanMed.Location = New System.Drawing.Point(129, 21)
        Me.pic_oceanMed.Name = "pic_oceanMed"
        Me.pic_oceanMed.Size = New System.Drawing.Size(105, 79)
        Me.pic_oceanMed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_oceanMed.TabIndex = 112
        Me.pic_oceanMed.TabStop = False
        '
        'btn_oceanLow_Previous
        '
        Me.btn_oceanLow_Previous.BackColor = System.Drawing.Color.White
        Me.btn_oceanLow_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanLow_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_oceanLow_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_oceanLow_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanLow_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_oceanLow_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_oceanLow_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_oceanLow_Previous.ButtonImageDown = CType(resources.GetObject("btn_oceanLow_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_oceanLow_Previous.ButtonImageNormal = CType(resources.GetObject("btn_oceanLow_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_oceanLow_Previous.ButtonImageOver = CType(resources.GetObject("btn_oceanLow_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_oceanLow_Previous.ButtonShadowOffset = CType(0, Short)
        Me.btn_oceanLow_Previous.ButtonStyleIsImage = True
        Me.btn_oceanLow_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_oceanLow_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanLow_Previous.IconImage = Nothing
        Me.btn_oceanLow_Previous.IconPaddingX = 0
        Me.btn_oceanLow_Previous.IconPaddingY = 0
        Me.btn_oceanLow_Previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_oceanLow_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanLow_Previous.ImagePaddingX = 0
        Me.btn_oceanLow_Previous.ImagePaddingY = 0
        Me.btn_oceanLow_Previous.Location = New System.Drawing.Point(17, 81)
        Me.btn_oceanLow_Previous.Name = "btn_oceanLow_Previous"
        Me.btn_oceanLow_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_oceanLow_Previous.SizeToLabel = False
        Me.btn_oceanLow_Previous.TabIndex = 103
        Me.btn_oceanLow_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_oceanLow_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_oceanLow_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_oceanLow_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_oceanLow_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_oceanLow_Previous.TextPaddingX = 0
        Me.btn_oceanLow_Previous.TextPaddingY = 0
        Me.btn_oceanLow_Previous.TextShadowOffset = CType(0, Short)
        '
        'btn_oceanLow_Next
        '
        Me.btn_oceanLow_Next.BackColor = System.Drawing.Color.White
        Me.btn_oceanLow_Next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanLow_Next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_oceanLow_Next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_oceanLow_Next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_oceanLow_Next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_oceanLow_Next.ButtonImageDisabled = CType(resources.GetObject("btn_oceanLow_Next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_oceanLow_Next.ButtonImageDown = CType(resources.GetObject("btn_oceanLow_Next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_oceanLow_Next.ButtonImageNormal = CType(resources.GetObject("btn_oceanLow_Next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_oceanLow_Next.ButtonImageOver = CType(resources.GetObject("btn_oceanLow_Next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_oceanLow_Next.ButtonShadowOffset = CType(0, Short)
        Me.btn_oceanLow_Next.ButtonStyleIsImage = True
        Me.btn_oceanLow_Next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_oceanLow_Next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanLow_Next.IconImage = Nothing
        Me.btn_oceanLow_Next.IconPaddingX = 0
        Me.btn_oceanLow_Next.IconPaddingY = 0
        Me.btn_oceanLow_Next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_oceanLow_Next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_oceanLow_Next.ImagePaddingX = 0
        Me.btn_oceanLow_Next.ImagePaddingY = 0
        Me.btn_oceanLow_Next.Location = New System.Drawing.Point(102, 81)
        Me.btn_oceanLow_Next.Name = "btn_oceanLow_Next"
        Me.btn_oceanLow_Next.Size = New System.Drawing.Size(18, 18)
        Me.btn_oceanLow_Next.SizeToLabel = False
        Me.btn_oceanLow_Next.TabIndex = 102
        Me.btn_oceanLow_Next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_oceanLow_Next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_oceanLow_Next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_oceanLow_Next.TextColorHover = System.Drawing.Color.White
        Me.btn_oceanLow_Next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_oceanLow_Next.TextPaddingX = 0
        Me.btn_oceanLow_Next.TextPaddingY = 0
        Me.btn_oceanLow_Next.TextShadowOffset = CType(0, Short)
        '
        'btn_TropicalOceanMed_Previous
        '
        Me.btn_TropicalOceanMed_Previous.BackColor = System.Drawing.Color.White
        Me.btn_TropicalOceanMed_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanMed_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_TropicalOceanMed_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_TropicalOceanMed_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanMed_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_TropicalOceanMed_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_TropicalOceanMed_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanMed_Previous.ButtonImageDown = CType(resources.GetObject("btn_TropicalOceanMed_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanMed_Previous.ButtonImageNormal = CType(resources.GetObject("btn_TropicalOceanMed_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanMed_Previous.ButtonImageOver = CType(resources.GetObject("btn_TropicalOceanMed_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanMed_Previous.ButtonShadowOffset = CType(0, Short)
        Me.btn_TropicalOceanMed_Previous.ButtonStyleIsImage = True
        Me.btn_TropicalOceanMed_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_TropicalOceanMed_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanMed_Previous.IconImage = Nothing
        Me.btn_TropicalOceanMed_Previous.IconPaddingX = 0
        Me.btn_TropicalOceanMed_Previous.IconPaddingY = 0
        Me.btn_TropicalOceanMed_Previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_TropicalOceanMed_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanMed_Previous.ImagePaddingX = 0
        Me.btn_TropicalOceanMed_Previous.ImagePaddingY = 0
        Me.btn_TropicalOceanMed_Previous.Location = New System.Drawing.Point(469, 81)
        Me.btn_TropicalOceanMed_Previous.Name = "btn_TropicalOceanMed_Previous"
        Me.btn_TropicalOceanMed_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_TropicalOceanMed_Previous.SizeToLabel = False
        Me.btn_TropicalOceanMed_Previous.TabIndex = 101
        Me.btn_TropicalOceanMed_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_TropicalOceanMed_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_TropicalOceanMed_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_TropicalOceanMed_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_TropicalOceanMed_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_TropicalOceanMed_Previous.TextPaddingX = 0
        Me.btn_TropicalOceanMed_Previous.TextPaddingY = 0
        Me.btn_TropicalOceanMed_Previous.TextShadowOffset = CType(0, Short)
        '
        'btn_TropicalOceanMed_Next
        '
        Me.btn_TropicalOceanMed_Next.BackColor = System.Drawing.Color.White
        Me.btn_TropicalOceanMed_Next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanMed_Next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_TropicalOceanMed_Next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_TropicalOceanMed_Next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanMed_Next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_TropicalOceanMed_Next.ButtonImageDisabled = CType(resources.GetObject("btn_TropicalOceanMed_Next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanMed_Next.ButtonImageDown = CType(resources.GetObject("btn_TropicalOceanMed_Next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanMed_Next.ButtonImageNormal = CType(resources.GetObject("btn_TropicalOceanMed_Next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanMed_Next.ButtonImageOver = CType(resources.GetObject("btn_TropicalOceanMed_Next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanMed_Next.ButtonShadowOffset = CType(0, Short)
        Me.btn_TropicalOceanMed_Next.ButtonStyleIsImage = True
        Me.btn_TropicalOceanMed_Next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_TropicalOceanMed_Next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanMed_Next.IconImage = Nothing
        Me.btn_TropicalOceanMed_Next.IconPaddingX = 0
        Me.btn_TropicalOceanMed_Next.IconPaddingY = 0
        Me.btn_TropicalOceanMed_Next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_TropicalOceanMed_Next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanMed_Next.ImagePaddingX = 0
        Me.btn_TropicalOceanMed_Next.ImagePaddingY = 0
        Me.btn_TropicalOceanMed_Next.Location = New System.Drawing.Point(554, 81)
        Me.btn_TropicalOceanMed_Next.Name = "btn_TropicalOceanMed_Next"
        Me.btn_TropicalOceanMed_Next.Size = New System.Drawing.Size(18, 18)
        Me.btn_TropicalOceanMed_Next.SizeToLabel = False
        Me.btn_TropicalOceanMed_Next.TabIndex = 100
        Me.btn_TropicalOceanMed_Next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_TropicalOceanMed_Next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_TropicalOceanMed_Next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_TropicalOceanMed_Next.TextColorHover = System.Drawing.Color.White
        Me.btn_TropicalOceanMed_Next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_TropicalOceanMed_Next.TextPaddingX = 0
        Me.btn_TropicalOceanMed_Next.TextPaddingY = 0
        Me.btn_TropicalOceanMed_Next.TextShadowOffset = CType(0, Short)
        '
        'btn_TropicalOceanLow_Previous
        '
        Me.btn_TropicalOceanLow_Previous.BackColor = System.Drawing.Color.White
        Me.btn_TropicalOceanLow_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanLow_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_TropicalOceanLow_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_TropicalOceanLow_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanLow_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_TropicalOceanLow_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_TropicalOceanLow_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanLow_Previous.ButtonImageDown = CType(resources.GetObject("btn_TropicalOceanLow_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanLow_Previous.ButtonImageNormal = CType(resources.GetObject("btn_TropicalOceanLow_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanLow_Previous.ButtonImageOver = CType(resources.GetObject("btn_TropicalOceanLow_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanLow_Previous.ButtonShadowOffset = CType(0, Short)
        Me.btn_TropicalOceanLow_Previous.ButtonStyleIsImage = True
        Me.btn_TropicalOceanLow_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_TropicalOceanLow_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanLow_Previous.IconImage = Nothing
        Me.btn_TropicalOceanLow_Previous.IconPaddingX = 0
        Me.btn_TropicalOceanLow_Previous.IconPaddingY = 0
        Me.btn_TropicalOceanLow_Previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_TropicalOceanLow_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanLow_Previous.ImagePaddingX = 0
        Me.btn_TropicalOceanLow_Previous.ImagePaddingY = 0
        Me.btn_TropicalOceanLow_Previous.Location = New System.Drawing.Point(356, 81)
        Me.btn_TropicalOceanLow_Previous.Name = "btn_TropicalOceanLow_Previous"
        Me.btn_TropicalOceanLow_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_TropicalOceanLow_Previous.SizeToLabel = False
        Me.btn_TropicalOceanLow_Previous.TabIndex = 99
        Me.btn_TropicalOceanLow_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_TropicalOceanLow_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_TropicalOceanLow_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_TropicalOceanLow_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_TropicalOceanLow_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_TropicalOceanLow_Previous.TextPaddingX = 0
        Me.btn_TropicalOceanLow_Previous.TextPaddingY = 0
        Me.btn_TropicalOceanLow_Previous.TextShadowOffset = CType(0, Short)
        '
        'btn_TropicalOceanLow_Next
        '
        Me.btn_TropicalOceanLow_Next.BackColor = System.Drawing.Color.White
        Me.btn_TropicalOceanLow_Next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanLow_Next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_TropicalOceanLow_Next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_TropicalOceanLow_Next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanLow_Next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_TropicalOceanLow_Next.ButtonImageDisabled = CType(resources.GetObject("btn_TropicalOceanLow_Next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanLow_Next.ButtonImageDown = CType(resources.GetObject("btn_TropicalOceanLow_Next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanLow_Next.ButtonImageNormal = CType(resources.GetObject("btn_TropicalOceanLow_Next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanLow_Next.ButtonImageOver = CType(resources.GetObject("btn_TropicalOceanLow_Next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanLow_Next.ButtonShadowOffset = CType(0, Short)
        Me.btn_TropicalOceanLow_Next.ButtonStyleIsImage = True
        Me.btn_TropicalOceanLow_Next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_TropicalOceanLow_Next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanLow_Next.IconImage = Nothing
        Me.btn_TropicalOceanLow_Next.IconPaddingX = 0
        Me.btn_TropicalOceanLow_Next.IconPaddingY = 0
        Me.btn_TropicalOceanLow_Next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_TropicalOceanLow_Next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanLow_Next.ImagePaddingX = 0
        Me.btn_TropicalOceanLow_Next.ImagePaddingY = 0
        Me.btn_TropicalOceanLow_Next.Location = New System.Drawing.Point(441, 81)
        Me.btn_TropicalOceanLow_Next.Name = "btn_TropicalOceanLow_Next"
        Me.btn_TropicalOceanLow_Next.Size = New System.Drawing.Size(18, 18)
        Me.btn_TropicalOceanLow_Next.SizeToLabel = False
        Me.btn_TropicalOceanLow_Next.TabIndex = 98
        Me.btn_TropicalOceanLow_Next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_TropicalOceanLow_Next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_TropicalOceanLow_Next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_TropicalOceanLow_Next.TextColorHover = System.Drawing.Color.White
        Me.btn_TropicalOceanLow_Next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_TropicalOceanLow_Next.TextPaddingX = 0
        Me.btn_TropicalOceanLow_Next.TextPaddingY = 0
        Me.btn_TropicalOceanLow_Next.TextShadowOffset = CType(0, Short)
        '
        'btn_TropicalOceanHigh_Previous
        '
        Me.btn_TropicalOceanHigh_Previous.BackColor = System.Drawing.Color.White
        Me.btn_TropicalOceanHigh_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanHigh_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_TropicalOceanHigh_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_TropicalOceanHigh_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanHigh_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_TropicalOceanHigh_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_TropicalOceanHigh_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanHigh_Previous.ButtonImageDown = CType(resources.GetObject("btn_TropicalOceanHigh_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanHigh_Previous.ButtonImageNormal = CType(resources.GetObject("btn_TropicalOceanHigh_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanHigh_Previous.ButtonImageOver = CType(resources.GetObject("btn_TropicalOceanHigh_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanHigh_Previous.ButtonShadowOffset = CType(0, Short)
        Me.btn_TropicalOceanHigh_Previous.ButtonStyleIsImage = True
        Me.btn_TropicalOceanHigh_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_TropicalOceanHigh_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanHigh_Previous.IconImage = Nothing
        Me.btn_TropicalOceanHigh_Previous.IconPaddingX = 0
        Me.btn_TropicalOceanHigh_Previous.IconPaddingY = 0
        Me.btn_TropicalOceanHigh_Previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_TropicalOceanHigh_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanHigh_Previous.ImagePaddingX = 0
        Me.btn_TropicalOceanHigh_Previous.ImagePaddingY = 0
        Me.btn_TropicalOceanHigh_Previous.Location = New System.Drawing.Point(582, 81)
        Me.btn_TropicalOceanHigh_Previous.Name = "btn_TropicalOceanHigh_Previous"
        Me.btn_TropicalOceanHigh_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_TropicalOceanHigh_Previous.SizeToLabel = False
        Me.btn_TropicalOceanHigh_Previous.TabIndex = 97
        Me.btn_TropicalOceanHigh_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_TropicalOceanHigh_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_TropicalOceanHigh_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_TropicalOceanHigh_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_TropicalOceanHigh_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_TropicalOceanHigh_Previous.TextPaddingX = 0
        Me.btn_TropicalOceanHigh_Previous.TextPaddingY = 0
        Me.btn_TropicalOceanHigh_Previous.TextShadowOffset = CType(0, Short)
        '
        'btn_TropicalOceanHigh_Next
        '
        Me.btn_TropicalOceanHigh_Next.BackColor = System.Drawing.Color.White
        Me.btn_TropicalOceanHigh_Next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanHigh_Next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_TropicalOceanHigh_Next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_TropicalOceanHigh_Next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_TropicalOceanHigh_Next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_TropicalOceanHigh_Next.ButtonImageDisabled = CType(resources.GetObject("btn_TropicalOceanHigh_Next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanHigh_Next.ButtonImageDown = CType(resources.GetObject("btn_TropicalOceanHigh_Next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanHigh_Next.ButtonImageNormal = CType(resources.GetObject("btn_TropicalOceanHigh_Next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanHigh_Next.ButtonImageOver = CType(resources.GetObject("btn_TropicalOceanHigh_Next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_TropicalOceanHigh_Next.ButtonShadowOffset = CType(0, Short)
        Me.btn_TropicalOceanHigh_Next.ButtonStyleIsImage = True
        Me.btn_TropicalOceanHigh_Next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_TropicalOceanHigh_Next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanHigh_Next.IconImage = Nothing
        Me.btn_TropicalOceanHigh_Next.IconPaddingX = 0
        Me.btn_TropicalOceanHigh_Next.IconPaddingY = 0
        Me.btn_TropicalOceanHigh_Next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_TropicalOceanHigh_Next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TropicalOceanHigh_Next.ImagePaddingX = 0
        Me.btn_TropicalOceanHigh_Next.ImagePaddingY = 0
        Me.btn_TropicalOceanHigh_Next.Location = New System.Drawing.Point(667, 81)
        Me.btn_TropicalOceanHigh_Next.Name = "btn_TropicalOceanHigh_Next"
        Me.btn_TropicalOceanHigh_Next.Size = New System.Drawing.Size(18, 18)
        Me.btn_TropicalOceanHigh_Next.SizeToLabel = False
        Me.btn_TropicalOceanHigh_Next.TabIndex = 96
        Me.btn_TropicalOceanHigh_Next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_TropicalOceanHigh_Next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_TropicalOceanHigh_Next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_TropicalOceanHigh_Next.TextColorHover = System.Drawing.Color.White
        Me.btn_TropicalOceanHigh_Next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_TropicalOceanHigh_Next.TextPaddingX = 0
        Me.btn_TropicalOceanHigh_Next.TextPaddingY = 0
        Me.btn_TropicalOceanHigh_Next.TextShadowOffset = CType(0, Short)
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.Location = New System.Drawing.Point(16, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(99, 17)
        Me.Label9.TabIndex = 92
        Me.Label9.Text = "Ocean Low"
        '
        'lbl_detail1
        '
        Me.lbl_detail1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_detail1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_detail1.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_detail1.Location = New System.Drawing.Point(464, 4)
        Me.lbl_detail1.Name = "lbl_detail1"
        Me.lbl_detail1.Size = New System.Drawing.Size(117, 17)
        Me.lbl_detail1.TabIndex = 90
        Me.lbl_detail1.Text = "Tropical Ocean Med"
        '
        'lbl_aptsign
        '
        Me.lbl_aptsign.BackColor = System.Drawing.Color.Transparent
        Me.lbl_aptsign.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_aptsign.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_aptsign.Location = New System.Drawing.Point(350, 4)
        Me.lbl_aptsign.Name = "lbl_aptsign"
        Me.lbl_aptsign.Size = New System.Drawing.Size(117, 17)
        Me.lbl_aptsign.TabIndex = 89
        Me.lbl_aptsign.Text = "Tropical Ocean Low"
        '
        'lbl_airport_clutter
        '
        Me.lbl_airport_clutter.BackColor = System.Drawing.Color.Transparent
        Me.lbl_airport_clutter.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_airport_clutter.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_airport_clutter.Location = New System.Drawing.Point(577, 4)
        Me.lbl_airport_clutter.Name = "lbl_airport_clutter"
        Me.lbl_airport_clutter.Size = New System.Drawing.Size(125, 17)
        Me.lbl_airport_clutter.TabIndex = 88
        Me.lbl_airport_clutter.Text = "Tropical Ocean High"
        '
        'pic_oceanLow
        '
        Me.pic_oceanLow.BackColor = System.Drawing.Color.White
        Me.pic_oceanLow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_oceanLow.Image = CType(resources.GetObject("pic_oceanLow.Image"), System.Drawing.Image)
        Me.pic_oceanLow.Location = New System.Drawing.Point(16, 21)
        Me.pic_oceanLow.Name = "pic_oceanLow"
        Me.pic_oceanLow.Size = New System.Drawing.Size(105, 79)
        Me.pic_oceanLow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_oceanLow.TabIndex = 86
        Me.pic_oceanLow.TabStop = False
        '
        'pic_tropicalOceanMed
        '
        Me.pic_tropicalOceanMed.BackColor = System.Drawing.Color.White
        Me.pic_tropicalOceanMed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_tropicalOceanMed.Image = CType(resources.GetObject("pic_tropicalOceanMed.Image"), System.Drawing.Image)
        Me.pic_tropicalOceanMed.Location = New System.Drawing.Point(468, 21)
        Me.pic_tropicalOceanMed.Name = "pic_tropicalOceanMed"
        Me.pic_tropicalOceanMed.Size = New System.Drawing.Size(105, 79)
        Me.pic_tropicalOceanMed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_tropicalOceanMed.TabIndex = 84
        Me.pic_tropicalOceanMed.TabStop = False
        '
        'pic_tropicalOceanLow
        '
        Me.pic_tropicalOceanLow.BackColor = System.Drawing.Color.White
        Me.pic_tropicalOceanLow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_tropicalOceanLow.Image = CType(resources.GetObject("pic_tropicalOceanLow.Image"), System.Drawing.Image)
        Me.pic_tropicalOceanLow.Location = New System.Drawing.Point(355, 21)
        Me.pic_tropicalOceanLow.Name = "pic_tropicalOceanLow"
        Me.pic_tropicalOceanLow.Size = New System.Drawing.Size(105, 79)
        Me.pic_tropicalOceanLow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_tropicalOceanLow.TabIndex = 83
        Me.pic_tropicalOceanLow.TabStop = False
        '
        'pic_tropicalOceanHigh
        '
        Me.pic_tropicalOceanHigh.BackColor = System.Drawing.Color.White
        Me.pic_tropicalOceanHigh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_tropicalOceanHigh.Image = CType(resources.GetObject("pic_tropicalOceanHigh.Image"), System.Drawing.Image)
        Me.pic_tropicalOceanHigh.Location = New System.Drawing.Point(581, 21)
        Me.pic_tropicalOceanHigh.Name = "pic_tropicalOceanHigh"
        Me.pic_tropicalOceanHigh.Size = New System.Drawing.Size(105, 79)
        Me.pic_tropicalOceanHigh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_tropicalOceanHigh.TabIndex = 82
        Me.pic_tropicalOceanHigh.TabStop = False
        '
        'btn_Water2Tab
        '
        Me.btn_Water2Tab.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btn_Water2Tab.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Water2Tab.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_Water2Tab.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_Water2Tab.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Water2Tab.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_Water2Tab.ButtonImageDisabled = CType(resources.GetObject("btn_Water2Tab.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_Water2Tab.ButtonImageDown = CType(resources.GetObject("btn_Water2Tab.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_Water2Tab.ButtonImageNormal = CType(resources.GetObject("btn_Water2Tab.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_Water2Tab.ButtonImageOver = CType(resources.GetObject("btn_Water2Tab.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_Water2Tab.ButtonShadowOffset = CType(0, Short)
        Me.btn_Water2Tab.ButtonStyleIsImage = True
        Me.btn_Water2Tab.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Water2Tab.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Water2Tab.IconImage = Nothing
        Me.btn_Water2Tab.IconPaddingX = 0
        Me.btn_Water2Tab.IconPaddingY = 0
        Me.btn_Water2Tab.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_Water2Tab.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Water2Tab.ImagePaddingX = 0
        Me.btn_Water2Tab.ImagePaddingY = 0
        Me.btn_Water2Tab.Location = New System.Drawing.Point(134, 0)
        Me.btn_Water2Tab.Name = "btn_Water2Tab"
        Me.btn_Water2Tab.Size = New System.Drawing.Size(134, 35)
        Me.btn_Water2Tab.SizeToLabel = False
        Me.btn_Water2Tab.TabIndex = 146
        Me.btn_Water2Tab.Text = "Water Textures 2"
        Me.btn_Water2Tab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Water2Tab.TextColorDefault = System.Drawing.Color.White
        Me.btn_Water2Tab.TextColorDisabled = System.Drawing.Color.White
        Me.btn_Water2Tab.TextColorHover = System.Drawing.Color.White
        Me.btn_Water2Tab.TextColorNormal = System.Drawing.Color.White
        Me.btn_Water2Tab.TextPaddingX = 0
        Me.btn_Water2Tab.TextPaddingY = 0
        Me.btn_Water2Tab.TextShadowOffset = CType(0, Short)
        '
        'water_control
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.btn_Water2Tab)
        Me.Controls.Add(Me.btn_Water1Tab)
        Me.Controls.Add(Me.pnl_waterColor)
        Me.Controls.Add(Me.pnl_water)
        Me.DoubleBuffered = True
        Me.Name = "water_control"
        Me.Size = New System.Drawing.Size(709, 170)
        CType(Me.pic_reflection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_inlandBlue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_water.ResumeLayout(False)
        CType(Me.pic_inlandBrown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_waves, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_waterColor.ResumeLayout(False)
        CType(Me.pic_oceanHigh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_oceanMed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_oceanLow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_tropicalOceanMed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_tropicalOceanLow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_tropicalOceanHigh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
