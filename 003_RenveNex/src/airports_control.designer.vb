Partial Class airports_control
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(airports_control))
        Me.pnl_taxiways = New System.Windows.Forms.Panel
        Me.btn_airport_clutter_menu = New HiFiSimControls.HiFiButton
        Me.btn_detail1_menu = New HiFiSimControls.HiFiButton
        Me.btn_aptsigns_menu = New HiFiSimControls.HiFiButton
        Me.btn_twymarkings_menu = New HiFiSimControls.HiFiButton
        Me.btn_twyconcrete_menu = New HiFiSimControls.HiFiButton
        Me.btn_twyasphalt_menu = New HiFiSimControls.HiFiButton
        Me.btn_twymarkings_Previous = New HiFiSimControls.HiFiButton
        Me.btn_twymarkings_next = New HiFiSimControls.HiFiButton
        Me.Label11 = New System.Windows.Forms.Label
        Me.pic_twymarks = New System.Windows.Forms.PictureBox
        Me.btn_twyconcrete_Previous = New HiFiSimControls.HiFiButton
        Me.btn_twyconcrete_next = New HiFiSimControls.HiFiButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.pic_twy12 = New System.Windows.Forms.PictureBox
        Me.btn_twyasphalt_Previous = New HiFiSimControls.HiFiButton
        Me.btn_twyasphalt_next = New HiFiSimControls.HiFiButton
        Me.btn_detail1_Previous = New HiFiSimControls.HiFiButton
        Me.btn_detail1_next = New HiFiSimControls.HiFiButton
        Me.btn_aptsigns_Previous = New HiFiSimControls.HiFiButton
        Me.btn_aptsigns_next = New HiFiSimControls.HiFiButton
        Me.btn_airport_clutter_Previous = New HiFiSimControls.HiFiButton
        Me.btn_airport_clutter_next = New HiFiSimControls.HiFiButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.lbl_detail1 = New System.Windows.Forms.Label
        Me.lbl_aptsign = New System.Windows.Forms.Label
        Me.lbl_airport_clutter = New System.Windows.Forms.Label
        Me.pic_twy11 = New System.Windows.Forms.PictureBox
        Me.pic_detail1 = New System.Windows.Forms.PictureBox
        Me.pic_aptsign = New System.Windows.Forms.PictureBox
        Me.pic_airport_clutter = New System.Windows.Forms.PictureBox
        Me.pnl_runways = New System.Windows.Forms.Panel
        Me.btn_rwybump_menu = New HiFiSimControls.HiFiButton
        Me.btn_rwymarkings_menu = New HiFiSimControls.HiFiButton
        Me.btn_rwy11hw_menu = New HiFiSimControls.HiFiButton
        Me.btn_rwy11_menu = New HiFiSimControls.HiFiButton
        Me.btn_rwy12hw_menu = New HiFiSimControls.HiFiButton
        Me.btn_rwy12_menu = New HiFiSimControls.HiFiButton
        Me.btn_rwybump_Previous = New HiFiSimControls.HiFiButton
        Me.btn_rwybump_next = New HiFiSimControls.HiFiButton
        Me.lbl_runwayBump = New System.Windows.Forms.Label
        Me.pic_rwybump = New System.Windows.Forms.PictureBox
        Me.btn_rwy11_previous = New HiFiSimControls.HiFiButton
        Me.lbl_runway11 = New System.Windows.Forms.Label
        Me.btn_rwymarkings_Previous = New HiFiSimControls.HiFiButton
        Me.btn_rwy11_next = New HiFiSimControls.HiFiButton
        Me.btn_rwymarkings_next = New HiFiSimControls.HiFiButton
        Me.lbl_runwayMarks = New System.Windows.Forms.Label
        Me.pic_rwymarks = New System.Windows.Forms.PictureBox
        Me.pic_rwy11 = New System.Windows.Forms.PictureBox
        Me.btn_rwy12hw_Previous = New HiFiSimControls.HiFiButton
        Me.btn_rwy12hw_next = New HiFiSimControls.HiFiButton
        Me.lbl_runway12_hw = New System.Windows.Forms.Label
        Me.pic_rwy12_hw = New System.Windows.Forms.PictureBox
        Me.btn_rwy12_Previous = New HiFiSimControls.HiFiButton
        Me.btn_rwy12_next = New HiFiSimControls.HiFiButton
        Me.lbl_runway12 = New System.Windows.Forms.Label
        Me.pic_rwy12 = New System.Windows.Forms.PictureBox
        Me.btn_rwy11hw_next = New HiFiSimControls.HiFiButton
        Me.lbl_runway11_hw = New System.Windows.Forms.Label
        Me.btn_rwy11hw_Previous = New HiFiSimControls.HiFiButton
        Me.pic_rwy11_hw = New System.Windows.Forms.PictureBox
        Me.btn_RunwayTab = New HiFiSimControls.HiFiButton
        Me.btn_taxiwayTab = New HiFiSimControls.HiFiButton
        Me.pnl_taxiways.SuspendLayout()
        CType(Me.pic_twymarks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_twy12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_twy11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_detail1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_aptsign, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_airport_clutter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_runways.SuspendLayout()
        CType(Me.pic_rwybump, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_rwymarks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_rwy11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_rwy12_hw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_rwy12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_rwy11_hw, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl_taxiways
        '
        Me.pnl_taxiways.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnl_taxiways.BackgroundImage = CType(resources.GetObject("pnl_taxiways.BackgroundImage"), System.Drawing.Image)
        Me.pnl_taxiways.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_taxiways.Controls.Add(Me.btn_airport_clutter_menu)
        Me.pnl_taxiways.Controls.Add(Me.btn_detail1_menu)
        Me.pnl_taxiways.Controls.Add(Me.btn_aptsigns_menu)
        Me.pnl_taxiways.Controls.Add(Me.btn_twymarkings_menu)
        Me.pnl_taxiways.Controls.Add(Me.btn_twyconcrete_menu)
        Me.pnl_taxiways.Controls.Add(Me.btn_twyasphalt_menu)
        Me.pnl_taxiways.Controls.Add(Me.btn_twymarkings_Previous)
        Me.pnl_taxiways.Controls.Add(Me.btn_twymarkings_next)
        Me.pnl_taxiways.Controls.Add(Me.Label11)
        Me.pnl_taxiways.Controls.Add(Me.pic_twymarks)
        Me.pnl_taxiways.Controls.Add(Me.btn_twyconcrete_Previous)
        Me.pnl_taxiways.Controls.Add(Me.btn_twyconcrete_next)
        Me.pnl_taxiways.Controls.Add(Me.Label10)
        Me.pnl_taxiways.Controls.Add(Me.pic_twy12)
        Me.pnl_taxiways.Controls.Add(Me.btn_twyasphalt_Previous)
        Me.pnl_taxiways.Controls.Add(Me.btn_twyasphalt_next)
        Me.pnl_taxiways.Controls.Add(Me.btn_detail1_Previous)
        Me.pnl_taxiways.Controls.Add(Me.btn_detail1_next)
        Me.pnl_taxiways.Controls.Add(Me.btn_aptsigns_Previous)
        Me.pnl_taxiways.Controls.Add(Me.btn_aptsigns_next)
        Me.pnl_taxiways.Controls.Add(Me.btn_airport_clutter_Previous)
        Me.pnl_taxiways.Controls.Add(Me.btn_airport_clutter_next)
        Me.pnl_taxiways.Controls.Add(Me.Label9)
        Me.pnl_taxiways.Controls.Add(Me.lbl_detail1)
        Me.pnl_taxiways.Controls.Add(Me.lbl_aptsign)
        Me.pnl_taxiways.Controls.Add(Me.lbl_airport_clutter)
        Me.pnl_taxiways.Controls.Add(Me.pic_twy11)
        Me.pnl_taxiways.Controls.Add(Me.pic_detail1)
        Me.pnl_taxiways.Controls.Add(Me.pic_aptsign)
        Me.pnl_taxiways.Controls.Add(Me.pic_airport_clutter)
        Me.pnl_taxiways.Location = New System.Drawing.Point(1, 34)
        Me.pnl_taxiways.Name = "pnl_taxiways"
        Me.pnl_taxiways.Size = New System.Drawing.Size(706, 135)
        Me.pnl_taxiways.TabIndex = 93
        '
        'btn_airport_clutter_menu
        '
        Me.btn_airport_clutter_menu.BackColor = System.Drawing.Color.White
        Me.btn_airport_clutter_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_airport_clutter_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_airport_clutter_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_airport_clutter_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_airport_clutter_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_airport_clutter_menu.ButtonImageDisabled = CType(resources.GetObject("btn_airport_clutter_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_airport_clutter_menu.ButtonImageDown = CType(resources.GetObject("btn_airport_clutter_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_airport_clutter_menu.ButtonImageNormal = CType(resources.GetObject("btn_airport_clutter_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_airport_clutter_menu.ButtonImageOver = CType(resources.GetObject("btn_airport_clutter_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_airport_clutter_menu.ButtonShadowOffset = 0
        Me.btn_airport_clutter_menu.ButtonStyleIsImage = True
        Me.btn_airport_clutter_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_airport_clutter_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_airport_clutter_menu.IconImage = Nothing
        Me.btn_airport_clutter_menu.IconPaddingX = 0
        Me.btn_airport_clutter_menu.IconPaddingY = 0
        Me.btn_airport_clutter_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_airport_clutter_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_airport_clutter_menu.ImagePaddingX = 0
        Me.btn_airport_clutter_menu.ImagePaddingY = 0
        Me.btn_airport_clutter_menu.Location = New System.Drawing.Point(621, 103)
        Me.btn_airport_clutter_menu.Name = "btn_airport_clutter_menu"
        Me.btn_airport_clutter_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_airport_clutter_menu.SizeToLabel = False
        Me.btn_airport_clutter_menu.TabIndex = 160
        Me.btn_airport_clutter_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_airport_clutter_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_airport_clutter_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_airport_clutter_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_airport_clutter_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_airport_clutter_menu.TextPaddingX = 0
        Me.btn_airport_clutter_menu.TextPaddingY = 0
        Me.btn_airport_clutter_menu.TextShadowOffset = 0
        '
        'btn_detail1_menu
        '
        Me.btn_detail1_menu.BackColor = System.Drawing.Color.White
        Me.btn_detail1_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_detail1_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_detail1_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_detail1_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_detail1_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_detail1_menu.ButtonImageDisabled = CType(resources.GetObject("btn_detail1_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_detail1_menu.ButtonImageDown = CType(resources.GetObject("btn_detail1_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_detail1_menu.ButtonImageNormal = CType(resources.GetObject("btn_detail1_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_detail1_menu.ButtonImageOver = CType(resources.GetObject("btn_detail1_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_detail1_menu.ButtonShadowOffset = 0
        Me.btn_detail1_menu.ButtonStyleIsImage = True
        Me.btn_detail1_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_detail1_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_detail1_menu.IconImage = Nothing
        Me.btn_detail1_menu.IconPaddingX = 0
        Me.btn_detail1_menu.IconPaddingY = 0
        Me.btn_detail1_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_detail1_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_detail1_menu.ImagePaddingX = 0
        Me.btn_detail1_menu.ImagePaddingY = 0
        Me.btn_detail1_menu.Location = New System.Drawing.Point(506, 103)
        Me.btn_detail1_menu.Name = "btn_detail1_menu"
        Me.btn_detail1_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_detail1_menu.SizeToLabel = False
        Me.btn_detail1_menu.TabIndex = 159
        Me.btn_detail1_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_detail1_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_detail1_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_detail1_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_detail1_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_detail1_menu.TextPaddingX = 0
        Me.btn_detail1_menu.TextPaddingY = 0
        Me.btn_detail1_menu.TextShadowOffset = 0
        '
        'btn_aptsigns_menu
        '
        Me.btn_aptsigns_menu.BackColor = System.Drawing.Color.White
        Me.btn_aptsigns_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_aptsigns_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_aptsigns_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_aptsigns_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_aptsigns_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_aptsigns_menu.ButtonImageDisabled = CType(resources.GetObject("btn_aptsigns_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_aptsigns_menu.ButtonImageDown = CType(resources.GetObject("btn_aptsigns_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_aptsigns_menu.ButtonImageNormal = CType(resources.GetObject("btn_aptsigns_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_aptsigns_menu.ButtonImageOver = CType(resources.GetObject("btn_aptsigns_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_aptsigns_menu.ButtonShadowOffset = 0
        Me.btn_aptsigns_menu.ButtonStyleIsImage = True
        Me.btn_aptsigns_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_aptsigns_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_aptsigns_menu.IconImage = Nothing
        Me.btn_aptsigns_menu.IconPaddingX = 0
        Me.btn_aptsigns_menu.IconPaddingY = 0
        Me.btn_aptsigns_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_aptsigns_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_aptsigns_menu.ImagePaddingX = 0
        Me.btn_aptsigns_menu.ImagePaddingY = 0
        Me.btn_aptsigns_menu.Location = New System.Drawing.Point(397, 103)
        Me.btn_aptsigns_menu.Name = "btn_aptsigns_menu"
        Me.btn_aptsigns_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_aptsigns_menu.SizeToLabel = False
        Me.btn_aptsigns_menu.TabIndex = 158
        Me.btn_aptsigns_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_aptsigns_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_aptsigns_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_aptsigns_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_aptsigns_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_aptsigns_menu.TextPaddingX = 0
        Me.btn_aptsigns_menu.TextPaddingY = 0
        Me.btn_aptsigns_menu.TextShadowOffset = 0
        '
        'btn_twymarkings_menu
        '
        Me.btn_twymarkings_menu.BackColor = System.Drawing.Color.White
        Me.btn_twymarkings_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twymarkings_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_twymarkings_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_twymarkings_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twymarkings_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_twymarkings_menu.ButtonImageDisabled = CType(resources.GetObject("btn_twymarkings_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_twymarkings_menu.ButtonImageDown = CType(resources.GetObject("btn_twymarkings_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_twymarkings_menu.ButtonImageNormal = CType(resources.GetObject("btn_twymarkings_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_twymarkings_menu.ButtonImageOver = CType(resources.GetObject("btn_twymarkings_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_twymarkings_menu.ButtonShadowOffset = 0
        Me.btn_twymarkings_menu.ButtonStyleIsImage = True
        Me.btn_twymarkings_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_twymarkings_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twymarkings_menu.IconImage = Nothing
        Me.btn_twymarkings_menu.IconPaddingX = 0
        Me.btn_twymarkings_menu.IconPaddingY = 0
        Me.btn_twymarkings_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_twymarkings_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twymarkings_menu.ImagePaddingX = 0
        Me.btn_twymarkings_menu.ImagePaddingY = 0
        Me.btn_twymarkings_menu.Location = New System.Drawing.Point(283, 103)
        Me.btn_twymarkings_menu.Name = "btn_twymarkings_menu"
        Me.btn_twymarkings_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_twymarkings_menu.SizeToLabel = False
        Me.btn_twymarkings_menu.TabIndex = 157
        Me.btn_twymarkings_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_twymarkings_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_twymarkings_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_twymarkings_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_twymarkings_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_twymarkings_menu.TextPaddingX = 0
        Me.btn_twymarkings_menu.TextPaddingY = 0
        Me.btn_twymarkings_menu.TextShadowOffset = 0
        '
        'btn_twyconcrete_menu
        '
        Me.btn_twyconcrete_menu.BackColor = System.Drawing.Color.White
        Me.btn_twyconcrete_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twyconcrete_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_twyconcrete_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_twyconcrete_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twyconcrete_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_twyconcrete_menu.ButtonImageDisabled = CType(resources.GetObject("btn_twyconcrete_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_twyconcrete_menu.ButtonImageDown = CType(resources.GetObject("btn_twyconcrete_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_twyconcrete_menu.ButtonImageNormal = CType(resources.GetObject("btn_twyconcrete_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_twyconcrete_menu.ButtonImageOver = CType(resources.GetObject("btn_twyconcrete_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_twyconcrete_menu.ButtonShadowOffset = 0
        Me.btn_twyconcrete_menu.ButtonStyleIsImage = True
        Me.btn_twyconcrete_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_twyconcrete_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twyconcrete_menu.IconImage = Nothing
        Me.btn_twyconcrete_menu.IconPaddingX = 0
        Me.btn_twyconcrete_menu.IconPaddingY = 0
        Me.btn_twyconcrete_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_twyconcrete_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twyconcrete_menu.ImagePaddingX = 0
        Me.btn_twyconcrete_menu.ImagePaddingY = 0
        Me.btn_twyconcrete_menu.Location = New System.Drawing.Point(169, 103)
        Me.btn_twyconcrete_menu.Name = "btn_twyconcrete_menu"
        Me.btn_twyconcrete_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_twyconcrete_menu.SizeToLabel = False
        Me.btn_twyconcrete_menu.TabIndex = 156
        Me.btn_twyconcrete_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_twyconcrete_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_twyconcrete_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_twyconcrete_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_twyconcrete_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_twyconcrete_menu.TextPaddingX = 0
        Me.btn_twyconcrete_menu.TextPaddingY = 0
        Me.btn_twyconcrete_menu.TextShadowOffset = 0
        '
        'btn_twyasphalt_menu
        '
        Me.btn_twyasphalt_menu.BackColor = System.Drawing.Color.White
        Me.btn_twyasphalt_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twyasphalt_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_twyasphalt_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_twyasphalt_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twyasphalt_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_twyasphalt_menu.ButtonImageDisabled = CType(resources.GetObject("btn_twyasphalt_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_twyasphalt_menu.ButtonImageDown = CType(resources.GetObject("btn_twyasphalt_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_twyasphalt_menu.ButtonImageNormal = CType(resources.GetObject("btn_twyasphalt_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_twyasphalt_menu.ButtonImageOver = CType(resources.GetObject("btn_twyasphalt_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_twyasphalt_menu.ButtonShadowOffset = 0
        Me.btn_twyasphalt_menu.ButtonStyleIsImage = True
        Me.btn_twyasphalt_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_twyasphalt_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twyasphalt_menu.IconImage = Nothing
        Me.btn_twyasphalt_menu.IconPaddingX = 0
        Me.btn_twyasphalt_menu.IconPaddingY = 0
        Me.btn_twyasphalt_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_twyasphalt_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twyasphalt_menu.ImagePaddingX = 0
        Me.btn_twyasphalt_menu.ImagePaddingY = 0
        Me.btn_twyasphalt_menu.Location = New System.Drawing.Point(57, 103)
        Me.btn_twyasphalt_menu.Name = "btn_twyasphalt_menu"
        Me.btn_twyasphalt_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_twyasphalt_menu.SizeToLabel = False
        Me.btn_twyasphalt_menu.TabIndex = 155
        Me.btn_twyasphalt_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_twyasphalt_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_twyasphalt_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_twyasphalt_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_twyasphalt_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_twyasphalt_menu.TextPaddingX = 0
        Me.btn_twyasphalt_menu.TextPaddingY = 0
        Me.btn_twyasphalt_menu.TextShadowOffset = 0
        '
        'btn_twymarkings_Previous
        '
        Me.btn_twymarkings_Previous.BackColor = System.Drawing.Color.White
        Me.btn_twymarkings_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twymarkings_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_twymarkings_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_twymarkings_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twymarkings_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_twymarkings_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_twymarkings_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_twymarkings_Previous.ButtonImageDown = CType(resources.GetObject("btn_twymarkings_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_twymarkings_Previous.ButtonImageNormal = CType(resources.GetObject("btn_twymarkings_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_twymarkings_Previous.ButtonImageOver = CType(resources.GetObject("btn_twymarkings_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_twymarkings_Previous.ButtonShadowOffset = 0
        Me.btn_twymarkings_Previous.ButtonStyleIsImage = True
        Me.btn_twymarkings_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_twymarkings_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twymarkings_Previous.IconImage = Nothing
        Me.btn_twymarkings_Previous.IconPaddingX = 0
        Me.btn_twymarkings_Previous.IconPaddingY = 0
        Me.btn_twymarkings_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_twymarkings_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twymarkings_Previous.ImagePaddingX = 0
        Me.btn_twymarkings_Previous.ImagePaddingY = 0
        Me.btn_twymarkings_Previous.Location = New System.Drawing.Point(243, 81)
        Me.btn_twymarkings_Previous.Name = "btn_twymarkings_Previous"
        Me.btn_twymarkings_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_twymarkings_Previous.SizeToLabel = False
        Me.btn_twymarkings_Previous.TabIndex = 119
        Me.btn_twymarkings_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_twymarkings_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_twymarkings_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_twymarkings_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_twymarkings_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_twymarkings_Previous.TextPaddingX = 0
        Me.btn_twymarkings_Previous.TextPaddingY = 0
        Me.btn_twymarkings_Previous.TextShadowOffset = 0
        '
        'btn_twymarkings_next
        '
        Me.btn_twymarkings_next.BackColor = System.Drawing.Color.White
        Me.btn_twymarkings_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twymarkings_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_twymarkings_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_twymarkings_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twymarkings_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_twymarkings_next.ButtonImageDisabled = CType(resources.GetObject("btn_twymarkings_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_twymarkings_next.ButtonImageDown = CType(resources.GetObject("btn_twymarkings_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_twymarkings_next.ButtonImageNormal = CType(resources.GetObject("btn_twymarkings_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_twymarkings_next.ButtonImageOver = CType(resources.GetObject("btn_twymarkings_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_twymarkings_next.ButtonShadowOffset = 0
        Me.btn_twymarkings_next.ButtonStyleIsImage = True
        Me.btn_twymarkings_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_twymarkings_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twymarkings_next.IconImage = Nothing
        Me.btn_twymarkings_next.IconPaddingX = 0
        Me.btn_twymarkings_next.IconPaddingY = 0
        Me.btn_twymarkings_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_twymarkings_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twymarkings_next.ImagePaddingX = 0
        Me.btn_twymarkings_next.ImagePaddingY = 0
        Me.btn_twymarkings_next.Location = New System.Drawing.Point(328, 81)
        Me.btn_twymarkings_next.Name = "btn_twymarkings_next"
        Me.btn_twymarkings_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_twymarkings_next.SizeToLabel = False
        Me.btn_twymarkings_next.TabIndex = 118
        Me.btn_twymarkings_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_twymarkings_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_twymarkings_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_twymarkings_next.TextColorHover = System.Drawing.Color.White
        Me.btn_twymarkings_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_twymarkings_next.TextPaddingX = 0
        Me.btn_twymarkings_next.TextPaddingY = 0
        Me.btn_twymarkings_next.TextShadowOffset = 0
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.Location = New System.Drawing.Point(242, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(109, 17)
        Me.Label11.TabIndex = 117
        Me.Label11.Text = "Taxiway Markings"
        '
        'pic_twymarks
        '
        Me.pic_twymarks.BackColor = System.Drawing.Color.White
        Me.pic_twymarks.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_twymarks.Image = CType(resources.GetObject("pic_twymarks.Image"), System.Drawing.Image)
        Me.pic_twymarks.Location = New System.Drawing.Point(242, 21)
        Me.pic_twymarks.Name = "pic_twymarks"
        Me.pic_twymarks.Size = New System.Drawing.Size(105, 79)
        Me.pic_twymarks.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_twymarks.TabIndex = 116
        Me.pic_twymarks.TabStop = False
        '
        'btn_twyconcrete_Previous
        '
        Me.btn_twyconcrete_Previous.BackColor = System.Drawing.Color.White
        Me.btn_twyconcrete_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twyconcrete_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_twyconcrete_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_twyconcrete_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twyconcrete_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_twyconcrete_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_twyconcrete_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_twyconcrete_Previous.ButtonImageDown = CType(resources.GetObject("btn_twyconcrete_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_twyconcrete_Previous.ButtonImageNormal = CType(resources.GetObject("btn_twyconcrete_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_twyconcrete_Previous.ButtonImageOver = CType(resources.GetObject("btn_twyconcrete_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_twyconcrete_Previous.ButtonShadowOffset = 0
        Me.btn_twyconcrete_Previous.ButtonStyleIsImage = True
        Me.btn_twyconcrete_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_twyconcrete_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twyconcrete_Previous.IconImage = Nothing
        Me.btn_twyconcrete_Previous.IconPaddingX = 0
        Me.btn_twyconcrete_Previous.IconPaddingY = 0
        Me.btn_twyconcrete_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_twyconcrete_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twyconcrete_Previous.ImagePaddingX = 0
        Me.btn_twyconcrete_Previous.ImagePaddingY = 0
        Me.btn_twyconcrete_Previous.Location = New System.Drawing.Point(130, 81)
        Me.btn_twyconcrete_Previous.Name = "btn_twyconcrete_Previous"
        Me.btn_twyconcrete_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_twyconcrete_Previous.SizeToLabel = False
        Me.btn_twyconcrete_Previous.TabIndex = 115
        Me.btn_twyconcrete_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_twyconcrete_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_twyconcrete_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_twyconcrete_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_twyconcrete_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_twyconcrete_Previous.TextPaddingX = 0
        Me.btn_twyconcrete_Previous.TextPaddingY = 0
        Me.btn_twyconcrete_Previous.TextShadowOffset = 0
        '
        'btn_twyconcrete_next
        '
        Me.btn_twyconcrete_next.BackColor = System.Drawing.Color.White
        Me.btn_twyconcrete_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twyconcrete_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_twyconcrete_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_twyconcrete_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twyconcrete_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_twyconcrete_next.ButtonImageDisabled = CType(resources.GetObject("btn_twyconcrete_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_twyconcrete_next.ButtonImageDown = CType(resources.GetObject("btn_twyconcrete_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_twyconcrete_next.ButtonImageNormal = CType(resources.GetObject("btn_twyconcrete_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_twyconcrete_next.ButtonImageOver = CType(resources.GetObject("btn_twyconcrete_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_twyconcrete_next.ButtonShadowOffset = 0
        Me.btn_twyconcrete_next.ButtonStyleIsImage = True
        Me.btn_twyconcrete_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_twyconcrete_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twyconcrete_next.IconImage = Nothing
        Me.btn_twyconcrete_next.IconPaddingX = 0
        Me.btn_twyconcrete_next.IconPaddingY = 0
        Me.btn_twyconcrete_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_twyconcrete_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twyconcrete_next.ImagePaddingX = 0
        Me.btn_twyconcrete_next.ImagePaddingY = 0
        Me.btn_twyconcrete_next.Location = New System.Drawing.Point(215, 81)
        Me.btn_twyconcrete_next.Name = "btn_twyconcrete_next"
        Me.btn_twyconcrete_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_twyconcrete_next.SizeToLabel = False
        Me.btn_twyconcrete_next.TabIndex = 114
        Me.btn_twyconcrete_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_twyconcrete_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_twyconcrete_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_twyconcrete_next.TextColorHover = System.Drawing.Color.White
        Me.btn_twyconcrete_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_twyconcrete_next.TextPaddingX = 0
        Me.btn_twyconcrete_next.TextPaddingY = 0
        Me.btn_twyconcrete_next.TextShadowOffset = 0
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(129, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 17)
        Me.Label10.TabIndex = 113
        Me.Label10.Text = "Concrete Taxiway"
        '
        'pic_twy12
        '
        Me.pic_twy12.BackColor = System.Drawing.Color.White
        Me.pic_twy12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_twy12.Image = CType(resources.GetObject("pic_twy12.Image"), System.Drawing.Image)
        Me.pic_twy12.Location = New System.Drawing.Point(129, 21)
        Me.pic_twy12.Name = "pic_twy12"
        Me.pic_twy12.Size = New System.Drawing.Size(105, 79)
        Me.pic_twy12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_twy12.TabIndex = 112
        Me.pic_twy12.TabStop = False
        '
        'btn_twyasphalt_Previous
        '
        Me.btn_twyasphalt_Previous.BackColor = System.Drawing.Color.White
        Me.btn_twyasphalt_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twyasphalt_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_twyasphalt_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_twyasphalt_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twyasphalt_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_twyasphalt_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_twyasphalt_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_twyasphalt_Previous.ButtonImageDown = CType(resources.GetObject("btn_twyasphalt_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_twyasphalt_Previous.ButtonImageNormal = CType(resources.GetObject("btn_twyasphalt_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_twyasphalt_Previous.ButtonImageOver = CType(resources.GetObject("btn_twyasphalt_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_twyasphalt_Previous.ButtonShadowOffset = 0
        Me.btn_twyasphalt_Previous.ButtonStyleIsImage = True
        Me.btn_twyasphalt_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_twyasphalt_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twyasphalt_Previous.IconImage = Nothing
        Me.btn_twyasphalt_Previous.IconPaddingX = 0
        Me.btn_twyasphalt_Previous.IconPaddingY = 0
        Me.btn_twyasphalt_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_twyasphalt_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twyasphalt_Previous.ImagePaddingX = 0
        Me.btn_twyasphalt_Previous.ImagePaddingY = 0
        Me.btn_twyasphalt_Previous.Location = New System.Drawing.Point(17, 81)
        Me.btn_twyasphalt_Previous.Name = "btn_twyasphalt_Previous"
        Me.btn_twyasphalt_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_twyasphalt_Previous.SizeToLabel = False
        Me.btn_twyasphalt_Previous.TabIndex = 103
        Me.btn_twyasphalt_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_twyasphalt_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_twyasphalt_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_twyasphalt_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_twyasphalt_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_twyasphalt_Previous.TextPaddingX = 0
        Me.btn_twyasphalt_Previous.TextPaddingY = 0
        Me.btn_twyasphalt_Previous.TextShadowOffset = 0
        '
        'btn_twyasphalt_next
        '
        Me.btn_twyasphalt_next.BackColor = System.Drawing.Color.White
        Me.btn_twyasphalt_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twyasphalt_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_twyasphalt_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_twyasphalt_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_twyasphalt_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_twyasphalt_next.ButtonImageDisabled = CType(resources.GetObject("btn_twyasphalt_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_twyasphalt_next.ButtonImageDown = CType(resources.GetObject("btn_twyasphalt_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_twyasphalt_next.ButtonImageNormal = CType(resources.GetObject("btn_twyasphalt_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_twyasphalt_next.ButtonImageOver = CType(resources.GetObject("btn_twyasphalt_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_twyasphalt_next.ButtonShadowOffset = 0
        Me.btn_twyasphalt_next.ButtonStyleIsImage = True
        Me.btn_twyasphalt_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_twyasphalt_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twyasphalt_next.IconImage = Nothing
        Me.btn_twyasphalt_next.IconPaddingX = 0
        Me.btn_twyasphalt_next.IconPaddingY = 0
        Me.btn_twyasphalt_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_twyasphalt_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_twyasphalt_next.ImagePaddingX = 0
        Me.btn_twyasphalt_next.ImagePaddingY = 0
        Me.btn_twyasphalt_next.Location = New System.Drawing.Point(102, 81)
        Me.btn_twyasphalt_next.Name = "btn_twyasphalt_next"
        Me.btn_twyasphalt_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_twyasphalt_next.SizeToLabel = False
        Me.btn_twyasphalt_next.TabIndex = 102
        Me.btn_twyasphalt_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_twyasphalt_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_twyasphalt_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_twyasphalt_next.TextColorHover = System.Drawing.Color.White
        Me.btn_twyasphalt_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_twyasphalt_next.TextPaddingX = 0
        Me.btn_twyasphalt_next.TextPaddingY = 0
        Me.btn_twyasphalt_next.TextShadowOffset = 0
        '
        'btn_detail1_Previous
        '
        Me.btn_detail1_Previous.BackColor = System.Drawing.Color.White
        Me.btn_detail1_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_detail1_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_detail1_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_detail1_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_detail1_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_detail1_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_detail1_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_detail1_Previous.ButtonImageDown = CType(resources.GetObject("btn_detail1_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_detail1_Previous.ButtonImageNormal = CType(resources.GetObject("btn_detail1_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_detail1_Previous.ButtonImageOver = CType(resources.GetObject("btn_detail1_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_detail1_Previous.ButtonShadowOffset = 0
        Me.btn_detail1_Previous.ButtonStyleIsImage = True
        Me.btn_detail1_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_detail1_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_detail1_Previous.IconImage = Nothing
        Me.btn_detail1_Previous.IconPaddingX = 0
        Me.btn_detail1_Previous.IconPaddingY = 0
        Me.btn_detail1_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_detail1_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_detail1_Previous.ImagePaddingX = 0
        Me.btn_detail1_Previous.ImagePaddingY = 0
        Me.btn_detail1_Previous.Location = New System.Drawing.Point(469, 81)
        Me.btn_detail1_Previous.Name = "btn_detail1_Previous"
        Me.btn_detail1_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_detail1_Previous.SizeToLabel = False
        Me.btn_detail1_Previous.TabIndex = 101
        Me.btn_detail1_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_detail1_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_detail1_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_detail1_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_detail1_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_detail1_Previous.TextPaddingX = 0
        Me.btn_detail1_Previous.TextPaddingY = 0
        Me.btn_detail1_Previous.TextShadowOffset = 0
        '
        'btn_detail1_next
        '
        Me.btn_detail1_next.BackColor = System.Drawing.Color.White
        Me.btn_detail1_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_detail1_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_detail1_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_detail1_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_detail1_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_detail1_next.ButtonImageDisabled = CType(resources.GetObject("btn_detail1_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_detail1_next.ButtonImageDown = CType(resources.GetObject("btn_detail1_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_detail1_next.ButtonImageNormal = CType(resources.GetObject("btn_detail1_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_detail1_next.ButtonImageOver = CType(resources.GetObject("btn_detail1_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_detail1_next.ButtonShadowOffset = 0
        Me.btn_detail1_next.ButtonStyleIsImage = True
        Me.btn_detail1_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_detail1_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_detail1_next.IconImage = Nothing
        Me.btn_detail1_next.IconPaddingX = 0
        Me.btn_detail1_next.IconPaddingY = 0
        Me.btn_detail1_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_detail1_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_detail1_next.ImagePaddingX = 0
        Me.btn_detail1_next.ImagePaddingY = 0
        Me.btn_detail1_next.Location = New System.Drawing.Point(554, 81)
        Me.btn_detail1_next.Name = "btn_detail1_next"
        Me.btn_detail1_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_detail1_next.SizeToLabel = False
        Me.btn_detail1_next.TabIndex = 100
        Me.btn_detail1_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_detail1_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_detail1_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_detail1_next.TextColorHover = System.Drawing.Color.White
        Me.btn_detail1_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_detail1_next.TextPaddingX = 0
        Me.btn_detail1_next.TextPaddingY = 0
        Me.btn_detail1_next.TextShadowOffset = 0
        '
        'btn_aptsigns_Previous
        '
        Me.btn_aptsigns_Previous.BackColor = System.Drawing.Color.White
        Me.btn_aptsigns_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_aptsigns_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_aptsigns_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_aptsigns_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_aptsigns_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_aptsigns_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_aptsigns_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_aptsigns_Previous.ButtonImageDown = CType(resources.GetObject("btn_aptsigns_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_aptsigns_Previous.ButtonImageNormal = CType(resources.GetObject("btn_aptsigns_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_aptsigns_Previous.ButtonImageOver = CType(resources.GetObject("btn_aptsigns_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_aptsigns_Previous.ButtonShadowOffset = 0
        Me.btn_aptsigns_Previous.ButtonStyleIsImage = True
        Me.btn_aptsigns_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_aptsigns_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_aptsigns_Previous.IconImage = Nothing
        Me.btn_aptsigns_Previous.IconPaddingX = 0
        Me.btn_aptsigns_Previous.IconPaddingY = 0
        Me.btn_aptsigns_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_aptsigns_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_aptsigns_Previous.ImagePaddingX = 0
        Me.btn_aptsigns_Previous.ImagePaddingY = 0
        Me.btn_aptsigns_Previous.Location = New System.Drawing.Point(356, 81)
        Me.btn_aptsigns_Previous.Name = "btn_aptsigns_Previous"
        Me.btn_aptsigns_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_aptsigns_Previous.SizeToLabel = False
        Me.btn_aptsigns_Previous.TabIndex = 99
        Me.btn_aptsigns_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_aptsigns_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_aptsigns_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_aptsigns_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_aptsigns_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_aptsigns_Previous.TextPaddingX = 0
        Me.btn_aptsigns_Previous.TextPaddingY = 0
        Me.btn_aptsigns_Previous.TextShadowOffset = 0
        '
        'btn_aptsigns_next
        '
        Me.btn_aptsigns_next.BackColor = System.Drawing.Color.White
        Me.btn_aptsigns_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_aptsigns_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_aptsigns_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_aptsigns_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_aptsigns_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_aptsigns_next.ButtonImageDisabled = CType(resources.GetObject("btn_aptsigns_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_aptsigns_next.ButtonImageDown = CType(resources.GetObject("btn_aptsigns_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_aptsigns_next.ButtonImageNormal = CType(resources.GetObject("btn_aptsigns_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_aptsigns_next.ButtonImageOver = CType(resources.GetObject("btn_aptsigns_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_aptsigns_next.ButtonShadowOffset = 0
        Me.btn_aptsigns_next.ButtonStyleIsImage = True
        Me.btn_aptsigns_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_aptsigns_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_aptsigns_next.IconImage = Nothing
        Me.btn_aptsigns_next.IconPaddingX = 0
        Me.btn_aptsigns_next.IconPaddingY = 0
        Me.btn_aptsigns_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_aptsigns_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_aptsigns_next.ImagePaddingX = 0
        Me.btn_aptsigns_next.ImagePaddingY = 0
        Me.btn_aptsigns_next.Location = New System.Drawing.Point(441, 81)
        Me.btn_aptsigns_next.Name = "btn_aptsigns_next"
        Me.btn_aptsigns_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_aptsigns_next.SizeToLabel = False
        Me.btn_aptsigns_next.TabIndex = 98
        Me.btn_aptsigns_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_aptsigns_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_aptsigns_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_aptsigns_next.TextColorHover = System.Drawing.Color.White
        Me.btn_aptsigns_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_aptsigns_next.TextPaddingX = 0
        Me.btn_aptsigns_next.TextPaddingY = 0
        Me.btn_aptsigns_next.TextShadowOffset = 0
        '
        'btn_airport_clutter_Previous
        '
        Me.btn_airport_clutter_Previous.BackColor = System.Drawing.Color.White
        Me.btn_airport_clutter_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_airport_clutter_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_airport_clutter_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_airport_clutter_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_airport_clutter_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_airport_clutter_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_airport_clutter_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_airport_clutter_Previous.ButtonImageDown = CType(resources.GetObject("btn_airport_clutter_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_airport_clutter_Previous.ButtonImageNormal = CType(resources.GetObject("btn_airport_clutter_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_airport_clutter_Previous.ButtonImageOver = CType(resources.GetObject("btn_airport_clutter_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_airport_clutter_Previous.ButtonShadowOffset = 0
        Me.btn_airport_clutter_Previous.ButtonStyleIsImage = True
        Me.btn_airport_clutter_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_airport_clutter_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_airport_clutter_Previous.IconImage = Nothing
        Me.btn_airport_clutter_Previous.IconPaddingX = 0
        Me.btn_airport_clutter_Previous.IconPaddingY = 0
        Me.btn_airport_clutter_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_airport_clutter_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_airport_clutter_Previous.ImagePaddingX = 0
        Me.btn_airport_clutter_Previous.ImagePaddingY = 0
        Me.btn_airport_clutter_Previous.Location = New System.Drawing.Point(582, 81)
        Me.btn_airport_clutter_Previous.Name = "btn_airport_clutter_Previous"
        Me.btn_airport_clutter_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_airport_clutter_Previous.SizeToLabel = False
        Me.btn_airport_clutter_Previous.TabIndex = 97
        Me.btn_airport_clutter_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_airport_clutter_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_airport_clutter_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_airport_clutter_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_airport_clutter_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_airport_clutter_Previous.TextPaddingX = 0
        Me.btn_airport_clutter_Previous.TextPaddingY = 0
        Me.btn_airport_clutter_Previous.TextShadowOffset = 0
        '
        'btn_airport_clutter_next
        '
        Me.btn_airport_clutter_next.BackColor = System.Drawing.Color.White
        Me.btn_airport_clutter_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_airport_clutter_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_airport_clutter_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_airport_clutter_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_airport_clutter_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_airport_clutter_next.ButtonImageDisabled = CType(resources.GetObject("btn_airport_clutter_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_airport_clutter_next.ButtonImageDown = CType(resources.GetObject("btn_airport_clutter_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_airport_clutter_next.ButtonImageNormal = CType(resources.GetObject("btn_airport_clutter_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_airport_clutter_next.ButtonImageOver = CType(resources.GetObject("btn_airport_clutter_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_airport_clutter_next.ButtonShadowOffset = 0
        Me.btn_airport_clutter_next.ButtonStyleIsImage = True
        Me.btn_airport_clutter_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_airport_clutter_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_airport_clutter_next.IconImage = Nothing
        Me.btn_airport_clutter_next.IconPaddingX = 0
        Me.btn_airport_clutter_next.IconPaddingY = 0
        Me.btn_airport_clutter_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_airport_clutter_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_airport_clutter_next.ImagePaddingX = 0
        Me.btn_airport_clutter_next.ImagePaddingY = 0
        Me.btn_airport_clutter_next.Location = New System.Drawing.Point(667, 81)
        Me.btn_airport_clutter_next.Name = "btn_airport_clutter_next"
        Me.btn_airport_clutter_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_airport_clutter_next.SizeToLabel = False
        Me.btn_airport_clutter_next.TabIndex = 96
        Me.btn_airport_clutter_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_airport_clutter_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_airport_clutter_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_airport_clutter_next.TextColorHover = System.Drawing.Color.White
        Me.btn_airport_clutter_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_airport_clutter_next.TextPaddingX = 0
        Me.btn_airport_clutter_next.TextPaddingY = 0
        Me.btn_airport_clutter_next.TextShadowOffset = 0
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
        Me.Label9.Text = "Asphalt Taxiway"
        '
        'lbl_detail1
        '
        Me.lbl_detail1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_detail1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_detail1.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_detail1.Location = New System.Drawing.Point(468, 4)
        Me.lbl_detail1.Name = "lbl_detail1"
        Me.lbl_detail1.Size = New System.Drawing.Size(106, 17)
        Me.lbl_detail1.TabIndex = 90
        Me.lbl_detail1.Text = "Gound Bumpmap"
        '
        'lbl_aptsign
        '
        Me.lbl_aptsign.BackColor = System.Drawing.Color.Transparent
        Me.lbl_aptsign.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_aptsign.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_aptsign.Location = New System.Drawing.Point(355, 4)
        Me.lbl_aptsign.Name = "lbl_aptsign"
        Me.lbl_aptsign.Size = New System.Drawing.Size(94, 17)
        Me.lbl_aptsign.TabIndex = 89
        Me.lbl_aptsign.Text = "Airport Signs"
        '
        'lbl_airport_clutter
        '
        Me.lbl_airport_clutter.BackColor = System.Drawing.Color.Transparent
        Me.lbl_airport_clutter.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_airport_clutter.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_airport_clutter.Location = New System.Drawing.Point(581, 4)
        Me.lbl_airport_clutter.Name = "lbl_airport_clutter"
        Me.lbl_airport_clutter.Size = New System.Drawing.Size(94, 17)
        Me.lbl_airport_clutter.TabIndex = 88
        Me.lbl_airport_clutter.Text = "Airport Clutter"
        '
        'pic_twy11
        '
        Me.pic_twy11.BackColor = System.Drawing.Color.White
        Me.pic_twy11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_twy11.Image = CType(resources.GetObject("pic_twy11.Image"), System.Drawing.Image)
        Me.pic_twy11.Location = New System.Drawing.Point(16, 21)
        Me.pic_twy11.Name = "pic_twy11"
        Me.pic_twy11.Size = New System.Drawing.Size(105, 79)
        Me.pic_twy11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_twy11.TabIndex = 86
        Me.pic_twy11.TabStop = False
        '
        'pic_detail1
        '
        Me.pic_detail1.BackColor = System.Drawing.Color.White
        Me.pic_detail1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_detail1.Image = CType(resources.GetObject("pic_detail1.Image"), System.Drawing.Image)
        Me.pic_detail1.Location = New System.Drawing.Point(468, 21)
        Me.pic_detail1.Name = "pic_detail1"
        Me.pic_detail1.Size = New System.Drawing.Size(105, 79)
        Me.pic_detail1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_detail1.TabIndex = 84
        Me.pic_detail1.TabStop = False
        '
        'pic_aptsign
        '
        Me.pic_aptsign.BackColor = System.Drawing.Color.White
        Me.pic_aptsign.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_aptsign.Image = CType(resources.GetObject("pic_aptsign.Image"), System.Drawing.Image)
        Me.pic_aptsign.Location = New System.Drawing.Point(355, 21)
        Me.pic_aptsign.Name = "pic_aptsign"
        Me.pic_aptsign.Size = New System.Drawing.Size(105, 79)
        Me.pic_aptsign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_aptsign.TabIndex = 83
        Me.pic_aptsign.TabStop = False
        '
        'pic_airport_clutter
        '
        Me.pic_airport_clutter.BackColor = System.Drawing.Color.White
        Me.pic_airport_clutter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_airport_clutter.Image = CType(resources.GetObject("pic_airport_clutter.Image"), System.Drawing.Image)
        Me.pic_airport_clutter.Location = New System.Drawing.Point(581, 21)
        Me.pic_airport_clutter.Name = "pic_airport_clutter"
        Me.pic_airport_clutter.Size = New System.Drawing.Size(105, 79)
        Me.pic_airport_clutter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_airport_clutter.TabIndex = 82
        Me.pic_airport_clutter.TabStop = False
        '
        'pnl_runways
        '
        Me.pnl_runways.BackColor = System.Drawing.Color.White
        Me.pnl_runways.BackgroundImage = CType(resources.GetObject("pnl_runways.BackgroundImage"), System.Drawing.Image)
        Me.pnl_runways.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_runways.Controls.Add(Me.btn_rwybump_menu)
        Me.pnl_runways.Controls.Add(Me.btn_rwymarkings_menu)
        Me.pnl_runways.Controls.Add(Me.btn_rwy11hw_menu)
        Me.pnl_runways.Controls.Add(Me.btn_rwy11_menu)
        Me.pnl_runways.Controls.Add(Me.btn_rwy12hw_menu)
        Me.pnl_runways.Controls.Add(Me.btn_rwy12_menu)
        Me.pnl_runways.Controls.Add(Me.btn_rwybump_Previous)
        Me.pnl_runways.Controls.Add(Me.btn_rwybump_next)
        Me.pnl_runways.Controls.Add(Me.lbl_runwayBump)
        Me.pnl_runways.Controls.Add(Me.pic_rwybump)
        Me.pnl_runways.Controls.Add(Me.btn_rwy11_previous)
        Me.pnl_runways.Controls.Add(Me.lbl_runway11)
        Me.pnl_runways.Controls.Add(Me.btn_rwymarkings_Previous)
        Me.pnl_runways.Controls.Add(Me.btn_rwy11_next)
        Me.pnl_runways.Controls.Add(Me.btn_rwymarkings_next)
        Me.pnl_runways.Controls.Add(Me.lbl_runwayMarks)
        Me.pnl_runways.Controls.Add(Me.pic_rwymarks)
        Me.pnl_runways.Controls.Add(Me.pic_rwy11)
        Me.pnl_runways.Controls.Add(Me.btn_rwy12hw_Previous)
        Me.pnl_runways.Controls.Add(Me.btn_rwy12hw_next)
        Me.pnl_runways.Controls.Add(Me.lbl_runway12_hw)
        Me.pnl_runways.Controls.Add(Me.pic_rwy12_hw)
        Me.pnl_runways.Controls.Add(Me.btn_rwy12_Previous)
        Me.pnl_runways.Controls.Add(Me.btn_rwy12_next)
        Me.pnl_runways.Controls.Add(Me.lbl_runway12)
        Me.pnl_runways.Controls.Add(Me.pic_rwy12)
        Me.pnl_runways.Controls.Add(Me.btn_rwy11hw_next)
        Me.pnl_runways.Controls.Add(Me.lbl_runway11_hw)
        Me.pnl_runways.Controls.Add(Me.btn_rwy11hw_Previous)
        Me.pnl_runways.Controls.Add(Me.pic_rwy11_hw)
        Me.pnl_runways.Location = New System.Drawing.Point(1, 34)
        Me.pnl_runways.Name = "pnl_runways"
        Me.pnl_runways.Size = New System.Drawing.Size(706, 135)
        Me.pnl_runways.TabIndex = 96
        '
        'btn_rwybump_menu
        '
        Me.btn_rwybump_menu.BackColor = System.Drawing.Color.White
        Me.btn_rwybump_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwybump_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwybump_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwybump_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwybump_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwybump_menu.ButtonImageDisabled = CType(resources.GetObject("btn_rwybump_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwybump_menu.ButtonImageDown = CType(resources.GetObject("btn_rwybump_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwybump_menu.ButtonImageNormal = CType(resources.GetObject("btn_rwybump_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwybump_menu.ButtonImageOver = CType(resources.GetObject("btn_rwybump_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwybump_menu.ButtonShadowOffset = 0
        Me.btn_rwybump_menu.ButtonStyleIsImage = True
        Me.btn_rwybump_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwybump_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwybump_menu.IconImage = Nothing
        Me.btn_rwybump_menu.IconPaddingX = 0
        Me.btn_rwybump_menu.IconPaddingY = 0
        Me.btn_rwybump_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwybump_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwybump_menu.ImagePaddingX = 0
        Me.btn_rwybump_menu.ImagePaddingY = 0
        Me.btn_rwybump_menu.Location = New System.Drawing.Point(621, 103)
        Me.btn_rwybump_menu.Name = "btn_rwybump_menu"
        Me.btn_rwybump_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_rwybump_menu.SizeToLabel = False
        Me.btn_rwybump_menu.TabIndex = 154
        Me.btn_rwybump_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwybump_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwybump_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwybump_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_rwybump_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwybump_menu.TextPaddingX = 0
        Me.btn_rwybump_menu.TextPaddingY = 0
        Me.btn_rwybump_menu.TextShadowOffset = 0
        '
        'btn_rwymarkings_menu
        '
        Me.btn_rwymarkings_menu.BackColor = System.Drawing.Color.White
        Me.btn_rwymarkings_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwymarkings_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwymarkings_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwymarkings_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwymarkings_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwymarkings_menu.ButtonImageDisabled = CType(resources.GetObject("btn_rwymarkings_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwymarkings_menu.ButtonImageDown = CType(resources.GetObject("btn_rwymarkings_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwymarkings_menu.ButtonImageNormal = CType(resources.GetObject("btn_rwymarkings_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwymarkings_menu.ButtonImageOver = CType(resources.GetObject("btn_rwymarkings_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwymarkings_menu.ButtonShadowOffset = 0
        Me.btn_rwymarkings_menu.ButtonStyleIsImage = True
        Me.btn_rwymarkings_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwymarkings_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwymarkings_menu.IconImage = Nothing
        Me.btn_rwymarkings_menu.IconPaddingX = 0
        Me.btn_rwymarkings_menu.IconPaddingY = 0
        Me.btn_rwymarkings_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwymarkings_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwymarkings_menu.ImagePaddingX = 0
        Me.btn_rwymarkings_menu.ImagePaddingY = 0
        Me.btn_rwymarkings_menu.Location = New System.Drawing.Point(506, 103)
        Me.btn_rwymarkings_menu.Name = "btn_rwymarkings_menu"
        Me.btn_rwymarkings_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_rwymarkings_menu.SizeToLabel = False
        Me.btn_rwymarkings_menu.TabIndex = 153
        Me.btn_rwymarkings_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwymarkings_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwymarkings_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwymarkings_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_rwymarkings_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwymarkings_menu.TextPaddingX = 0
        Me.btn_rwymarkings_menu.TextPaddingY = 0
        Me.btn_rwymarkings_menu.TextShadowOffset = 0
        '
        'btn_rwy11hw_menu
        '
        Me.btn_rwy11hw_menu.BackColor = System.Drawing.Color.White
        Me.btn_rwy11hw_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy11hw_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwy11hw_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwy11hw_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy11hw_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwy11hw_menu.ButtonImageDisabled = CType(resources.GetObject("btn_rwy11hw_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwy11hw_menu.ButtonImageDown = CType(resources.GetObject("btn_rwy11hw_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwy11hw_menu.ButtonImageNormal = CType(resources.GetObject("btn_rwy11hw_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwy11hw_menu.ButtonImageOver = CType(resources.GetObject("btn_rwy11hw_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwy11hw_menu.ButtonShadowOffset = 0
        Me.btn_rwy11hw_menu.ButtonStyleIsImage = True
        Me.btn_rwy11hw_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwy11hw_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy11hw_menu.IconImage = Nothing
        Me.btn_rwy11hw_menu.IconPaddingX = 0
        Me.btn_rwy11hw_menu.IconPaddingY = 0
        Me.btn_rwy11hw_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwy11hw_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy11hw_menu.ImagePaddingX = 0
        Me.btn_rwy11hw_menu.ImagePaddingY = 0
        Me.btn_rwy11hw_menu.Location = New System.Drawing.Point(397, 103)
        Me.btn_rwy11hw_menu.Name = "btn_rwy11hw_menu"
        Me.btn_rwy11hw_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_rwy11hw_menu.SizeToLabel = False
        Me.btn_rwy11hw_menu.TabIndex = 152
        Me.btn_rwy11hw_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwy11hw_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwy11hw_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwy11hw_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_rwy11hw_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwy11hw_menu.TextPaddingX = 0
        Me.btn_rwy11hw_menu.TextPaddingY = 0
        Me.btn_rwy11hw_menu.TextShadowOffset = 0
        '
        'btn_rwy11_menu
        '
        Me.btn_rwy11_menu.BackColor = System.Drawing.Color.White
        Me.btn_rwy11_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy11_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwy11_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwy11_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy11_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwy11_menu.ButtonImageDisabled = CType(resources.GetObject("btn_rwy11_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwy11_menu.ButtonImageDown = CType(resources.GetObject("btn_rwy11_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwy11_menu.ButtonImageNormal = CType(resources.GetObject("btn_rwy11_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwy11_menu.ButtonImageOver = CType(resources.GetObject("btn_rwy11_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwy11_menu.ButtonShadowOffset = 0
        Me.btn_rwy11_menu.ButtonStyleIsImage = True
        Me.btn_rwy11_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwy11_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy11_menu.IconImage = Nothing
        Me.btn_rwy11_menu.IconPaddingX = 0
        Me.btn_rwy11_menu.IconPaddingY = 0
        Me.btn_rwy11_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwy11_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy11_menu.ImagePaddingX = 0
        Me.btn_rwy11_menu.ImagePaddingY = 0
        Me.btn_rwy11_menu.Location = New System.Drawing.Point(283, 103)
        Me.btn_rwy11_menu.Name = "btn_rwy11_menu"
        Me.btn_rwy11_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_rwy11_menu.SizeToLabel = False
        Me.btn_rwy11_menu.TabIndex = 151
        Me.btn_rwy11_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwy11_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwy11_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwy11_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_rwy11_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwy11_menu.TextPaddingX = 0
        Me.btn_rwy11_menu.TextPaddingY = 0
        Me.btn_rwy11_menu.TextShadowOffset = 0
        '
        'btn_rwy12hw_menu
        '
        Me.btn_rwy12hw_menu.BackColor = System.Drawing.Color.White
        Me.btn_rwy12hw_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy12hw_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwy12hw_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwy12hw_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy12hw_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwy12hw_menu.ButtonImageDisabled = CType(resources.GetObject("btn_rwy12hw_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwy12hw_menu.ButtonImageDown = CType(resources.GetObject("btn_rwy12hw_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwy12hw_menu.ButtonImageNormal = CType(resources.GetObject("btn_rwy12hw_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwy12hw_menu.ButtonImageOver = CType(resources.GetObject("btn_rwy12hw_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwy12hw_menu.ButtonShadowOffset = 0
        Me.btn_rwy12hw_menu.ButtonStyleIsImage = True
        Me.btn_rwy12hw_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwy12hw_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy12hw_menu.IconImage = Nothing
        Me.btn_rwy12hw_menu.IconPaddingX = 0
        Me.btn_rwy12hw_menu.IconPaddingY = 0
        Me.btn_rwy12hw_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwy12hw_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy12hw_menu.ImagePaddingX = 0
        Me.btn_rwy12hw_menu.ImagePaddingY = 0
        Me.btn_rwy12hw_menu.Location = New System.Drawing.Point(169, 103)
        Me.btn_rwy12hw_menu.Name = "btn_rwy12hw_menu"
        Me.btn_rwy12hw_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_rwy12hw_menu.SizeToLabel = False
        Me.btn_rwy12hw_menu.TabIndex = 150
        Me.btn_rwy12hw_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwy12hw_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwy12hw_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwy12hw_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_rwy12hw_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwy12hw_menu.TextPaddingX = 0
        Me.btn_rwy12hw_menu.TextPaddingY = 0
        Me.btn_rwy12hw_menu.TextShadowOffset = 0
        '
        'btn_rwy12_menu
        '
        Me.btn_rwy12_menu.BackColor = System.Drawing.Color.White
        Me.btn_rwy12_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy12_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwy12_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwy12_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy12_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwy12_menu.ButtonImageDisabled = CType(resources.GetObject("btn_rwy12_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwy12_menu.ButtonImageDown = CType(resources.GetObject("btn_rwy12_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwy12_menu.ButtonImageNormal = CType(resources.GetObject("btn_rwy12_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwy12_menu.ButtonImageOver = CType(resources.GetObject("btn_rwy12_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwy12_menu.ButtonShadowOffset = 0
        Me.btn_rwy12_menu.ButtonStyleIsImage = True
        Me.btn_rwy12_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwy12_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy12_menu.IconImage = Nothing
        Me.btn_rwy12_menu.IconPaddingX = 0
        Me.btn_rwy12_menu.IconPaddingY = 0
        Me.btn_rwy12_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwy12_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy12_menu.ImagePaddingX = 0
        Me.btn_rwy12_menu.ImagePaddingY = 0
        Me.btn_rwy12_menu.Location = New System.Drawing.Point(57, 103)
        Me.btn_rwy12_menu.Name = "btn_rwy12_menu"
        Me.btn_rwy12_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_rwy12_menu.SizeToLabel = False
        Me.btn_rwy12_menu.TabIndex = 149
        Me.btn_rwy12_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwy12_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwy12_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwy12_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_rwy12_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwy12_menu.TextPaddingX = 0
        Me.btn_rwy12_menu.TextPaddingY = 0
        Me.btn_rwy12_menu.TextShadowOffset = 0
        '
        'btn_rwybump_Previous
        '
        Me.btn_rwybump_Previous.BackColor = System.Drawing.Color.White
        Me.btn_rwybump_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwybump_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwybump_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwybump_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwybump_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwybump_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_rwybump_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwybump_Previous.ButtonImageDown = CType(resources.GetObject("btn_rwybump_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwybump_Previous.ButtonImageNormal = CType(resources.GetObject("btn_rwybump_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwybump_Previous.ButtonImageOver = CType(resources.GetObject("btn_rwybump_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwybump_Previous.ButtonShadowOffset = 0
        Me.btn_rwybump_Previous.ButtonStyleIsImage = True
        Me.btn_rwybump_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwybump_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwybump_Previous.IconImage = Nothing
        Me.btn_rwybump_Previous.IconPaddingX = 0
        Me.btn_rwybump_Previous.IconPaddingY = 0
        Me.btn_rwybump_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwybump_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwybump_Previous.ImagePaddingX = 0
        Me.btn_rwybump_Previous.ImagePaddingY = 0
        Me.btn_rwybump_Previous.Location = New System.Drawing.Point(582, 81)
        Me.btn_rwybump_Previous.Name = "btn_rwybump_Previous"
        Me.btn_rwybump_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_rwybump_Previous.SizeToLabel = False
        Me.btn_rwybump_Previous.TabIndex = 115
        Me.btn_rwybump_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwybump_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwybump_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwybump_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_rwybump_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwybump_Previous.TextPaddingX = 0
        Me.btn_rwybump_Previous.TextPaddingY = 0
        Me.btn_rwybump_Previous.TextShadowOffset = 0
        '
        'btn_rwybump_next
        '
        Me.btn_rwybump_next.BackColor = System.Drawing.Color.White
        Me.btn_rwybump_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwybump_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwybump_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwybump_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwybump_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwybump_next.ButtonImageDisabled = CType(resources.GetObject("btn_rwybump_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwybump_next.ButtonImageDown = CType(resources.GetObject("btn_rwybump_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwybump_next.ButtonImageNormal = CType(resources.GetObject("btn_rwybump_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwybump_next.ButtonImageOver = CType(resources.GetObject("btn_rwybump_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwybump_next.ButtonShadowOffset = 0
        Me.btn_rwybump_next.ButtonStyleIsImage = True
        Me.btn_rwybump_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwybump_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwybump_next.IconImage = Nothing
        Me.btn_rwybump_next.IconPaddingX = 0
        Me.btn_rwybump_next.IconPaddingY = 0
        Me.btn_rwybump_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwybump_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwybump_next.ImagePaddingX = 0
        Me.btn_rwybump_next.ImagePaddingY = 0
        Me.btn_rwybump_next.Location = New System.Drawing.Point(667, 81)
        Me.btn_rwybump_next.Name = "btn_rwybump_next"
        Me.btn_rwybump_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_rwybump_next.SizeToLabel = False
        Me.btn_rwybump_next.TabIndex = 114
        Me.btn_rwybump_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwybump_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwybump_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwybump_next.TextColorHover = System.Drawing.Color.White
        Me.btn_rwybump_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwybump_next.TextPaddingX = 0
        Me.btn_rwybump_next.TextPaddingY = 0
        Me.btn_rwybump_next.TextShadowOffset = 0
        '
        'lbl_runwayBump
        '
        Me.lbl_runwayBump.BackColor = System.Drawing.Color.Transparent
        Me.lbl_runwayBump.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_runwayBump.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_runwayBump.Location = New System.Drawing.Point(578, 4)
        Me.lbl_runwayBump.Name = "lbl_runwayBump"
        Me.lbl_runwayBump.Size = New System.Drawing.Size(109, 17)
        Me.lbl_runwayBump.TabIndex = 113
        Me.lbl_runwayBump.Text = "Runway Bump Map"
        '
        'pic_rwybump
        '
        Me.pic_rwybump.BackColor = System.Drawing.Color.White
        Me.pic_rwybump.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_rwybump.Image = CType(resources.GetObject("pic_rwybump.Image"), System.Drawing.Image)
        Me.pic_rwybump.Location = New System.Drawing.Point(581, 21)
        Me.pic_rwybump.Name = "pic_rwybump"
        Me.pic_rwybump.Size = New System.Drawing.Size(105, 79)
        Me.pic_rwybump.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_rwybump.TabIndex = 112
        Me.pic_rwybump.TabStop = False
        '
        'btn_rwy11_previous
        '
        Me.btn_rwy11_previous.BackColor = System.Drawing.Color.White
        Me.btn_rwy11_previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy11_previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwy11_previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwy11_previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy11_previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwy11_previous.ButtonImageDisabled = CType(resources.GetObject("btn_rwy11_previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwy11_previous.ButtonImageDown = CType(resources.GetObject("btn_rwy11_previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwy11_previous.ButtonImageNormal = CType(resources.GetObject("btn_rwy11_previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwy11_previous.ButtonImageOver = CType(resources.GetObject("btn_rwy11_previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwy11_previous.ButtonShadowOffset = 0
        Me.btn_rwy11_previous.ButtonStyleIsImage = True
        Me.btn_rwy11_previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwy11_previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy11_previous.IconImage = Nothing
        Me.btn_rwy11_previous.IconPaddingX = 0
        Me.btn_rwy11_previous.IconPaddingY = 0
        Me.btn_rwy11_previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwy11_previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy11_previous.ImagePaddingX = 0
        Me.btn_rwy11_previous.ImagePaddingY = 0
        Me.btn_rwy11_previous.Location = New System.Drawing.Point(243, 81)
        Me.btn_rwy11_previous.Name = "btn_rwy11_previous"
        Me.btn_rwy11_previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_rwy11_previous.SizeToLabel = False
        Me.btn_rwy11_previous.TabIndex = 111
        Me.btn_rwy11_previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwy11_previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwy11_previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwy11_previous.TextColorHover = System.Drawing.Color.White
        Me.btn_rwy11_previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwy11_previous.TextPaddingX = 0
        Me.btn_rwy11_previous.TextPaddingY = 0
        Me.btn_rwy11_previous.TextShadowOffset = 0
        '
        'lbl_runway11
        '
        Me.lbl_runway11.BackColor = System.Drawing.Color.Transparent
        Me.lbl_runway11.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_runway11.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_runway11.Location = New System.Drawing.Point(16, 4)
        Me.lbl_runway11.Name = "lbl_runway11"
        Me.lbl_runway11.Size = New System.Drawing.Size(102, 17)
        Me.lbl_runway11.TabIndex = 109
        Me.lbl_runway11.Text = "Asphalt Runway"
        '
        'btn_rwymarkings_Previous
        '
        Me.btn_rwymarkings_Previous.BackColor = System.Drawing.Color.White
        Me.btn_rwymarkings_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwymarkings_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwymarkings_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwymarkings_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwymarkings_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwymarkings_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_rwymarkings_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwymarkings_Previous.ButtonImageDown = CType(resources.GetObject("btn_rwymarkings_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwymarkings_Previous.ButtonImageNormal = CType(resources.GetObject("btn_rwymarkings_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwymarkings_Previous.ButtonImageOver = CType(resources.GetObject("btn_rwymarkings_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwymarkings_Previous.ButtonShadowOffset = 0
        Me.btn_rwymarkings_Previous.ButtonStyleIsImage = True
        Me.btn_rwymarkings_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwymarkings_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwymarkings_Previous.IconImage = Nothing
        Me.btn_rwymarkings_Previous.IconPaddingX = 0
        Me.btn_rwymarkings_Previous.IconPaddingY = 0
        Me.btn_rwymarkings_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwymarkings_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwymarkings_Previous.ImagePaddingX = 0
        Me.btn_rwymarkings_Previous.ImagePaddingY = 0
        Me.btn_rwymarkings_Previous.Location = New System.Drawing.Point(469, 81)
        Me.btn_rwymarkings_Previous.Name = "btn_rwymarkings_Previous"
        Me.btn_rwymarkings_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_rwymarkings_Previous.SizeToLabel = False
        Me.btn_rwymarkings_Previous.TabIndex = 107
        Me.btn_rwymarkings_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwymarkings_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwymarkings_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwymarkings_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_rwymarkings_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwymarkings_Previous.TextPaddingX = 0
        Me.btn_rwymarkings_Previous.TextPaddingY = 0
        Me.btn_rwymarkings_Previous.TextShadowOffset = 0
        '
        'btn_rwy11_next
        '
        Me.btn_rwy11_next.BackColor = System.Drawing.Color.White
        Me.btn_rwy11_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy11_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwy11_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwy11_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy11_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwy11_next.ButtonImageDisabled = CType(resources.GetObject("btn_rwy11_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwy11_next.ButtonImageDown = CType(resources.GetObject("btn_rwy11_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwy11_next.ButtonImageNormal = CType(resources.GetObject("btn_rwy11_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwy11_next.ButtonImageOver = CType(resources.GetObject("btn_rwy11_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwy11_next.ButtonShadowOffset = 0
        Me.btn_rwy11_next.ButtonStyleIsImage = True
        Me.btn_rwy11_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwy11_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy11_next.IconImage = Nothing
        Me.btn_rwy11_next.IconPaddingX = 0
        Me.btn_rwy11_next.IconPaddingY = 0
        Me.btn_rwy11_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwy11_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy11_next.ImagePaddingX = 0
        Me.btn_rwy11_next.ImagePaddingY = 0
        Me.btn_rwy11_next.Location = New System.Drawing.Point(328, 81)
        Me.btn_rwy11_next.Name = "btn_rwy11_next"
        Me.btn_rwy11_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_rwy11_next.SizeToLabel = False
        Me.btn_rwy11_next.TabIndex = 110
        Me.btn_rwy11_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwy11_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwy11_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwy11_next.TextColorHover = System.Drawing.Color.White
        Me.btn_rwy11_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwy11_next.TextPaddingX = 0
        Me.btn_rwy11_next.TextPaddingY = 0
        Me.btn_rwy11_next.TextShadowOffset = 0
        '
        'btn_rwymarkings_next
        '
        Me.btn_rwymarkings_next.BackColor = System.Drawing.Color.White
        Me.btn_rwymarkings_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwymarkings_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwymarkings_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwymarkings_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwymarkings_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwymarkings_next.ButtonImageDisabled = CType(resources.GetObject("btn_rwymarkings_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwymarkings_next.ButtonImageDown = CType(resources.GetObject("btn_rwymarkings_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwymarkings_next.ButtonImageNormal = CType(resources.GetObject("btn_rwymarkings_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwymarkings_next.ButtonImageOver = CType(resources.GetObject("btn_rwymarkings_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwymarkings_next.ButtonShadowOffset = 0
        Me.btn_rwymarkings_next.ButtonStyleIsImage = True
        Me.btn_rwymarkings_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwymarkings_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwymarkings_next.IconImage = Nothing
        Me.btn_rwymarkings_next.IconPaddingX = 0
        Me.btn_rwymarkings_next.IconPaddingY = 0
        Me.btn_rwymarkings_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwymarkings_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwymarkings_next.ImagePaddingX = 0
        Me.btn_rwymarkings_next.ImagePaddingY = 0
        Me.btn_rwymarkings_next.Location = New System.Drawing.Point(554, 81)
        Me.btn_rwymarkings_next.Name = "btn_rwymarkings_next"
        Me.btn_rwymarkings_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_rwymarkings_next.SizeToLabel = False
        Me.btn_rwymarkings_next.TabIndex = 106
        Me.btn_rwymarkings_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwymarkings_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwymarkings_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwymarkings_next.TextColorHover = System.Drawing.Color.White
        Me.btn_rwymarkings_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwymarkings_next.TextPaddingX = 0
        Me.btn_rwymarkings_next.TextPaddingY = 0
        Me.btn_rwymarkings_next.TextShadowOffset = 0
        '
        'lbl_runwayMarks
        '
        Me.lbl_runwayMarks.BackColor = System.Drawing.Color.Transparent
        Me.lbl_runwayMarks.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_runwayMarks.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_runwayMarks.Location = New System.Drawing.Point(466, 4)
        Me.lbl_runwayMarks.Name = "lbl_runwayMarks"
        Me.lbl_runwayMarks.Size = New System.Drawing.Size(109, 17)
        Me.lbl_runwayMarks.TabIndex = 105
        Me.lbl_runwayMarks.Text = "Runway Markings"
        '
        'pic_rwymarks
        '
        Me.pic_rwymarks.BackColor = System.Drawing.Color.White
        Me.pic_rwymarks.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_rwymarks.Image = CType(resources.GetObject("pic_rwymarks.Image"), System.Drawing.Image)
        Me.pic_rwymarks.Location = New System.Drawing.Point(468, 21)
        Me.pic_rwymarks.Name = "pic_rwymarks"
        Me.pic_rwymarks.Size = New System.Drawing.Size(105, 79)
        Me.pic_rwymarks.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_rwymarks.TabIndex = 104
        Me.pic_rwymarks.TabStop = False
        '
        'pic_rwy11
        '
        Me.pic_rwy11.BackColor = System.Drawing.Color.White
        Me.pic_rwy11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_rwy11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_rwy11.Image = CType(resources.GetObject("pic_rwy11.Image"), System.Drawing.Image)
        Me.pic_rwy11.InitialImage = CType(resources.GetObject("pic_rwy11.InitialImage"), System.Drawing.Image)
        Me.pic_rwy11.Location = New System.Drawing.Point(242, 21)
        Me.pic_rwy11.Name = "pic_rwy11"
        Me.pic_rwy11.Size = New System.Drawing.Size(105, 79)
        Me.pic_rwy11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_rwy11.TabIndex = 108
        Me.pic_rwy11.TabStop = False
        '
        'btn_rwy12hw_Previous
        '
        Me.btn_rwy12hw_Previous.BackColor = System.Drawing.Color.White
        Me.btn_rwy12hw_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy12hw_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwy12hw_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwy12hw_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy12hw_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwy12hw_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_rwy12hw_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwy12hw_Previous.ButtonImageDown = CType(resources.GetObject("btn_rwy12hw_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwy12hw_Previous.ButtonImageNormal = CType(resources.GetObject("btn_rwy12hw_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwy12hw_Previous.ButtonImageOver = CType(resources.GetObject("btn_rwy12hw_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwy12hw_Previous.ButtonShadowOffset = 0
        Me.btn_rwy12hw_Previous.ButtonStyleIsImage = True
        Me.btn_rwy12hw_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwy12hw_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy12hw_Previous.IconImage = Nothing
        Me.btn_rwy12hw_Previous.IconPaddingX = 0
        Me.btn_rwy12hw_Previous.IconPaddingY = 0
        Me.btn_rwy12hw_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwy12hw_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy12hw_Previous.ImagePaddingX = 0
        Me.btn_rwy12hw_Previous.ImagePaddingY = 0
        Me.btn_rwy12hw_Previous.Location = New System.Drawing.Point(130, 81)
        Me.btn_rwy12hw_Previous.Name = "btn_rwy12hw_Previous"
        Me.btn_rwy12hw_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_rwy12hw_Previous.SizeToLabel = False
        Me.btn_rwy12hw_Previous.TabIndex = 95
        Me.btn_rwy12hw_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwy12hw_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwy12hw_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwy12hw_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_rwy12hw_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwy12hw_Previous.TextPaddingX = 0
        Me.btn_rwy12hw_Previous.TextPaddingY = 0
        Me.btn_rwy12hw_Previous.TextShadowOffset = 0
        '
        'btn_rwy12hw_next
        '
        Me.btn_rwy12hw_next.BackColor = System.Drawing.Color.White
        Me.btn_rwy12hw_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy12hw_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwy12hw_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwy12hw_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy12hw_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwy12hw_next.ButtonImageDisabled = CType(resources.GetObject("btn_rwy12hw_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwy12hw_next.ButtonImageDown = CType(resources.GetObject("btn_rwy12hw_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwy12hw_next.ButtonImageNormal = CType(resources.GetObject("btn_rwy12hw_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwy12hw_next.ButtonImageOver = CType(resources.GetObject("btn_rwy12hw_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwy12hw_next.ButtonShadowOffset = 0
        Me.btn_rwy12hw_next.ButtonStyleIsImage = True
        Me.btn_rwy12hw_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwy12hw_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy12hw_next.IconImage = Nothing
        Me.btn_rwy12hw_next.IconPaddingX = 0
        Me.btn_rwy12hw_next.IconPaddingY = 0
        Me.btn_rwy12hw_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwy12hw_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy12hw_next.ImagePaddingX = 0
        Me.btn_rwy12hw_next.ImagePaddingY = 0
        Me.btn_rwy12hw_next.Location = New System.Drawing.Point(215, 81)
        Me.btn_rwy12hw_next.Name = "btn_rwy12hw_next"
        Me.btn_rwy12hw_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_rwy12hw_next.SizeToLabel = False
        Me.btn_rwy12hw_next.TabIndex = 94
        Me.btn_rwy12hw_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwy12hw_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwy12hw_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwy12hw_next.TextColorHover = System.Drawing.Color.White
        Me.btn_rwy12hw_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwy12hw_next.TextPaddingX = 0
        Me.btn_rwy12hw_next.TextPaddingY = 0
        Me.btn_rwy12hw_next.TextShadowOffset = 0
        '
        'lbl_runway12_hw
        '
        Me.lbl_runway12_hw.BackColor = System.Drawing.Color.Transparent
        Me.lbl_runway12_hw.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_runway12_hw.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_runway12_hw.Location = New System.Drawing.Point(354, 4)
        Me.lbl_runway12_hw.Name = "lbl_runway12_hw"
        Me.lbl_runway12_hw.Size = New System.Drawing.Size(142, 17)
        Me.lbl_runway12_hw.TabIndex = 93
        Me.lbl_runway12_hw.Text = "Concrete Winter"
        '
        'pic_rwy12_hw
        '
        Me.pic_rwy12_hw.BackColor = System.Drawing.Color.White
        Me.pic_rwy12_hw.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_rwy12_hw.Image = CType(resources.GetObject("pic_rwy12_hw.Image"), System.Drawing.Image)
        Me.pic_rwy12_hw.InitialImage = CType(resources.GetObject("pic_rwy12_hw.InitialImage"), System.Drawing.Image)
        Me.pic_rwy12_hw.Location = New System.Drawing.Point(129, 21)
        Me.pic_rwy12_hw.Name = "pic_rwy12_hw"
        Me.pic_rwy12_hw.Size = New System.Drawing.Size(105, 79)
        Me.pic_rwy12_hw.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_rwy12_hw.TabIndex = 92
        Me.pic_rwy12_hw.TabStop = False
        '
        'btn_rwy12_Previous
        '
        Me.btn_rwy12_Previous.BackColor = System.Drawing.Color.White
        Me.btn_rwy12_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy12_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwy12_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwy12_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy12_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwy12_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_rwy12_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwy12_Previous.ButtonImageDown = CType(resources.GetObject("btn_rwy12_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwy12_Previous.ButtonImageNormal = CType(resources.GetObject("btn_rwy12_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwy12_Previous.ButtonImageOver = CType(resources.GetObject("btn_rwy12_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwy12_Previous.ButtonShadowOffset = 0
        Me.btn_rwy12_Previous.ButtonStyleIsImage = True
        Me.btn_rwy12_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwy12_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy12_Previous.IconImage = Nothing
        Me.btn_rwy12_Previous.IconPaddingX = 0
        Me.btn_rwy12_Previous.IconPaddingY = 0
        Me.btn_rwy12_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwy12_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy12_Previous.ImagePaddingX = 0
        Me.btn_rwy12_Previous.ImagePaddingY = 0
        Me.btn_rwy12_Previous.Location = New System.Drawing.Point(17, 81)
        Me.btn_rwy12_Previous.Name = "btn_rwy12_Previous"
        Me.btn_rwy12_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_rwy12_Previous.SizeToLabel = False
        Me.btn_rwy12_Previous.TabIndex = 91
        Me.btn_rwy12_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwy12_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwy12_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwy12_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_rwy12_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwy12_Previous.TextPaddingX = 0
        Me.btn_rwy12_Previous.TextPaddingY = 0
        Me.btn_rwy12_Previous.TextShadowOffset = 0
        '
        'btn_rwy12_next
        '
        Me.btn_rwy12_next.BackColor = System.Drawing.Color.White
        Me.btn_rwy12_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy12_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwy12_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwy12_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy12_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwy12_next.ButtonImageDisabled = CType(resources.GetObject("btn_rwy12_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwy12_next.ButtonImageDown = CType(resources.GetObject("btn_rwy12_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwy12_next.ButtonImageNormal = CType(resources.GetObject("btn_rwy12_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwy12_next.ButtonImageOver = CType(resources.GetObject("btn_rwy12_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwy12_next.ButtonShadowOffset = 0
        Me.btn_rwy12_next.ButtonStyleIsImage = True
        Me.btn_rwy12_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwy12_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy12_next.IconImage = Nothing
        Me.btn_rwy12_next.IconPaddingX = 0
        Me.btn_rwy12_next.IconPaddingY = 0
        Me.btn_rwy12_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwy12_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy12_next.ImagePaddingX = 0
        Me.btn_rwy12_next.ImagePaddingY = 0
        Me.btn_rwy12_next.Location = New System.Drawing.Point(102, 81)
        Me.btn_rwy12_next.Name = "btn_rwy12_next"
        Me.btn_rwy12_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_rwy12_next.SizeToLabel = False
        Me.btn_rwy12_next.TabIndex = 90
        Me.btn_rwy12_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwy12_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwy12_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwy12_next.TextColorHover = System.Drawing.Color.White
        Me.btn_rwy12_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwy12_next.TextPaddingX = 0
        Me.btn_rwy12_next.TextPaddingY = 0
        Me.btn_rwy12_next.TextShadowOffset = 0
        '
        'lbl_runway12
        '
        Me.lbl_runway12.BackColor = System.Drawing.Color.Transparent
        Me.lbl_runway12.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_runway12.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_runway12.Location = New System.Drawing.Point(242, 4)
        Me.lbl_runway12.Name = "lbl_runway12"
        Me.lbl_runway12.Size = New System.Drawing.Size(110, 17)
        Me.lbl_runway12.TabIndex = 89
        Me.lbl_runway12.Text = "Concrete Runway"
        '
        'pic_rwy12
        '
        Me.pic_rwy12.BackColor = System.Drawing.Color.White
        Me.pic_rwy12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_rwy12.Image = CType(resources.GetObject("pic_rwy12.Image"), System.Drawing.Image)
        Me.pic_rwy12.InitialImage = CType(resources.GetObject("pic_rwy12.InitialImage"), System.Drawing.Image)
        Me.pic_rwy12.Location = New System.Drawing.Point(16, 21)
        Me.pic_rwy12.Name = "pic_rwy12"
        Me.pic_rwy12.Size = New System.Drawing.Size(105, 79)
        Me.pic_rwy12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_rwy12.TabIndex = 88
        Me.pic_rwy12.TabStop = False
        '
        'btn_rwy11hw_next
        '
        Me.btn_rwy11hw_next.BackColor = System.Drawing.Color.White
        Me.btn_rwy11hw_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy11hw_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwy11hw_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwy11hw_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy11hw_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwy11hw_next.ButtonImageDisabled = CType(resources.GetObject("btn_rwy11hw_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwy11hw_next.ButtonImageDown = CType(resources.GetObject("btn_rwy11hw_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwy11hw_next.ButtonImageNormal = CType(resources.GetObject("btn_rwy11hw_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwy11hw_next.ButtonImageOver = CType(resources.GetObject("btn_rwy11hw_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwy11hw_next.ButtonShadowOffset = 0
        Me.btn_rwy11hw_next.ButtonStyleIsImage = True
        Me.btn_rwy11hw_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwy11hw_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy11hw_next.IconImage = Nothing
        Me.btn_rwy11hw_next.IconPaddingX = 0
        Me.btn_rwy11hw_next.IconPaddingY = 0
        Me.btn_rwy11hw_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwy11hw_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy11hw_next.ImagePaddingX = 0
        Me.btn_rwy11hw_next.ImagePaddingY = 0
        Me.btn_rwy11hw_next.Location = New System.Drawing.Point(441, 81)
        Me.btn_rwy11hw_next.Name = "btn_rwy11hw_next"
        Me.btn_rwy11hw_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_rwy11hw_next.SizeToLabel = False
        Me.btn_rwy11hw_next.TabIndex = 86
        Me.btn_rwy11hw_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwy11hw_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwy11hw_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwy11hw_next.TextColorHover = System.Drawing.Color.White
        Me.btn_rwy11hw_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwy11hw_next.TextPaddingX = 0
        Me.btn_rwy11hw_next.TextPaddingY = 0
        Me.btn_rwy11hw_next.TextShadowOffset = 0
        '
        'lbl_runway11_hw
        '
        Me.lbl_runway11_hw.BackColor = System.Drawing.Color.Transparent
        Me.lbl_runway11_hw.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_runway11_hw.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_runway11_hw.Location = New System.Drawing.Point(130, 4)
        Me.lbl_runway11_hw.Name = "lbl_runway11_hw"
        Me.lbl_runway11_hw.Size = New System.Drawing.Size(100, 17)
        Me.lbl_runway11_hw.TabIndex = 85
        Me.lbl_runway11_hw.Text = "Asphalt Winter"
        '
        'btn_rwy11hw_Previous
        '
        Me.btn_rwy11hw_Previous.BackColor = System.Drawing.Color.White
        Me.btn_rwy11hw_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy11hw_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rwy11hw_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rwy11hw_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rwy11hw_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rwy11hw_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_rwy11hw_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rwy11hw_Previous.ButtonImageDown = CType(resources.GetObject("btn_rwy11hw_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rwy11hw_Previous.ButtonImageNormal = CType(resources.GetObject("btn_rwy11hw_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rwy11hw_Previous.ButtonImageOver = CType(resources.GetObject("btn_rwy11hw_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rwy11hw_Previous.ButtonShadowOffset = 0
        Me.btn_rwy11hw_Previous.ButtonStyleIsImage = True
        Me.btn_rwy11hw_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rwy11hw_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy11hw_Previous.IconImage = Nothing
        Me.btn_rwy11hw_Previous.IconPaddingX = 0
        Me.btn_rwy11hw_Previous.IconPaddingY = 0
        Me.btn_rwy11hw_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_rwy11hw_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rwy11hw_Previous.ImagePaddingX = 0
        Me.btn_rwy11hw_Previous.ImagePaddingY = 0
        Me.btn_rwy11hw_Previous.Location = New System.Drawing.Point(356, 81)
        Me.btn_rwy11hw_Previous.Name = "btn_rwy11hw_Previous"
        Me.btn_rwy11hw_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_rwy11hw_Previous.SizeToLabel = False
        Me.btn_rwy11hw_Previous.TabIndex = 87
        Me.btn_rwy11hw_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rwy11hw_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rwy11hw_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rwy11hw_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_rwy11hw_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rwy11hw_Previous.TextPaddingX = 0
        Me.btn_rwy11hw_Previous.TextPaddingY = 0
        Me.btn_rwy11hw_Previous.TextShadowOffset = 0
        '
        'pic_rwy11_hw
        '
        Me.pic_rwy11_hw.BackColor = System.Drawing.Color.White
        Me.pic_rwy11_hw.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_rwy11_hw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_rwy11_hw.Image = CType(resources.GetObject("pic_rwy11_hw.Image"), System.Drawing.Image)
        Me.pic_rwy11_hw.InitialImage = CType(resources.GetObject("pic_rwy11_hw.InitialImage"), System.Drawing.Image)
        Me.pic_rwy11_hw.Location = New System.Drawing.Point(355, 21)
        Me.pic_rwy11_hw.Name = "pic_rwy11_hw"
        Me.pic_rwy11_hw.Size = New System.Drawing.Size(105, 79)
        Me.pic_rwy11_hw.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_rwy11_hw.TabIndex = 84
        Me.pic_rwy11_hw.TabStop = False
        '
        'btn_RunwayTab
        '
        Me.btn_RunwayTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btn_RunwayTab.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_RunwayTab.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_RunwayTab.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_RunwayTab.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_RunwayTab.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_RunwayTab.ButtonImageDisabled = CType(resources.GetObject("btn_RunwayTab.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_RunwayTab.ButtonImageDown = CType(resources.GetObject("btn_RunwayTab.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_RunwayTab.ButtonImageNormal = CType(resources.GetObject("btn_RunwayTab.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_RunwayTab.ButtonImageOver = CType(resources.GetObject("btn_RunwayTab.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_RunwayTab.ButtonShadowOffset = 0
        Me.btn_RunwayTab.ButtonStyleIsImage = True
        Me.btn_RunwayTab.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_RunwayTab.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_RunwayTab.IconImage = Nothing
        Me.btn_RunwayTab.IconPaddingX = 0
        Me.btn_RunwayTab.IconPaddingY = 0
        Me.btn_RunwayTab.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_RunwayTab.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_RunwayTab.ImagePaddingX = 0
        Me.btn_RunwayTab.ImagePaddingY = 0
        Me.btn_RunwayTab.Location = New System.Drawing.Point(1, 0)
        Me.btn_RunwayTab.Name = "btn_RunwayTab"
        Me.btn_RunwayTab.Size = New System.Drawing.Size(125, 35)
        Me.btn_RunwayTab.SizeToLabel = False
        Me.btn_RunwayTab.TabIndex = 99
        Me.btn_RunwayTab.Text = "Runway Textures"
        Me.btn_RunwayTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_RunwayTab.TextColorDefault = System.Drawing.Color.White
        Me.btn_RunwayTab.TextColorDisabled = System.Drawing.Color.White
        Me.btn_RunwayTab.TextColorHover = System.Drawing.Color.White
        Me.btn_RunwayTab.TextColorNormal = System.Drawing.Color.White
        Me.btn_RunwayTab.TextPaddingX = 0
        Me.btn_RunwayTab.TextPaddingY = 0
        Me.btn_RunwayTab.TextShadowOffset = 0
        '
        'btn_taxiwayTab
        '
        Me.btn_taxiwayTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btn_taxiwayTab.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_taxiwayTab.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_taxiwayTab.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_taxiwayTab.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_taxiwayTab.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_taxiwayTab.ButtonImageDisabled = CType(resources.GetObject("btn_taxiwayTab.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_taxiwayTab.ButtonImageDown = CType(resources.GetObject("btn_taxiwayTab.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_taxiwayTab.ButtonImageNormal = CType(resources.GetObject("btn_taxiwayTab.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_taxiwayTab.ButtonImageOver = CType(resources.GetObject("btn_taxiwayTab.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_taxiwayTab.ButtonShadowOffset = 0
        Me.btn_taxiwayTab.ButtonStyleIsImage = True
        Me.btn_taxiwayTab.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_taxiwayTab.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_taxiwayTab.IconImage = Nothing
        Me.btn_taxiwayTab.IconPaddingX = 0
        Me.btn_taxiwayTab.IconPaddingY = 0
        Me.btn_taxiwayTab.IconSize = HiFiSimControls.HiFiButton.IconSizes.IconGraphicSize
        Me.btn_taxiwayTab.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_taxiwayTab.ImagePaddingX = 0
        Me.btn_taxiwayTab.ImagePaddingY = 0
        Me.btn_taxiwayTab.Location = New System.Drawing.Point(126, 0)
        Me.btn_taxiwayTab.Name = "btn_taxiwayTab"
        Me.btn_taxiwayTab.Size = New System.Drawing.Size(125, 35)
        Me.btn_taxiwayTab.SizeToLabel = False
        Me.btn_taxiwayTab.TabIndex = 100
        Me.btn_taxiwayTab.Text = "Taxiway Textures"
        Me.btn_taxiwayTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_taxiwayTab.TextColorDefault = System.Drawing.Color.White
        Me.btn_taxiwayTab.TextColorDisabled = System.Drawing.Color.White
        Me.btn_taxiwayTab.TextColorHover = System.Drawing.Color.White
        Me.btn_taxiwayTab.TextColorNormal = System.Drawing.Color.White
        Me.btn_taxiwayTab.TextPaddingX = 0
        Me.btn_taxiwayTab.TextPaddingY = 0
        Me.btn_taxiwayTab.TextShadowOffset = 0
        '
        'airports_control
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Controls.Add(Me.btn_taxiwayTab)
        Me.Controls.Add(Me.btn_RunwayTab)
        Me.Controls.Add(Me.pnl_runways)
        Me.Controls.Add(Me.pnl_taxiways)
        Me.DoubleBuffered = True
        Me.Name = "airports_control"
        Me.Size = New System.Drawing.Size(709, 170)
        Me.pnl_taxiways.ResumeLayout(False)
        CType(Me.pic_twymarks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_twy12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_twy11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_detail1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_aptsign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_airport_clutter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_runways.ResumeLayout(False)
        CType(Me.pic_rwybump, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_rwymarks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_rwy11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_rwy12_hw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_rwy12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_rwy11_hw, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
