Partial Class clouds_control
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(clouds_control))
        Me.btn_StratusTab = New HiFiSimControls.HiFiButton
        Me.btn_CirrusTab = New HiFiSimControls.HiFiButton
        Me.pnl_Cirrus = New System.Windows.Forms.Panel
        Me.btn_CirrusOvc_menu = New HiFiSimControls.HiFiButton
        Me.btn_CirrusBkn_menu = New HiFiSimControls.HiFiButton
        Me.btn_CirrusSct_menu = New HiFiSimControls.HiFiButton
        Me.btn_CirrusFew_menu = New HiFiSimControls.HiFiButton
        Me.btn_CirrusBkn_previous = New HiFiSimControls.HiFiButton
        Me.lbl_CirrusFew = New System.Windows.Forms.Label
        Me.btn_CirrusBkn_next = New HiFiSimControls.HiFiButton
        Me.pic_CirrusBkn = New System.Windows.Forms.PictureBox
        Me.btn_CirrusSct_Previous = New HiFiSimControls.HiFiButton
        Me.btn_CirrusSct_next = New HiFiSimControls.HiFiButton
        Me.lbl_CirrusOvc = New System.Windows.Forms.Label
        Me.pic_CirrusSct = New System.Windows.Forms.PictureBox
        Me.btn_CirrusFew_Previous = New HiFiSimControls.HiFiButton
        Me.btn_CirrusFew_next = New HiFiSimControls.HiFiButton
        Me.lbl_CirrusBkn = New System.Windows.Forms.Label
        Me.pic_CirrusFew = New System.Windows.Forms.PictureBox
        Me.btn_CirrusOvc_next = New HiFiSimControls.HiFiButton
        Me.lbl_CirrusSct = New System.Windows.Forms.Label
        Me.btn_CirrusOvc_Previous = New HiFiSimControls.HiFiButton
        Me.pic_CirrusOvc = New System.Windows.Forms.PictureBox
        Me.pnl_Stratus = New System.Windows.Forms.Panel
        Me.btn_Cumulus_Menu = New HiFiSimControls.HiFiButton
        Me.btn_Wispy_Menu = New HiFiSimControls.HiFiButton
        Me.btn_Stratus_Menu = New HiFiSimControls.HiFiButton
        Me.lbl_Stratus = New System.Windows.Forms.Label
        Me.btn_Wispy_Previous = New HiFiSimControls.HiFiButton
        Me.btn_Wispy_Next = New HiFiSimControls.HiFiButton
        Me.lbl_Cumulus = New System.Windows.Forms.Label
        Me.pic_Wispy = New System.Windows.Forms.PictureBox
        Me.btn_Stratus_Previous = New HiFiSimControls.HiFiButton
        Me.btn_Stratus_Next = New HiFiSimControls.HiFiButton
        Me.pic_Stratus = New System.Windows.Forms.PictureBox
        Me.btn_Cumulus_Next = New HiFiSimControls.HiFiButton
        Me.lbl_Wispy = New System.Windows.Forms.Label
        Me.btn_Cumulus_Previous = New HiFiSimControls.HiFiButton
        Me.pic_Cumulus = New System.Windows.Forms.PictureBox
        Me.pnl_Cirrus.SuspendLayout()
        CType(Me.pic_CirrusBkn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_CirrusSct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_CirrusFew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_CirrusOvc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Stratus.SuspendLayout()
        CType(Me.pic_Wispy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Stratus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Cumulus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_StratusTab
        '
        Me.btn_StratusTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btn_StratusTab.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_StratusTab.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_StratusTab.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_StratusTab.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_StratusTab.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_StratusTab.ButtonImageDisabled = CType(resources.GetObject("btn_StratusTab.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_StratusTab.ButtonImageDown = CType(resources.GetObject("btn_StratusTab.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_StratusTab.ButtonImageNormal = CType(resources.GetObject("btn_StratusTab.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_StratusTab.ButtonImageOver = CType(resources.GetObject("btn_StratusTab.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_StratusTab.ButtonShadowOffset = 0
        Me.btn_StratusTab.ButtonStyleIsImage = True
        Me.btn_StratusTab.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_StratusTab.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_StratusTab.IconImage = Nothing
        Me.btn_StratusTab.IconPaddingX = 0
        Me.btn_StratusTab.IconPaddingY = 0
        Me.btn_StratusTab.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_StratusTab.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_StratusTab.ImagePaddingX = 0
        Me.btn_StratusTab.ImagePaddingY = 0
        Me.btn_StratusTab.Location = New System.Drawing.Point(125, 0)
        Me.btn_StratusTab.Name = "btn_StratusTab"
        Me.btn_StratusTab.Size = New System.Drawing.Size(125, 35)
        Me.btn_StratusTab.SizeToLabel = False
        Me.btn_StratusTab.TabIndex = 138
        Me.btn_StratusTab.Text = "3d Cloud Textures"
        Me.btn_StratusTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_StratusTab.TextColorDefault = System.Drawing.Color.White
        Me.btn_StratusTab.TextColorDisabled = System.Drawing.Color.White
        Me.btn_StratusTab.TextColorHover = System.Drawing.Color.White
        Me.btn_StratusTab.TextColorNormal = System.Drawing.Color.White
        Me.btn_StratusTab.TextPaddingX = 0
        Me.btn_StratusTab.TextPaddingY = 0
        Me.btn_StratusTab.TextShadowOffset = 0
        '
        'btn_CirrusTab
        '
        Me.btn_CirrusTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btn_CirrusTab.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusTab.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_CirrusTab.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_CirrusTab.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusTab.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_CirrusTab.ButtonImageDisabled = CType(resources.GetObject("btn_CirrusTab.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_CirrusTab.ButtonImageDown = CType(resources.GetObject("btn_CirrusTab.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_CirrusTab.ButtonImageNormal = CType(resources.GetObject("btn_CirrusTab.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_CirrusTab.ButtonImageOver = CType(resources.GetObject("btn_CirrusTab.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_CirrusTab.ButtonShadowOffset = 0
        Me.btn_CirrusTab.ButtonStyleIsImage = True
        Me.btn_CirrusTab.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CirrusTab.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusTab.IconImage = Nothing
        Me.btn_CirrusTab.IconPaddingX = 0
        Me.btn_CirrusTab.IconPaddingY = 0
        Me.btn_CirrusTab.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_CirrusTab.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusTab.ImagePaddingX = 0
        Me.btn_CirrusTab.ImagePaddingY = 0
        Me.btn_CirrusTab.Location = New System.Drawing.Point(1, 0)
        Me.btn_CirrusTab.Name = "btn_CirrusTab"
        Me.btn_CirrusTab.Size = New System.Drawing.Size(125, 35)
        Me.btn_CirrusTab.SizeToLabel = False
        Me.btn_CirrusTab.TabIndex = 137
        Me.btn_CirrusTab.Text = "Cirrus Textures"
        Me.btn_CirrusTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_CirrusTab.TextColorDefault = System.Drawing.Color.White
        Me.btn_CirrusTab.TextColorDisabled = System.Drawing.Color.White
        Me.btn_CirrusTab.TextColorHover = System.Drawing.Color.White
        Me.btn_CirrusTab.TextColorNormal = System.Drawing.Color.White
        Me.btn_CirrusTab.TextPaddingX = 0
        Me.btn_CirrusTab.TextPaddingY = 0
        Me.btn_CirrusTab.TextShadowOffset = 0
        '
        'pnl_Cirrus
        '
        Me.pnl_Cirrus.BackColor = System.Drawing.Color.White
        Me.pnl_Cirrus.BackgroundImage = CType(resources.GetObject("pnl_Cirrus.BackgroundImage"), System.Drawing.Image)
        Me.pnl_Cirrus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_Cirrus.Controls.Add(Me.btn_CirrusOvc_menu)
        Me.pnl_Cirrus.Controls.Add(Me.btn_CirrusBkn_menu)
        Me.pnl_Cirrus.Controls.Add(Me.btn_CirrusSct_menu)
        Me.pnl_Cirrus.Controls.Add(Me.btn_CirrusFew_menu)
        Me.pnl_Cirrus.Controls.Add(Me.btn_CirrusBkn_previous)
        Me.pnl_Cirrus.Controls.Add(Me.lbl_CirrusFew)
        Me.pnl_Cirrus.Controls.Add(Me.btn_CirrusBkn_next)
        Me.pnl_Cirrus.Controls.Add(Me.pic_CirrusBkn)
        Me.pnl_Cirrus.Controls.Add(Me.btn_CirrusSct_Previous)
        Me.pnl_Cirrus.Controls.Add(Me.btn_CirrusSct_next)
        Me.pnl_Cirrus.Controls.Add(Me.lbl_CirrusOvc)
        Me.pnl_Cirrus.Controls.Add(Me.pic_CirrusSct)
        Me.pnl_Cirrus.Controls.Add(Me.btn_CirrusFew_Previous)
        Me.pnl_Cirrus.Controls.Add(Me.btn_CirrusFew_next)
        Me.pnl_Cirrus.Controls.Add(Me.lbl_CirrusBkn)
        Me.pnl_Cirrus.Controls.Add(Me.pic_CirrusFew)
        Me.pnl_Cirrus.Controls.Add(Me.btn_CirrusOvc_next)
        Me.pnl_Cirrus.Controls.Add(Me.lbl_CirrusSct)
        Me.pnl_Cirrus.Controls.Add(Me.btn_CirrusOvc_Previous)
        Me.pnl_Cirrus.Controls.Add(Me.pic_CirrusOvc)
        Me.pnl_Cirrus.Location = New System.Drawing.Point(1, 34)
        Me.pnl_Cirrus.Name = "pnl_Cirrus"
        Me.pnl_Cirrus.Size = New System.Drawing.Size(706, 135)
        Me.pnl_Cirrus.TabIndex = 135
        '
        'btn_CirrusOvc_menu
        '
        Me.btn_CirrusOvc_menu.BackColor = System.Drawing.Color.White
        Me.btn_CirrusOvc_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusOvc_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_CirrusOvc_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_CirrusOvc_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusOvc_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_CirrusOvc_menu.ButtonImageDisabled = CType(resources.GetObject("btn_CirrusOvc_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_CirrusOvc_menu.ButtonImageDown = CType(resources.GetObject("btn_CirrusOvc_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_CirrusOvc_menu.ButtonImageNormal = CType(resources.GetObject("btn_CirrusOvc_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_CirrusOvc_menu.ButtonImageOver = CType(resources.GetObject("btn_CirrusOvc_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_CirrusOvc_menu.ButtonShadowOffset = 0
        Me.btn_CirrusOvc_menu.ButtonStyleIsImage = True
        Me.btn_CirrusOvc_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_CirrusOvc_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusOvc_menu.IconImage = Nothing
        Me.btn_CirrusOvc_menu.IconPaddingX = 0
        Me.btn_CirrusOvc_menu.IconPaddingY = 0
        Me.btn_CirrusOvc_menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_CirrusOvc_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusOvc_menu.ImagePaddingX = 0
        Me.btn_CirrusOvc_menu.ImagePaddingY = 0
        Me.btn_CirrusOvc_menu.Location = New System.Drawing.Point(620, 103)
        Me.btn_CirrusOvc_menu.Name = "btn_CirrusOvc_menu"
        Me.btn_CirrusOvc_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_CirrusOvc_menu.SizeToLabel = False
        Me.btn_CirrusOvc_menu.TabIndex = 150
        Me.btn_CirrusOvc_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_CirrusOvc_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_CirrusOvc_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_CirrusOvc_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_CirrusOvc_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_CirrusOvc_menu.TextPaddingX = 0
        Me.btn_CirrusOvc_menu.TextPaddingY = 0
        Me.btn_CirrusOvc_menu.TextShadowOffset = 0
        '
        'btn_CirrusBkn_menu
        '
        Me.btn_CirrusBkn_menu.BackColor = System.Drawing.Color.White
        Me.btn_CirrusBkn_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusBkn_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_CirrusBkn_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_CirrusBkn_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusBkn_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_CirrusBkn_menu.ButtonImageDisabled = CType(resources.GetObject("btn_CirrusBkn_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_CirrusBkn_menu.ButtonImageDown = CType(resources.GetObject("btn_CirrusBkn_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_CirrusBkn_menu.ButtonImageNormal = CType(resources.GetObject("btn_CirrusBkn_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_CirrusBkn_menu.ButtonImageOver = CType(resources.GetObject("btn_CirrusBkn_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_CirrusBkn_menu.ButtonShadowOffset = 0
        Me.btn_CirrusBkn_menu.ButtonStyleIsImage = True
        Me.btn_CirrusBkn_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_CirrusBkn_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusBkn_menu.IconImage = Nothing
        Me.btn_CirrusBkn_menu.IconPaddingX = 0
        Me.btn_CirrusBkn_menu.IconPaddingY = 0
        Me.btn_CirrusBkn_menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_CirrusBkn_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusBkn_menu.ImagePaddingX = 0
        Me.btn_CirrusBkn_menu.ImagePaddingY = 0
        Me.btn_CirrusBkn_menu.Location = New System.Drawing.Point(433, 103)
        Me.btn_CirrusBkn_menu.Name = "btn_CirrusBkn_menu"
        Me.btn_CirrusBkn_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_CirrusBkn_menu.SizeToLabel = False
        Me.btn_CirrusBkn_menu.TabIndex = 149
        Me.btn_CirrusBkn_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_CirrusBkn_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_CirrusBkn_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_CirrusBkn_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_CirrusBkn_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_CirrusBkn_menu.TextPaddingX = 0
        Me.btn_CirrusBkn_menu.TextPaddingY = 0
        Me.btn_CirrusBkn_menu.TextShadowOffset = 0
        '
        'btn_CirrusSct_menu
        '
        Me.btn_CirrusSct_menu.BackColor = System.Drawing.Color.White
        Me.btn_CirrusSct_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusSct_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_CirrusSct_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_CirrusSct_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusSct_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_CirrusSct_menu.ButtonImageDisabled = CType(resources.GetObject("btn_CirrusSct_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_CirrusSct_menu.ButtonImageDown = CType(resources.GetObject("btn_CirrusSct_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_CirrusSct_menu.ButtonImageNormal = CType(resources.GetObject("btn_CirrusSct_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_CirrusSct_menu.ButtonImageOver = CType(resources.GetObject("btn_CirrusSct_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_CirrusSct_menu.ButtonShadowOffset = 0
        Me.btn_CirrusSct_menu.ButtonStyleIsImage = True
        Me.btn_CirrusSct_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_CirrusSct_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusSct_menu.IconImage = Nothing
        Me.btn_CirrusSct_menu.IconPaddingX = 0
        Me.btn_CirrusSct_menu.IconPaddingY = 0
        Me.btn_CirrusSct_menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_CirrusSct_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusSct_menu.ImagePaddingX = 0
        Me.btn_CirrusSct_menu.ImagePaddingY = 0
        Me.btn_CirrusSct_menu.Location = New System.Drawing.Point(244, 103)
        Me.btn_CirrusSct_menu.Name = "btn_CirrusSct_menu"
        Me.btn_CirrusSct_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_CirrusSct_menu.SizeToLabel = False
        Me.btn_CirrusSct_menu.TabIndex = 148
        Me.btn_CirrusSct_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_CirrusSct_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_CirrusSct_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_CirrusSct_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_CirrusSct_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_CirrusSct_menu.TextPaddingX = 0
        Me.btn_CirrusSct_menu.TextPaddingY = 0
        Me.btn_CirrusSct_menu.TextShadowOffset = 0
        '
        'btn_CirrusFew_menu
        '
        Me.btn_CirrusFew_menu.BackColor = System.Drawing.Color.White
        Me.btn_CirrusFew_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusFew_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_CirrusFew_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_CirrusFew_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusFew_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_CirrusFew_menu.ButtonImageDisabled = CType(resources.GetObject("btn_CirrusFew_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_CirrusFew_menu.ButtonImageDown = CType(resources.GetObject("btn_CirrusFew_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_CirrusFew_menu.ButtonImageNormal = CType(resources.GetObject("btn_CirrusFew_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_CirrusFew_menu.ButtonImageOver = CType(resources.GetObject("btn_CirrusFew_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_CirrusFew_menu.ButtonShadowOffset = 0
        Me.btn_CirrusFew_menu.ButtonStyleIsImage = True
        Me.btn_CirrusFew_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_CirrusFew_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusFew_menu.IconImage = Nothing
        Me.btn_CirrusFew_menu.IconPaddingX = 0
        Me.btn_CirrusFew_menu.IconPaddingY = 0
        Me.btn_CirrusFew_menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_CirrusFew_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusFew_menu.ImagePaddingX = 0
        Me.btn_CirrusFew_menu.ImagePaddingY = 0
        Me.btn_CirrusFew_menu.Location = New System.Drawing.Point(57, 103)
        Me.btn_CirrusFew_menu.Name = "btn_CirrusFew_menu"
        Me.btn_CirrusFew_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_CirrusFew_menu.SizeToLabel = False
        Me.btn_CirrusFew_menu.TabIndex = 147
        Me.btn_CirrusFew_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_CirrusFew_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_CirrusFew_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_CirrusFew_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_CirrusFew_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_CirrusFew_menu.TextPaddingX = 0
        Me.btn_CirrusFew_menu.TextPaddingY = 0
        Me.btn_CirrusFew_menu.TextShadowOffset = 0
        '
        'btn_CirrusBkn_previous
        '
        Me.btn_CirrusBkn_previous.BackColor = System.Drawing.Color.White
        Me.btn_CirrusBkn_previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusBkn_previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_CirrusBkn_previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_CirrusBkn_previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusBkn_previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_CirrusBkn_previous.ButtonImageDisabled = CType(resources.GetObject("btn_CirrusBkn_previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_CirrusBkn_previous.ButtonImageDown = CType(resources.GetObject("btn_CirrusBkn_previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_CirrusBkn_previous.ButtonImageNormal = CType(resources.GetObject("btn_CirrusBkn_previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_CirrusBkn_previous.ButtonImageOver = CType(resources.GetObject("btn_CirrusBkn_previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_CirrusBkn_previous.ButtonShadowOffset = 0
        Me.btn_CirrusBkn_previous.ButtonStyleIsImage = True
        Me.btn_CirrusBkn_previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_CirrusBkn_previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusBkn_previous.IconImage = Nothing
        Me.btn_CirrusBkn_previous.IconPaddingX = 0
        Me.btn_CirrusBkn_previous.IconPaddingY = 0
        Me.btn_CirrusBkn_previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_CirrusBkn_previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusBkn_previous.ImagePaddingX = 0
        Me.btn_CirrusBkn_previous.ImagePaddingY = 0
        Me.btn_CirrusBkn_previous.Location = New System.Drawing.Point(393, 81)
        Me.btn_CirrusBkn_previous.Name = "btn_CirrusBkn_previous"
        Me.btn_CirrusBkn_previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_CirrusBkn_previous.SizeToLabel = False
        Me.btn_CirrusBkn_previous.TabIndex = 111
        Me.btn_CirrusBkn_previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_CirrusBkn_previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_CirrusBkn_previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_CirrusBkn_previous.TextColorHover = System.Drawing.Color.White
        Me.btn_CirrusBkn_previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_CirrusBkn_previous.TextPaddingX = 0
        Me.btn_CirrusBkn_previous.TextPaddingY = 0
        Me.btn_CirrusBkn_previous.TextShadowOffset = 0
        '
        'lbl_CirrusFew
        '
        Me.lbl_CirrusFew.BackColor = System.Drawing.Color.Transparent
        Me.lbl_CirrusFew.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CirrusFew.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_CirrusFew.Location = New System.Drawing.Point(16, 4)
        Me.lbl_CirrusFew.Name = "lbl_CirrusFew"
        Me.lbl_CirrusFew.Size = New System.Drawing.Size(102, 17)
        Me.lbl_CirrusFew.TabIndex = 109
        Me.lbl_CirrusFew.Text = "Cirrus (Few)"
        '
        'btn_CirrusBkn_next
        '
        Me.btn_CirrusBkn_next.BackColor = System.Drawing.Color.White
        Me.btn_CirrusBkn_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusBkn_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_CirrusBkn_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_CirrusBkn_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusBkn_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_CirrusBkn_next.ButtonImageDisabled = CType(resources.GetObject("btn_CirrusBkn_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_CirrusBkn_next.ButtonImageDown = CType(resources.GetObject("btn_CirrusBkn_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_CirrusBkn_next.ButtonImageNormal = CType(resources.GetObject("btn_CirrusBkn_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_CirrusBkn_next.ButtonImageOver = CType(resources.GetObject("btn_CirrusBkn_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_CirrusBkn_next.ButtonShadowOffset = 0
        Me.btn_CirrusBkn_next.ButtonStyleIsImage = True
        Me.btn_CirrusBkn_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_CirrusBkn_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusBkn_next.IconImage = Nothing
        Me.btn_CirrusBkn_next.IconPaddingX = 0
        Me.btn_CirrusBkn_next.IconPaddingY = 0
        Me.btn_CirrusBkn_next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_CirrusBkn_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusBkn_next.ImagePaddingX = 0
        Me.btn_CirrusBkn_next.ImagePaddingY = 0
        Me.btn_CirrusBkn_next.Location = New System.Drawing.Point(478, 81)
        Me.btn_CirrusBkn_next.Name = "btn_CirrusBkn_next"
        Me.btn_CirrusBkn_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_CirrusBkn_next.SizeToLabel = False
        Me.btn_CirrusBkn_next.TabIndex = 110
        Me.btn_CirrusBkn_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_CirrusBkn_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_CirrusBkn_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_CirrusBkn_next.TextColorHover = System.Drawing.Color.White
        Me.btn_CirrusBkn_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_CirrusBkn_next.TextPaddingX = 0
        Me.btn_CirrusBkn_next.TextPaddingY = 0
        Me.btn_CirrusBkn_next.TextShadowOffset = 0
        '
        'pic_CirrusBkn
        '
        Me.pic_CirrusBkn.BackColor = System.Drawing.Color.White
        Me.pic_CirrusBkn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_CirrusBkn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_CirrusBkn.Image = CType(resources.GetObject("pic_CirrusBkn.Image"), System.Drawing.Image)
        Me.pic_CirrusBkn.InitialImage = CType(resources.GetObject("pic_CirrusBkn.InitialImage"), System.Drawing.Image)
        Me.pic_CirrusBkn.Location = New System.Drawing.Point(392, 21)
        Me.pic_CirrusBkn.Name = "pic_CirrusBkn"
        Me.pic_CirrusBkn.Size = New System.Drawing.Size(105, 79)
        Me.pic_CirrusBkn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_CirrusBkn.TabIndex = 108
        Me.pic_CirrusBkn.TabStop = False
        '
        'btn_CirrusSct_Previous
        '
        Me.btn_CirrusSct_Previous.BackColor = System.Drawing.Color.White
        Me.btn_CirrusSct_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusSct_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_CirrusSct_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_CirrusSct_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusSct_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_CirrusSct_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_CirrusSct_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_CirrusSct_Previous.ButtonImageDown = CType(resources.GetObject("btn_CirrusSct_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_CirrusSct_Previous.ButtonImageNormal = CType(resources.GetObject("btn_CirrusSct_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_CirrusSct_Previous.ButtonImageOver = CType(resources.GetObject("btn_CirrusSct_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_CirrusSct_Previous.ButtonShadowOffset = 0
        Me.btn_CirrusSct_Previous.ButtonStyleIsImage = True
        Me.btn_CirrusSct_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_CirrusSct_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusSct_Previous.IconImage = Nothing
        Me.btn_CirrusSct_Previous.IconPaddingX = 0
        Me.btn_CirrusSct_Previous.IconPaddingY = 0
        Me.btn_CirrusSct_Previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_CirrusSct_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusSct_Previous.ImagePaddingX = 0
        Me.btn_CirrusSct_Previous.ImagePaddingY = 0
        Me.btn_CirrusSct_Previous.Location = New System.Drawing.Point(204, 81)
        Me.btn_CirrusSct_Previous.Name = "btn_CirrusSct_Previous"
        Me.btn_CirrusSct_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_CirrusSct_Previous.SizeToLabel = False
        Me.btn_CirrusSct_Previous.TabIndex = 95
        Me.btn_CirrusSct_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_CirrusSct_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_CirrusSct_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_CirrusSct_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_CirrusSct_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_CirrusSct_Previous.TextPaddingX = 0
        Me.btn_CirrusSct_Previous.TextPaddingY = 0
        Me.btn_CirrusSct_Previous.TextShadowOffset = 0
        '
        'btn_CirrusSct_next
        '
        Me.btn_CirrusSct_next.BackColor = System.Drawing.Color.White
        Me.btn_CirrusSct_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusSct_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_CirrusSct_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_CirrusSct_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusSct_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_CirrusSct_next.ButtonImageDisabled = CType(resources.GetObject("btn_CirrusSct_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_CirrusSct_next.ButtonImageDown = CType(resources.GetObject("btn_CirrusSct_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_CirrusSct_next.ButtonImageNormal = CType(resources.GetObject("btn_CirrusSct_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_CirrusSct_next.ButtonImageOver = CType(resources.GetObject("btn_CirrusSct_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_CirrusSct_next.ButtonShadowOffset = 0
        Me.btn_CirrusSct_next.ButtonStyleIsImage = True
        Me.btn_CirrusSct_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_CirrusSct_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusSct_next.IconImage = Nothing
        Me.btn_CirrusSct_next.IconPaddingX = 0
        Me.btn_CirrusSct_next.IconPaddingY = 0
        Me.btn_CirrusSct_next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_CirrusSct_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusSct_next.ImagePaddingX = 0
        Me.btn_CirrusSct_next.ImagePaddingY = 0
        Me.btn_CirrusSct_next.Location = New System.Drawing.Point(289, 81)
        Me.btn_CirrusSct_next.Name = "btn_CirrusSct_next"
        Me.btn_CirrusSct_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_CirrusSct_next.SizeToLabel = False
        Me.btn_CirrusSct_next.TabIndex = 94
        Me.btn_CirrusSct_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_CirrusSct_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_CirrusSct_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_CirrusSct_next.TextColorHover = System.Drawing.Color.White
        Me.btn_CirrusSct_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_CirrusSct_next.TextPaddingX = 0
        Me.btn_CirrusSct_next.TextPaddingY = 0
        Me.btn_CirrusSct_next.TextShadowOffset = 0
        '
        'lbl_CirrusOvc
        '
        Me.lbl_CirrusOvc.BackColor = System.Drawing.Color.Transparent
        Me.lbl_CirrusOvc.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CirrusOvc.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_CirrusOvc.Location = New System.Drawing.Point(578, 5)
        Me.lbl_CirrusOvc.Name = "lbl_CirrusOvc"
        Me.lbl_CirrusOvc.Size = New System.Drawing.Size(106, 17)
        Me.lbl_CirrusOvc.TabIndex = 93
        Me.lbl_CirrusOvc.Text = "Cirrus (Ovc)"
        '
        'pic_CirrusSct
        '
        Me.pic_CirrusSct.BackColor = System.Drawing.Color.White
        Me.pic_CirrusSct.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_CirrusSct.Image = CType(resources.GetObject("pic_CirrusSct.Image"), System.Drawing.Image)
        Me.pic_CirrusSct.InitialImage = CType(resources.GetObject("pic_CirrusSct.InitialImage"), System.Drawing.Image)
        Me.pic_CirrusSct.Location = New System.Drawing.Point(203, 21)
        Me.pic_CirrusSct.Name = "pic_CirrusSct"
        Me.pic_CirrusSct.Size = New System.Drawing.Size(105, 79)
        Me.pic_CirrusSct.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_CirrusSct.TabIndex = 92
        Me.pic_CirrusSct.TabStop = False
        '
        'btn_CirrusFew_Previous
        '
        Me.btn_CirrusFew_Previous.BackColor = System.Drawing.Color.White
        Me.btn_CirrusFew_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusFew_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_CirrusFew_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_CirrusFew_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusFew_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_CirrusFew_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_CirrusFew_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_CirrusFew_Previous.ButtonImageDown = CType(resources.GetObject("btn_CirrusFew_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_CirrusFew_Previous.ButtonImageNormal = CType(resources.GetObject("btn_CirrusFew_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_CirrusFew_Previous.ButtonImageOver = CType(resources.GetObject("btn_CirrusFew_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_CirrusFew_Previous.ButtonShadowOffset = 0
        Me.btn_CirrusFew_Previous.ButtonStyleIsImage = True
        Me.btn_CirrusFew_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_CirrusFew_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusFew_Previous.IconImage = Nothing
        Me.btn_CirrusFew_Previous.IconPaddingX = 0
        Me.btn_CirrusFew_Previous.IconPaddingY = 0
        Me.btn_CirrusFew_Previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_CirrusFew_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusFew_Previous.ImagePaddingX = 0
        Me.btn_CirrusFew_Previous.ImagePaddingY = 0
        Me.btn_CirrusFew_Previous.Location = New System.Drawing.Point(17, 81)
        Me.btn_CirrusFew_Previous.Name = "btn_CirrusFew_Previous"
        Me.btn_CirrusFew_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_CirrusFew_Previous.SizeToLabel = False
        Me.btn_CirrusFew_Previous.TabIndex = 91
        Me.btn_CirrusFew_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_CirrusFew_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_CirrusFew_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_CirrusFew_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_CirrusFew_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_CirrusFew_Previous.TextPaddingX = 0
        Me.btn_CirrusFew_Previous.TextPaddingY = 0
        Me.btn_CirrusFew_Previous.TextShadowOffset = 0
        '
        'btn_CirrusFew_next
        '
        Me.btn_CirrusFew_next.BackColor = System.Drawing.Color.White
        Me.btn_CirrusFew_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusFew_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_CirrusFew_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_CirrusFew_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusFew_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_CirrusFew_next.ButtonImageDisabled = CType(resources.GetObject("btn_CirrusFew_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_CirrusFew_next.ButtonImageDown = CType(resources.GetObject("btn_CirrusFew_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_CirrusFew_next.ButtonImageNormal = CType(resources.GetObject("btn_CirrusFew_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_CirrusFew_next.ButtonImageOver = CType(resources.GetObject("btn_CirrusFew_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_CirrusFew_next.ButtonShadowOffset = 0
        Me.btn_CirrusFew_next.ButtonStyleIsImage = True
        Me.btn_CirrusFew_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_CirrusFew_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusFew_next.IconImage = Nothing
        Me.btn_CirrusFew_next.IconPaddingX = 0
        Me.btn_CirrusFew_next.IconPaddingY = 0
        Me.btn_CirrusFew_next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_CirrusFew_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusFew_next.ImagePaddingX = 0
        Me.btn_CirrusFew_next.ImagePaddingY = 0
        Me.btn_CirrusFew_next.Location = New System.Drawing.Point(102, 81)
        Me.btn_CirrusFew_next.Name = "btn_CirrusFew_next"
        Me.btn_CirrusFew_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_CirrusFew_next.SizeToLabel = False
        Me.btn_CirrusFew_next.TabIndex = 90
        Me.btn_CirrusFew_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_CirrusFew_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_CirrusFew_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_CirrusFew_next.TextColorHover = System.Drawing.Color.White
        Me.btn_CirrusFew_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_CirrusFew_next.TextPaddingX = 0
        Me.btn_CirrusFew_next.TextPaddingY = 0
        Me.btn_CirrusFew_next.TextShadowOffset = 0
        '
        'lbl_CirrusBkn
        '
        Me.lbl_CirrusBkn.BackColor = System.Drawing.Color.Transparent
        Me.lbl_CirrusBkn.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CirrusBkn.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_CirrusBkn.Location = New System.Drawing.Point(392, 4)
        Me.lbl_CirrusBkn.Name = "lbl_CirrusBkn"
        Me.lbl_CirrusBkn.Size = New System.Drawing.Size(105, 17)
        Me.lbl_CirrusBkn.TabIndex = 89
        Me.lbl_CirrusBkn.Text = "Cirrus (Bkn)"
        '
        'pic_CirrusFew
        '
        Me.pic_CirrusFew.BackColor = System.Drawing.Color.White
        Me.pic_CirrusFew.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_CirrusFew.Image = CType(resources.GetObject("pic_CirrusFew.Image"), System.Drawing.Image)
        Me.pic_CirrusFew.InitialImage = CType(resources.GetObject("pic_CirrusFew.InitialImage"), System.Drawing.Image)
        Me.pic_CirrusFew.Location = New System.Drawing.Point(16, 21)
        Me.pic_CirrusFew.Name = "pic_CirrusFew"
        Me.pic_CirrusFew.Size = New System.Drawing.Size(105, 79)
        Me.pic_CirrusFew.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_CirrusFew.TabIndex = 88
        Me.pic_CirrusFew.TabStop = False
        '
        'btn_CirrusOvc_next
        '
        Me.btn_CirrusOvc_next.BackColor = System.Drawing.Color.White
        Me.btn_CirrusOvc_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusOvc_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_CirrusOvc_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_CirrusOvc_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusOvc_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_CirrusOvc_next.ButtonImageDisabled = CType(resources.GetObject("btn_CirrusOvc_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_CirrusOvc_next.ButtonImageDown = CType(resources.GetObject("btn_CirrusOvc_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_CirrusOvc_next.ButtonImageNormal = CType(resources.GetObject("btn_CirrusOvc_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_CirrusOvc_next.ButtonImageOver = CType(resources.GetObject("btn_CirrusOvc_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_CirrusOvc_next.ButtonShadowOffset = 0
        Me.btn_CirrusOvc_next.ButtonStyleIsImage = True
        Me.btn_CirrusOvc_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_CirrusOvc_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusOvc_next.IconImage = Nothing
        Me.btn_CirrusOvc_next.IconPaddingX = 0
        Me.btn_CirrusOvc_next.IconPaddingY = 0
        Me.btn_CirrusOvc_next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_CirrusOvc_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusOvc_next.ImagePaddingX = 0
        Me.btn_CirrusOvc_next.ImagePaddingY = 0
        Me.btn_CirrusOvc_next.Location = New System.Drawing.Point(664, 81)
        Me.btn_CirrusOvc_next.Name = "btn_CirrusOvc_next"
        Me.btn_CirrusOvc_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_CirrusOvc_next.SizeToLabel = False
        Me.btn_CirrusOvc_next.TabIndex = 86
        Me.btn_CirrusOvc_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_CirrusOvc_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_CirrusOvc_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_CirrusOvc_next.TextColorHover = System.Drawing.Color.White
        Me.btn_CirrusOvc_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_CirrusOvc_next.TextPaddingX = 0
        Me.btn_CirrusOvc_next.TextPaddingY = 0
        Me.btn_CirrusOvc_next.TextShadowOffset = 0
        '
        'lbl_CirrusSct
        '
        Me.lbl_CirrusSct.BackColor = System.Drawing.Color.Transparent
        Me.lbl_CirrusSct.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CirrusSct.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_CirrusSct.Location = New System.Drawing.Point(204, 4)
        Me.lbl_CirrusSct.Name = "lbl_CirrusSct"
        Me.lbl_CirrusSct.Size = New System.Drawing.Size(100, 17)
        Me.lbl_CirrusSct.TabIndex = 85
        Me.lbl_CirrusSct.Text = "Cirrus (Sct)"
        '
        'btn_CirrusOvc_Previous
        '
        Me.btn_CirrusOvc_Previous.BackColor = System.Drawing.Color.White
        Me.btn_CirrusOvc_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusOvc_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_CirrusOvc_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_CirrusOvc_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_CirrusOvc_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_CirrusOvc_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_CirrusOvc_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_CirrusOvc_Previous.ButtonImageDown = CType(resources.GetObject("btn_CirrusOvc_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_CirrusOvc_Previous.ButtonImageNormal = CType(resources.GetObject("btn_CirrusOvc_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_CirrusOvc_Previous.ButtonImageOver = CType(resources.GetObject("btn_CirrusOvc_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_CirrusOvc_Previous.ButtonShadowOffset = 0
        Me.btn_CirrusOvc_Previous.ButtonStyleIsImage = True
        Me.btn_CirrusOvc_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_CirrusOvc_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusOvc_Previous.IconImage = Nothing
        Me.btn_CirrusOvc_Previous.IconPaddingX = 0
        Me.btn_CirrusOvc_Previous.IconPaddingY = 0
        Me.btn_CirrusOvc_Previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_CirrusOvc_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_CirrusOvc_Previous.ImagePaddingX = 0
        Me.btn_CirrusOvc_Previous.ImagePaddingY = 0
        Me.btn_CirrusOvc_Previous.Location = New System.Drawing.Point(579, 81)
        Me.btn_CirrusOvc_Previous.Name = "btn_CirrusOvc_Previous"
        Me.btn_CirrusOvc_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_CirrusOvc_Previous.SizeToLabel = False
        Me.btn_CirrusOvc_Previous.TabIndex = 87
        Me.btn_CirrusOvc_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_CirrusOvc_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_CirrusOvc_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_CirrusOvc_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_CirrusOvc_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_CirrusOvc_Previous.TextPaddingX = 0
        Me.btn_CirrusOvc_Previous.TextPaddingY = 0
        Me.btn_CirrusOvc_Previous.TextShadowOffset = 0
        '
        'pic_CirrusOvc
        '
        Me.pic_CirrusOvc.BackColor = System.Drawing.Color.White
        Me.pic_CirrusOvc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_CirrusOvc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_CirrusOvc.Image = CType(resources.GetObject("pic_CirrusOvc.Image"), System.Drawing.Image)
        Me.pic_CirrusOvc.InitialImage = CType(resources.GetObject("pic_CirrusOvc.InitialImage"), System.Drawing.Image)
        Me.pic_CirrusOvc.Location = New System.Drawing.Point(578, 21)
        Me.pic_CirrusOvc.Name = "pic_CirrusOvc"
        Me.pic_CirrusOvc.Size = New System.Drawing.Size(105, 79)
        Me.pic_CirrusOvc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_CirrusOvc.TabIndex = 84
        Me.pic_CirrusOvc.TabStop = False
        '
        'pnl_Stratus
        '
        Me.pnl_Stratus.BackColor = System.Drawing.Color.White
        Me.pnl_Stratus.BackgroundImage = CType(resources.GetObject("pnl_Stratus.BackgroundImage"), System.Drawing.Image)
        Me.pnl_Stratus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_Stratus.Controls.Add(Me.btn_Cumulus_Menu)
        Me.pnl_Stratus.Controls.Add(Me.btn_Wispy_Menu)
        Me.pnl_Stratus.Controls.Add(Me.btn_Stratus_Menu)
        Me.pnl_Stratus.Controls.Add(Me.lbl_Stratus)
        Me.pnl_Stratus.Controls.Add(Me.btn_Wispy_Previous)
        Me.pnl_Stratus.Controls.Add(Me.btn_Wispy_Next)
        Me.pnl_Stratus.Controls.Add(Me.lbl_Cumulus)
        Me.pnl_Stratus.Controls.Add(Me.pic_Wispy)
        Me.pnl_Stratus.Controls.Add(Me.btn_Stratus_Previous)
        Me.pnl_Stratus.Controls.Add(Me.btn_Stratus_Next)
        Me.pnl_Stratus.Controls.Add(Me.pic_Stratus)
        Me.pnl_Stratus.Controls.Add(Me.btn_Cumulus_Next)
        Me.pnl_Stratus.Controls.Add(Me.lbl_Wispy)
        Me.pnl_Stratus.Controls.Add(Me.btn_Cumulus_Previous)
        Me.pnl_Stratus.Controls.Add(Me.pic_Cumulus)
        Me.pnl_Stratus.Location = New System.Drawing.Point(1, 34)
        Me.pnl_Stratus.Name = "pnl_Stratus"
        Me.pnl_Stratus.Size = New System.Drawing.Size(706, 135)
        Me.pnl_Stratus.TabIndex = 141
        '
        'btn_Cumulus_Menu
        '
        Me.btn_Cumulus_Menu.BackColor = System.Drawing.Color.White
        Me.btn_Cumulus_Menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Cumulus_Menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_Cumulus_Menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_Cumulus_Menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Cumulus_Menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_Cumulus_Menu.ButtonImageDisabled = CType(resources.GetObject("btn_Cumulus_Menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_Cumulus_Menu.ButtonImageDown = CType(resources.GetObject("btn_Cumulus_Menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_Cumulus_Menu.ButtonImageNormal = CType(resources.GetObject("btn_Cumulus_Menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_Cumulus_Menu.ButtonImageOver = CType(resources.GetObject("btn_Cumulus_Menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_Cumulus_Menu.ButtonShadowOffset = 0
        Me.btn_Cumulus_Menu.ButtonStyleIsImage = True
        Me.btn_Cumulus_Menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Cumulus_Menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cumulus_Menu.IconImage = Nothing
        Me.btn_Cumulus_Menu.IconPaddingX = 0
        Me.btn_Cumulus_Menu.IconPaddingY = 0
        Me.btn_Cumulus_Menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_Cumulus_Menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cumulus_Menu.ImagePaddingX = 0
        Me.btn_Cumulus_Menu.ImagePaddingY = 0
        Me.btn_Cumulus_Menu.Location = New System.Drawing.Point(620, 103)
        Me.btn_Cumulus_Menu.Name = "btn_Cumulus_Menu"
        Me.btn_Cumulus_Menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_Cumulus_Menu.SizeToLabel = False
        Me.btn_Cumulus_Menu.TabIndex = 153
        Me.btn_Cumulus_Menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Cumulus_Menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_Cumulus_Menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_Cumulus_Menu.TextColorHover = System.Drawing.Color.White
        Me.btn_Cumulus_Menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_Cumulus_Menu.TextPaddingX = 0
        Me.btn_Cumulus_Menu.TextPaddingY = 0
        Me.btn_Cumulus_Menu.TextShadowOffset = 0
        '
        'btn_Wispy_Menu
        '
        Me.btn_Wispy_Menu.BackColor = System.Drawing.Color.White
        Me.btn_Wispy_Menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Wispy_Menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_Wispy_Menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_Wispy_Menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Wispy_Menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_Wispy_Menu.ButtonImageDisabled = CType(resources.GetObject("btn_Wispy_Menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_Wispy_Menu.ButtonImageDown = CType(resources.GetObject("btn_Wispy_Menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_Wispy_Menu.ButtonImageNormal = CType(resources.GetObject("btn_Wispy_Menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_Wispy_Menu.ButtonImageOver = CType(resources.GetObject("btn_Wispy_Menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_Wispy_Menu.ButtonShadowOffset = 0
        Me.btn_Wispy_Menu.ButtonStyleIsImage = True
        Me.btn_Wispy_Menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Wispy_Menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Wispy_Menu.IconImage = Nothing
        Me.btn_Wispy_Menu.IconPaddingX = 0
        Me.btn_Wispy_Menu.IconPaddingY = 0
        Me.btn_Wispy_Menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_Wispy_Menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Wispy_Menu.ImagePaddingX = 0
        Me.btn_Wispy_Menu.ImagePaddingY = 0
        Me.btn_Wispy_Menu.Location = New System.Drawing.Point(332, 103)
        Me.btn_Wispy_Menu.Name = "btn_Wispy_Menu"
        Me.btn_Wispy_Menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_Wispy_Menu.SizeToLabel = False
        Me.btn_Wispy_Menu.TabIndex = 152
        Me.btn_Wispy_Menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Wispy_Menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_Wispy_Menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_Wispy_Menu.TextColorHover = System.Drawing.Color.White
        Me.btn_Wispy_Menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_Wispy_Menu.TextPaddingX = 0
        Me.btn_Wispy_Menu.TextPaddingY = 0
        Me.btn_Wispy_Menu.TextShadowOffset = 0
        '
        'btn_Stratus_Menu
        '
        Me.btn_Stratus_Menu.BackColor = System.Drawing.Color.White
        Me.btn_Stratus_Menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Stratus_Menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_Stratus_Menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_Stratus_Menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Stratus_Menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_Stratus_Menu.ButtonImageDisabled = CType(resources.GetObject("btn_Stratus_Menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_Stratus_Menu.ButtonImageDown = CType(resources.GetObject("btn_Stratus_Menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_Stratus_Menu.ButtonImageNormal = CType(resources.GetObject("btn_Stratus_Menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_Stratus_Menu.ButtonImageOver = CType(resources.GetObject("btn_Stratus_Menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_Stratus_Menu.ButtonShadowOffset = 0
        Me.btn_Stratus_Menu.ButtonStyleIsImage = True
        Me.btn_Stratus_Menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Stratus_Menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Stratus_Menu.IconImage = Nothing
        Me.btn_Stratus_Menu.IconPaddingX = 0
        Me.btn_Stratus_Menu.IconPaddingY = 0
        Me.btn_Stratus_Menu.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_Stratus_Menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Stratus_Menu.ImagePaddingX = 0
        Me.btn_Stratus_Menu.ImagePaddingY = 0
        Me.btn_Stratus_Menu.Location = New System.Drawing.Point(57, 103)
        Me.btn_Stratus_Menu.Name = "btn_Stratus_Menu"
        Me.btn_Stratus_Menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_Stratus_Menu.SizeToLabel = False
        Me.btn_Stratus_Menu.TabIndex = 151
        Me.btn_Stratus_Menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Stratus_Menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_Stratus_Menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_Stratus_Menu.TextColorHover = System.Drawing.Color.White
        Me.btn_Stratus_Menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_Stratus_Menu.TextPaddingX = 0
        Me.btn_Stratus_Menu.TextPaddingY = 0
        Me.btn_Stratus_Menu.TextShadowOffset = 0
        '
        'lbl_Stratus
        '
        Me.lbl_Stratus.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Stratus.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Stratus.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_Stratus.Location = New System.Drawing.Point(16, 4)
        Me.lbl_Stratus.Name = "lbl_Stratus"
        Me.lbl_Stratus.Size = New System.Drawing.Size(102, 17)
        Me.lbl_Stratus.TabIndex = 109
        Me.lbl_Stratus.Text = "Stratus"
        '
        'btn_Wispy_Previous
        '
        Me.btn_Wispy_Previous.BackColor = System.Drawing.Color.White
        Me.btn_Wispy_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Wispy_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_Wispy_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_Wispy_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Wispy_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_Wispy_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_Wispy_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_Wispy_Previous.ButtonImageDown = CType(resources.GetObject("btn_Wispy_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_Wispy_Previous.ButtonImageNormal = CType(resources.GetObject("btn_Wispy_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_Wispy_Previous.ButtonImageOver = CType(resources.GetObject("btn_Wispy_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_Wispy_Previous.ButtonShadowOffset = 0
        Me.btn_Wispy_Previous.ButtonStyleIsImage = True
        Me.btn_Wispy_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Wispy_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Wispy_Previous.IconImage = Nothing
        Me.btn_Wispy_Previous.IconPaddingX = 0
        Me.btn_Wispy_Previous.IconPaddingY = 0
        Me.btn_Wispy_Previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_Wispy_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Wispy_Previous.ImagePaddingX = 0
        Me.btn_Wispy_Previous.ImagePaddingY = 0
        Me.btn_Wispy_Previous.Location = New System.Drawing.Point(293, 81)
        Me.btn_Wispy_Previous.Name = "btn_Wispy_Previous"
        Me.btn_Wispy_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_Wispy_Previous.SizeToLabel = False
        Me.btn_Wispy_Previous.TabIndex = 95
        Me.btn_Wispy_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Wispy_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_Wispy_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_Wispy_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_Wispy_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_Wispy_Previous.TextPaddingX = 0
        Me.btn_Wispy_Previous.TextPaddingY = 0
        Me.btn_Wispy_Previous.TextShadowOffset = 0
        '
        'btn_Wispy_Next
        '
        Me.btn_Wispy_Next.BackColor = System.Drawing.Color.White
        Me.btn_Wispy_Next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Wispy_Next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_Wispy_Next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_Wispy_Next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Wispy_Next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_Wispy_Next.ButtonImageDisabled = CType(resources.GetObject("btn_Wispy_Next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_Wispy_Next.ButtonImageDown = CType(resources.GetObject("btn_Wispy_Next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_Wispy_Next.ButtonImageNormal = CType(resources.GetObject("btn_Wispy_Next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_Wispy_Next.ButtonImageOver = CType(resources.GetObject("btn_Wispy_Next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_Wispy_Next.ButtonShadowOffset = 0
        Me.btn_Wispy_Next.ButtonStyleIsImage = True
        Me.btn_Wispy_Next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Wispy_Next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Wispy_Next.IconImage = Nothing
        Me.btn_Wispy_Next.IconPaddingX = 0
        Me.btn_Wispy_Next.IconPaddingY = 0
        Me.btn_Wispy_Next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_Wispy_Next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Wispy_Next.ImagePaddingX = 0
        Me.btn_Wispy_Next.ImagePaddingY = 0
        Me.btn_Wispy_Next.Location = New System.Drawing.Point(378, 81)
        Me.btn_Wispy_Next.Name = "btn_Wispy_Next"
        Me.btn_Wispy_Next.Size = New System.Drawing.Size(18, 18)
        Me.btn_Wispy_Next.SizeToLabel = False
        Me.btn_Wispy_Next.TabIndex = 94
        Me.btn_Wispy_Next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Wispy_Next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_Wispy_Next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_Wispy_Next.TextColorHover = System.Drawing.Color.White
        Me.btn_Wispy_Next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_Wispy_Next.TextPaddingX = 0
        Me.btn_Wispy_Next.TextPaddingY = 0
        Me.btn_Wispy_Next.TextShadowOffset = 0
        '
        'lbl_Cumulus
        '
        Me.lbl_Cumulus.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Cumulus.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Cumulus.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_Cumulus.Location = New System.Drawing.Point(581, 4)
        Me.lbl_Cumulus.Name = "lbl_Cumulus"
        Me.lbl_Cumulus.Size = New System.Drawing.Size(106, 17)
        Me.lbl_Cumulus.TabIndex = 93
        Me.lbl_Cumulus.Text = "Cumulus"
        '
        'pic_Wispy
        '
        Me.pic_Wispy.BackColor = System.Drawing.Color.White
        Me.pic_Wispy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_Wispy.Image = CType(resources.GetObject("pic_Wispy.Image"), System.Drawing.Image)
        Me.pic_Wispy.InitialImage = CType(resources.GetObject("pic_Wispy.InitialImage"), System.Drawing.Image)
        Me.pic_Wispy.Location = New System.Drawing.Point(292, 21)
        Me.pic_Wispy.Name = "pic_Wispy"
        Me.pic_Wispy.Size = New System.Drawing.Size(105, 79)
        Me.pic_Wispy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Wispy.TabIndex = 92
        Me.pic_Wispy.TabStop = False
        '
        'btn_Stratus_Previous
        '
        Me.btn_Stratus_Previous.BackColor = System.Drawing.Color.White
        Me.btn_Stratus_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Stratus_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_Stratus_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_Stratus_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Stratus_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_Stratus_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_Stratus_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_Stratus_Previous.ButtonImageDown = CType(resources.GetObject("btn_Stratus_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_Stratus_Previous.ButtonImageNormal = CType(resources.GetObject("btn_Stratus_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_Stratus_Previous.ButtonImageOver = CType(resources.GetObject("btn_Stratus_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_Stratus_Previous.ButtonShadowOffset = 0
        Me.btn_Stratus_Previous.ButtonStyleIsImage = True
        Me.btn_Stratus_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Stratus_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Stratus_Previous.IconImage = Nothing
        Me.btn_Stratus_Previous.IconPaddingX = 0
        Me.btn_Stratus_Previous.IconPaddingY = 0
        Me.btn_Stratus_Previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_Stratus_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Stratus_Previous.ImagePaddingX = 0
        Me.btn_Stratus_Previous.ImagePaddingY = 0
        Me.btn_Stratus_Previous.Location = New System.Drawing.Point(17, 81)
        Me.btn_Stratus_Previous.Name = "btn_Stratus_Previous"
        Me.btn_Stratus_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_Stratus_Previous.SizeToLabel = False
        Me.btn_Stratus_Previous.TabIndex = 91
        Me.btn_Stratus_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Stratus_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_Stratus_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_Stratus_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_Stratus_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_Stratus_Previous.TextPaddingX = 0
        Me.btn_Stratus_Previous.TextPaddingY = 0
        Me.btn_Stratus_Previous.TextShadowOffset = 0
        '
        'btn_Stratus_Next
        '
        Me.btn_Stratus_Next.BackColor = System.Drawing.Color.White
        Me.btn_Stratus_Next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Stratus_Next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_Stratus_Next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_Stratus_Next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Stratus_Next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_Stratus_Next.ButtonImageDisabled = CType(resources.GetObject("btn_Stratus_Next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_Stratus_Next.ButtonImageDown = CType(resources.GetObject("btn_Stratus_Next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_Stratus_Next.ButtonImageNormal = CType(resources.GetObject("btn_Stratus_Next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_Stratus_Next.ButtonImageOver = CType(resources.GetObject("btn_Stratus_Next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_Stratus_Next.ButtonShadowOffset = 0
        Me.btn_Stratus_Next.ButtonStyleIsImage = True
        Me.btn_Stratus_Next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Stratus_Next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Stratus_Next.IconImage = Nothing
        Me.btn_Stratus_Next.IconPaddingX = 0
        Me.btn_Stratus_Next.IconPaddingY = 0
        Me.btn_Stratus_Next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_Stratus_Next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Stratus_Next.ImagePaddingX = 0
        Me.btn_Stratus_Next.ImagePaddingY = 0
        Me.btn_Stratus_Next.Location = New System.Drawing.Point(102, 81)
        Me.btn_Stratus_Next.Name = "btn_Stratus_Next"
        Me.btn_Stratus_Next.Size = New System.Drawing.Size(18, 18)
        Me.btn_Stratus_Next.SizeToLabel = False
        Me.btn_Stratus_Next.TabIndex = 90
        Me.btn_Stratus_Next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Stratus_Next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_Stratus_Next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_Stratus_Next.TextColorHover = System.Drawing.Color.White
        Me.btn_Stratus_Next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_Stratus_Next.TextPaddingX = 0
        Me.btn_Stratus_Next.TextPaddingY = 0
        Me.btn_Stratus_Next.TextShadowOffset = 0
        '
        'pic_Stratus
        '
        Me.pic_Stratus.BackColor = System.Drawing.Color.White
        Me.pic_Stratus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_Stratus.Image = CType(resources.GetObject("pic_Stratus.Image"), System.Drawing.Image)
        Me.pic_Stratus.InitialImage = CType(resources.GetObject("pic_Stratus.InitialImage"), System.Drawing.Image)
        Me.pic_Stratus.Location = New System.Drawing.Point(16, 21)
        Me.pic_Stratus.Name = "pic_Stratus"
        Me.pic_Stratus.Size = New System.Drawing.Size(105, 79)
        Me.pic_Stratus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Stratus.TabIndex = 88
        Me.pic_Stratus.TabStop = False
        '
        'btn_Cumulus_Next
        '
        Me.btn_Cumulus_Next.BackColor = System.Drawing.Color.White
        Me.btn_Cumulus_Next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Cumulus_Next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_Cumulus_Next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_Cumulus_Next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Cumulus_Next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_Cumulus_Next.ButtonImageDisabled = CType(resources.GetObject("btn_Cumulus_Next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_Cumulus_Next.ButtonImageDown = CType(resources.GetObject("btn_Cumulus_Next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_Cumulus_Next.ButtonImageNormal = CType(resources.GetObject("btn_Cumulus_Next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_Cumulus_Next.ButtonImageOver = CType(resources.GetObject("btn_Cumulus_Next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_Cumulus_Next.ButtonShadowOffset = 0
        Me.btn_Cumulus_Next.ButtonStyleIsImage = True
        Me.btn_Cumulus_Next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Cumulus_Next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cumulus_Next.IconImage = Nothing
        Me.btn_Cumulus_Next.IconPaddingX = 0
        Me.btn_Cumulus_Next.IconPaddingY = 0
        Me.btn_Cumulus_Next.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_Cumulus_Next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cumulus_Next.ImagePaddingX = 0
        Me.btn_Cumulus_Next.ImagePaddingY = 0
        Me.btn_Cumulus_Next.Location = New System.Drawing.Point(667, 81)
        Me.btn_Cumulus_Next.Name = "btn_Cumulus_Next"
        Me.btn_Cumulus_Next.Size = New System.Drawing.Size(18, 18)
        Me.btn_Cumulus_Next.SizeToLabel = False
        Me.btn_Cumulus_Next.TabIndex = 86
        Me.btn_Cumulus_Next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Cumulus_Next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_Cumulus_Next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_Cumulus_Next.TextColorHover = System.Drawing.Color.White
        Me.btn_Cumulus_Next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_Cumulus_Next.TextPaddingX = 0
        Me.btn_Cumulus_Next.TextPaddingY = 0
        Me.btn_Cumulus_Next.TextShadowOffset = 0
        '
        'lbl_Wispy
        '
        Me.lbl_Wispy.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Wispy.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Wispy.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_Wispy.Location = New System.Drawing.Point(292, 4)
        Me.lbl_Wispy.Name = "lbl_Wispy"
        Me.lbl_Wispy.Size = New System.Drawing.Size(100, 17)
        Me.lbl_Wispy.TabIndex = 85
        Me.lbl_Wispy.Text = "Wispy"
        '
        'btn_Cumulus_Previous
        '
        Me.btn_Cumulus_Previous.BackColor = System.Drawing.Color.White
        Me.btn_Cumulus_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Cumulus_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_Cumulus_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_Cumulus_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_Cumulus_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_Cumulus_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_Cumulus_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_Cumulus_Previous.ButtonImageDown = CType(resources.GetObject("btn_Cumulus_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_Cumulus_Previous.ButtonImageNormal = CType(resources.GetObject("btn_Cumulus_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_Cumulus_Previous.ButtonImageOver = CType(resources.GetObject("btn_Cumulus_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_Cumulus_Previous.ButtonShadowOffset = 0
        Me.btn_Cumulus_Previous.ButtonStyleIsImage = True
        Me.btn_Cumulus_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Cumulus_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cumulus_Previous.IconImage = Nothing
        Me.btn_Cumulus_Previous.IconPaddingX = 0
        Me.btn_Cumulus_Previous.IconPaddingY = 0
        Me.btn_Cumulus_Previous.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_Cumulus_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cumulus_Previous.ImagePaddingX = 0
        Me.btn_Cumulus_Previous.ImagePaddingY = 0
        Me.btn_Cumulus_Previous.Location = New System.Drawing.Point(582, 81)
        Me.btn_Cumulus_Previous.Name = "btn_Cumulus_Previous"
        Me.btn_Cumulus_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_Cumulus_Previous.SizeToLabel = False
        Me.btn_Cumulus_Previous.TabIndex = 87
        Me.btn_Cumulus_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Cumulus_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_Cumulus_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_Cumulus_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_Cumulus_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_Cumulus_Previous.TextPaddingX = 0
        Me.btn_Cumulus_Previous.TextPaddingY = 0
        Me.btn_Cumulus_Previous.TextShadowOffset = 0
        '
        'pic_Cumulus
        '
        Me.pic_Cumulus.BackColor = System.Drawing.Color.White
        Me.pic_Cumulus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_Cumulus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Cumulus.Image = CType(resources.GetObject("pic_Cumulus.Image"), System.Drawing.Image)
        Me.pic_Cumulus.InitialImage = CType(resources.GetObject("pic_Cumulus.InitialImage"), System.Drawing.Image)
        Me.pic_Cumulus.Location = New System.Drawing.Point(581, 21)
        Me.pic_Cumulus.Name = "pic_Cumulus"
        Me.pic_Cumulus.Size = New System.Drawing.Size(105, 79)
        Me.pic_Cumulus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Cumulus.TabIndex = 84
        Me.pic_Cumulus.TabStop = False
        '
        'clouds_control
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Controls.Add(Me.btn_StratusTab)
        Me.Controls.Add(Me.btn_CirrusTab)
        Me.Controls.Add(Me.pnl_Cirrus)
        Me.Controls.Add(Me.pnl_Stratus)
        Me.DoubleBuffered = True
        Me.Name = "clouds_control"
        Me.Size = New System.Drawing.Size(709, 170)
        Me.pnl_Cirrus.ResumeLayout(False)
        CType(Me.pic_CirrusBkn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_CirrusSct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_CirrusFew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_CirrusOvc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Stratus.ResumeLayout(False)
        CType(Me.pic_Wispy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Stratus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Cumulus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
