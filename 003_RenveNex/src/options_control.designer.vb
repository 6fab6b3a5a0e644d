Partial Class options_control
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(options_control))
        Me.pnl_optionsTab = New System.Windows.Forms.Panel()
        Me.btn_InstallWxInfluenced = New HiFiSimControls.HiFiButton()
        Me.gb_logging = New System.Windows.Forms.GroupBox()
        Me.btn_ValidateFiles = New HiFiSimControls.HiFiButton()
        Me.btn_viewLog = New HiFiSimControls.HiFiButton()
        Me.cbo_logs = New System.Windows.Forms.ComboBox()
        Me.gb_backup = New System.Windows.Forms.GroupBox()
        Me.btn_create_backup = New HiFiSimControls.HiFiButton()
        Me.btn_restore_backup = New HiFiSimControls.HiFiButton()
        Me.cbo_backup = New System.Windows.Forms.ComboBox()
        Me.gb_general = New System.Windows.Forms.GroupBox()
        Me.chk_LaunchFSXAfterThemeInstall = New System.Windows.Forms.CheckBox()
        Me.chk_CloseOnFSXLaunch = New System.Windows.Forms.CheckBox()
        Me.chk_ignoreSave = New System.Windows.Forms.CheckBox()
        Me.gb_slideShow = New System.Windows.Forms.GroupBox()
        Me.lbl_interval = New System.Windows.Forms.Label()
        Me.lbl_transition = New System.Windows.Forms.Label()
        Me.cbo_transition = New System.Windows.Forms.ComboBox()
        Me.tkr_slideshow = New HiFiSimControls.HiFiTrackBar()
        Me.gb_image_mode = New System.Windows.Forms.GroupBox()
        Me.option_dxt5 = New System.Windows.Forms.RadioButton()
        Me.option_32bit = New System.Windows.Forms.RadioButton()
        Me.gb_bitmap_size = New System.Windows.Forms.GroupBox()
        Me.option_128 = New System.Windows.Forms.RadioButton()
        Me.option_256 = New System.Windows.Forms.RadioButton()
        Me.option_512 = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btn_optionsTab = New HiFiSimControls.HiFiButton()
        Me.pnl_AdvancedSaveTab = New System.Windows.Forms.Panel()
        Me.gb_AdvancedSave = New System.Windows.Forms.GroupBox()
        Me.chk_Flare = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chk_Lightning = New System.Windows.Forms.CheckBox()
        Me.btn_SelectAll = New HiFiSimControls.HiFiButton()
        Me.btn_DeslectAll = New HiFiSimControls.HiFiButton()
        Me.chk_Water_Color_Tropical_Ocean_High = New System.Windows.Forms.CheckBox()
        Me.chk_Water_Color_Tropical_Ocean_Med = New System.Windows.Forms.CheckBox()
        Me.chk_Water_Color_Tropical_Ocean_Low = New System.Windows.Forms.CheckBox()
        Me.chk_Water_Color_Ocean_High = New System.Windows.Forms.CheckBox()
        Me.chk_Water_Color_Ocean_Med = New System.Windows.Forms.CheckBox()
        Me.chk_Water_Color_Ocean_Low = New System.Windows.Forms.CheckBox()
        Me.chk_Water_Color_Inland_brown = New System.Windows.Forms.CheckBox()
        Me.chk_Rail = New System.Windows.Forms.CheckBox()
        Me.chk_Roads_Hw = New System.Windows.Forms.CheckBox()
        Me.lbl_Roads = New System.Windows.Forms.Label()
        Me.chk_Roads = New System.Windows.Forms.CheckBox()
        Me.chk_thunderstorms = New System.Windows.Forms.CheckBox()
        Me.chk_external_precip = New System.Windows.Forms.CheckBox()
        Me.chk_cockpit_precip = New System.Windows.Forms.CheckBox()
        Me.chk_spot = New System.Windows.Forms.CheckBox()
        Me.chk_strobe = New System.Windows.Forms.CheckBox()
        Me.lbl_lights = New System.Windows.Forms.Label()
        Me.chk_halo = New System.Windows.Forms.CheckBox()
        Me.chk_Airport_Clutter = New System.Windows.Forms.CheckBox()
        Me.chk_Ground_Bumpmap = New System.Windows.Forms.CheckBox()
        Me.chk_Airport_Signs = New System.Windows.Forms.CheckBox()
        Me.chk_Taxiway_Markings = New System.Windows.Forms.CheckBox()
        Me.chk_Concrete_Twy = New System.Windows.Forms.CheckBox()
        Me.chk_Asphalt_Twy = New System.Windows.Forms.CheckBox()
        Me.chk_Rwy_Bump = New System.Windows.Forms.CheckBox()
        Me.chk_Rwy_Markings = New System.Windows.Forms.CheckBox()
        Me.chk_Concrete_Rwy_HW = New System.Windows.Forms.CheckBox()
        Me.chk_Concrete_Rwy = New System.Windows.Forms.CheckBox()
        Me.chk_Asphalt_Rwy_HW = New System.Windows.Forms.CheckBox()
        Me.lbl_AirportTextures = New System.Windows.Forms.Label()
        Me.chk_Asphalt_Rwy = New System.Windows.Forms.CheckBox()
        Me.chk_Moon = New System.Windows.Forms.CheckBox()
        Me.lbl_SunMoon = New System.Windows.Forms.Label()
        Me.chk_Sun = New System.Windows.Forms.CheckBox()
        Me.chk_Water_Reflection = New System.Windows.Forms.CheckBox()
        Me.chk_Water_Color_Inland_blue = New System.Windows.Forms.CheckBox()
        Me.lbl_Water = New System.Windows.Forms.Label()
        Me.chk_Water_Waves = New System.Windows.Forms.CheckBox()
        Me.chk_Sky_Night = New System.Windows.Forms.CheckBox()
        Me.chk_Sky_Dusk = New System.Windows.Forms.CheckBox()
        Me.chk_Sky_Day = New System.Windows.Forms.CheckBox()
        Me.lbl_Sky = New System.Windows.Forms.Label()
        Me.chk_Sky_Dawn = New System.Windows.Forms.CheckBox()
        Me.chk_Clouds3D = New System.Windows.Forms.CheckBox()
        Me.chk_Cirrus_Ovc = New System.Windows.Forms.CheckBox()
        Me.chk_Cirrus_Bkn = New System.Windows.Forms.CheckBox()
        Me.chk_Cirrus_Sct = New System.Windows.Forms.CheckBox()
        Me.lbl_Clouds = New System.Windows.Forms.Label()
        Me.chk_Cirrus_Few = New System.Windows.Forms.CheckBox()
        Me.btn_AdvancedSaveTab = New HiFiSimControls.HiFiButton()
        Me.pnl_optionsTab.SuspendLayout()
        Me.gb_logging.SuspendLayout()
        Me.gb_backup.SuspendLayout()
        Me.gb_general.SuspendLayout()
        Me.gb_slideShow.SuspendLayout()
        Me.gb_image_mode.SuspendLayout()
        Me.gb_bitmap_size.SuspendLayout()
        Me.pnl_AdvancedSaveTab.SuspendLayout()
        Me.gb_AdvancedSave.SuspendLayout()
        Me.SuspendLayout()
        'pnl_optionsTab
        Me.pnl_optionsTab.BackColor = System.Drawing.Color.White
        Me.pnl_optionsTab.BackgroundImage = CType(resources.GetObject("pnl_optionsTab.BackgroundImage"), System.Drawing.Image)
        Me.pnl_optionsTab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_optionsTab.Controls.Add(Me.btn_InstallWxInfluenced)
        Me.pnl_optionsTab.Controls.Add(Me.gb_logging)
        Me.pnl_optionsTab.Controls.Add(Me.gb_backup)
        Me.pnl_optionsTab.Controls.Add(Me.gb_general)
        Me.pnl_optionsTab.Controls.Add(Me.gb_slideShow)
        Me.pnl_optionsTab.Controls.Add(Me.gb_image_mode)
        Me.pnl_optionsTab.Controls.Add(Me.gb_bitmap_size)
        Me.pnl_optionsTab.Controls.Add(Me.Label9)
        Me.pnl_optionsTab.Location = New System.Drawing.Point(11, 78)
        Me.pnl_optionsTab.Name = "pnl_optionsTab"
        Me.pnl_optionsTab.Size = New System.Drawing.Size(700, 450)
        Me.pnl_optionsTab.TabIndex = 162
        'btn_InstallWxInfluenced
        Me.btn_InstallWxInfluenced.BackColor = System.Drawing.Color.Transparent
        Me.btn_InstallWxInfluenced.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_InstallWxInfluenced.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_InstallWxInfluenced.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_InstallWxInfluenced.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_InstallWxInfluenced.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_InstallWxInfluenced.ButtonImageDisabled = CType(resources.GetObject("btn_InstallWxInfluenced.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_InstallWxInfluenced.ButtonImageDown = CType(resources.GetObject("btn_InstallWxInfluenced.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_InstallWxInfluenced.ButtonImageNormal = CType(resources.GetObject("btn_InstallWxInfluenced.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_InstallWxInfluenced.ButtonImageOver = CType(resources.GetObject("btn_InstallWxInfluenced.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_InstallWxInfluenced.ButtonShadowOffset = 0
        Me.btn_InstallWxInfluenced.ButtonStyleIsImage = True
        Me.btn_InstallWxInfluenced.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_InstallWxInfluenced.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_InstallWxInfluenced.IconImage = CType(resources.GetObject("btn_InstallWxInfluenced.IconImage"), System.Drawing.Icon)
        Me.btn_InstallWxInfluenced.IconPaddingX = 6
        Me.btn_InstallWxInfluenced.IconPaddingY = 1
        Me.btn_InstallWxInfluenced.IconSize = CType(4, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_InstallWxInfluenced.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_InstallWxInfluenced.ImagePaddingX = 0
        Me.btn_InstallWxInfluenced.ImagePaddingY = 0
        Me.btn_InstallWxInfluenced.Location = New System.Drawing.Point(533, 22)
        Me.btn_InstallWxInfluenced.Name = "btn_InstallWxInfluenced"
        Me.btn_InstallWxInfluenced.Size = New System.Drawing.Size(148, 25)
        Me.btn_InstallWxInfluenced.SizeToLabel = False
        Me.btn_InstallWxInfluenced.TabIndex = 140
        Me.btn_InstallWxInfluenced.Text = "Install Wx Influenced"
        Me.btn_InstallWxInfluenced.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btn_InstallWxInfluenced.TextColorDefault = System.Drawing.Color.White
        Me.btn_InstallWxInfluenced.TextColorDisabled = System.Drawing.Color.DimGray
        Me.btn_InstallWxInfluenced.TextColorHover = System.Drawing.Color.White
        Me.btn_InstallWxInfluenced.TextColorNormal = System.Drawing.Color.White
        Me.btn_InstallWxInfluenced.TextPaddingX = 10
        Me.btn_InstallWxInfluenced.TextPaddingY = 4
        Me.btn_InstallWxInfluenced.TextShadowOffset = 0
        'gb_logging
        Me.gb_logging.Controls.Add(Me.btn_ValidateFiles)
        Me.gb_logging.Controls.Add(Me.btn_viewLog)
        Me.gb_logging.Controls.Add(Me.cbo_logs)
        Me.gb_logging.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_logging.ForeColor = System.Drawing.Color.SteelBlue
        Me.gb_logging.Location = New System.Drawing.Point(374, 345)
        Me.gb_logging.Name = "gb_logging"
        Me.gb_logging.Size = New System.Drawing.Size(307, 88)
        Me.gb_logging.TabIndex = 85
        Me.gb_logging.TabStop = False
        Me.gb_logging.Text = "View X Graphics Logs"
        'btn_ValidateFiles
        Me.btn_ValidateFiles.BackColor = System.Drawing.Color.White
        Me.btn_ValidateFiles.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_ValidateFiles.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_ValidateFiles.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_ValidateFiles.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_ValidateFiles.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_ValidateFiles.ButtonImageDisabled = CType(resources.GetObject("btn_ValidateFiles.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_ValidateFiles.ButtonImageDown = CType(resources.GetObject("btn_ValidateFiles.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_ValidateFiles.ButtonImageNormal = CType(resources.GetObject("btn_ValidateFiles.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_ValidateFiles.ButtonImageOver = CType(resources.GetObject("btn_ValidateFiles.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_ValidateFiles.ButtonShadowOffset = 0
        Me.btn_ValidateFiles.ButtonStyleIsImage = True
        Me.btn_ValidateFiles.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ValidateFiles.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_ValidateFiles.IconImage = CType(resources.GetObject("btn_ValidateFiles.IconImage"), System.Drawing.Icon)
        Me.btn_ValidateFiles.IconPaddingX = 6
        Me.btn_ValidateFiles.IconPaddingY = 1
        Me.btn_ValidateFiles.IconSize = CType(4, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_ValidateFiles.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_ValidateFiles.ImagePaddingX = 0
        Me.btn_ValidateFiles.ImagePaddingY = 0
        Me.btn_ValidateFiles.Location = New System.Drawing.Point(9, 57)
        Me.btn_ValidateFiles.Name = "btn_ValidateFiles"
        Me.btn_ValidateFiles.Size = New System.Drawing.Size(155, 25)
        Me.btn_ValidateFiles.SizeToLabel = False
        Me.btn_ValidateFiles.TabIndex = 139
        Me.btn_ValidateFiles.Text = "Check X Graphics Files"
        Me.btn_ValidateFiles.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btn_ValidateFiles.TextColorDefault = System.Drawing.Color.White
        Me.btn_ValidateFiles.TextColorDisabled = System.Drawing.Color.DimGray
        Me.btn_ValidateFiles.TextColorHover = System.Drawing.Color.White
        Me.btn_ValidateFiles.TextColorNormal = System.Drawing.Color.White
        Me.btn_ValidateFiles.TextPaddingX = 10
        Me.btn_ValidateFiles.TextPaddingY = 4
        Me.btn_ValidateFiles.TextShadowOffset = 0
        'btn_viewLog
        Me.btn_viewLog.BackColor = System.Drawing.Color.White
        Me.btn_viewLog.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_viewLog.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_viewLog.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_viewLog.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_viewLog.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_viewLog.ButtonImageDisabled = CType(resources.GetObject("btn_viewLog.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_viewLog.ButtonImageDown = CType(resources.GetObject("btn_viewLog.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_viewLog.ButtonImageNormal = CType(resources.GetObject("btn_viewLog.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_viewLog.ButtonImageOver = CType(resources.GetObject("btn_viewLog.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_viewLog.ButtonShadowOffset = 0
        Me.btn_viewLog.ButtonStyleIsImage = True
        Me.btn_viewLog.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_viewLog.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_viewLog.IconImage = CType(resources.GetObject("btn_viewLog.IconImage"), System.Drawing.Icon)
        Me.btn_viewLog.IconPaddingX = 6
        Me.btn_viewLog.IconPaddingY = 1
        Me.btn_viewLog.IconSize = CType(4, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_viewLog.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_viewLog.ImagePaddingX = 0
        Me.btn_viewLog.ImagePaddingY = 0
        Me.btn_viewLog.Location = New System.Drawing.Point(169, 57)
        Me.btn_viewLog.Name = "btn_viewLog"
        Me.btn_viewLog.Size = New System.Drawing.Size(129, 25)
        Me.btn_viewLog.SizeToLabel = False
        Me.btn_viewLog.TabIndex = 137
        Me.btn_viewLog.Text = "View Log"
        Me.btn_viewLog.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btn_viewLog.TextColorDefault = System.Drawing.Color.White
        Me.btn_viewLog.TextColorDisabled = System.Drawing.Color.DimGray
        Me.btn_viewLog.TextColorHover = System.Drawing.Color.White
        Me.btn_viewLog.TextColorNormal = System.Drawing.Color.White
        Me.btn_viewLog.TextPaddingX = 10
        Me.btn_viewLog.TextPaddingY = 4
        Me.btn_viewLog.TextShadowOffset = 0
        'cbo_logs
        Me.cbo_logs.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_logs.ForeColor = System.Drawing.Color.SteelBlue
        Me.cbo_logs.FormattingEnabled = True
        Me.cbo_logs.Location = New System.Drawing.Point(9, 24)
        Me.cbo_logs.Name = "cbo_logs"
        Me.cbo_logs.Size = New System.Drawing.Size(289, 21)
        Me.cbo_logs.TabIndex = 1
        'gb_backup
        Me.gb_backup.Controls.Add(Me.btn_create_backup)
        Me.gb_backup.Controls.Add(Me.btn_restore_backup)
        Me.gb_backup.Controls.Add(Me.cbo_backup)
        Me.gb_backup.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_backup.ForeColor = System.Drawing.Color.SteelBlue
        Me.gb_backup.Location = New System.Drawing.Point(23, 345)
        Me.gb_backup.Name = "gb_backup"
        Me.gb_backup.Size = New System.Drawing.Size(304, 88)
        Me.gb_backup.TabIndex = 84
        Me.gb_backup.TabStop = False
        Me.gb_backup.Text = "Backup Options"
        'btn_create_backup
        Me.btn_create_backup.BackColor = System.Drawing.Color.White
        Me.btn_create_backup.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_create_backup.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_create_backup.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_create_backup.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_create_backup.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_create_backup.ButtonImageDisabled = CType(resources.GetObject("btn_create_backup.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_create_backup.ButtonImageDown = CType(resources.GetObject("btn_create_backup.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_create_backup.ButtonImageNormal = CType(resources.GetObject("btn_create_backup.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_create_backup.ButtonImageOver = CType(resources.GetObject("btn_create_backup.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_create_backup.ButtonShadowOffset = 0
        Me.btn_create_backup.ButtonStyleIsImage = True
        Me.btn_create_backup.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_create_backup.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_create_backup.IconImage = CType(resources.GetObject("btn_create_backup.IconImage"), System.Drawing.Icon)
        Me.btn_create_backup.IconPaddingX = 6
        Me.btn_create_backup.IconPaddingY = 1
        Me.btn_create_backup.IconSize = CType(4, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_create_backup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_create_backup.ImagePaddingX = 0
        Me.btn_create_backup.ImagePaddingY = 0
        Me.btn_create_backup.Location = New System.Drawing.Point(159, 57)
        Me.btn_create_backup.Name = "btn_create_backup"
        Me.btn_create_backup.Size = New System.Drawing.Size(129, 25)
        Me.btn_create_backup.SizeToLabel = False
        Me.btn_create_backup.TabIndex = 137
        Me.btn_create_backup.Text = "Create Backup"
        Me.btn_create_backup.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btn_create_backup.TextColorDefault = System.Drawing.Color.White
        Me.btn_create_backup.TextColorDisabled = System.Drawing.Color.DimGray
        Me.btn_create_backup.TextColorHover = System.Drawing.Color.White
        Me.btn_create_backup.TextColorNormal = System.Drawing.Color.White
        Me.btn_create_backup.TextPaddingX = 10
        Me.btn_create_backup.TextPaddingY = 4
        Me.btn_create_backup.TextShadowOffset = 0
        'btn_restore_backup
        Me.btn_restore_backup.BackColor = System.Drawing.Color.White
        Me.btn_restore_backup.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_restore_backup.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_restore_backup.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_restore_backup.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_restore_backup.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_restore_backup.ButtonImageDisabled = CType(resources.GetObject("btn_restore_backup.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_restore_backup.ButtonImageDown = CType(resources.GetObject("btn_restore_backup.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_restore_backup.ButtonImageNormal = CType(resources.GetObject("btn_restore_backup.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_restore_backup.ButtonImageOver = CType(resources.GetObject("btn_restore_backup.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_restore_backup.ButtonShadowOffset = 0
        Me.btn_restore_backup.ButtonStyleIsImage = True
        Me.btn_restore_backup.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_restore_backup.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_restore_backup.IconImage = CType(resources.GetObject("btn_restore_backup.IconImage"), System.Drawing.Icon)
        Me.btn_restore_backup.IconPaddingX = 6
        Me.btn_restore_backup.IconPaddingY = 1
        Me.btn_restore_backup.IconSize = CType(4, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_restore_backup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_restore_backup.ImagePaddingX = 0
        Me.btn_restore_backup.ImagePaddingY = 0
        Me.btn_restore_backup.Location = New System.Drawing.Point(16, 57)
        Me.btn_restore_backup.Name = "btn_restore_backup"
        Me.btn_restore_backup.Size = New System.Drawing.Size(129, 25)
        Me.btn_restore_backup.SizeToLabel = False
        Me.btn_restore_backup.TabIndex = 136
        Me.btn_restore_backup.Text = "Restore Backup"
        Me.btn_restore_backup.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btn_restore_backup.TextColorDefault = System.Drawing.Color.White
        Me.btn_restore_backup.TextColorDisabled = System.Drawing.Color.DimGray
        Me.btn_restore_backup.TextColorHover = System.Drawing.Color.White
        Me.btn_restore_backup.TextColorNormal = System.Drawing.Color.White
        Me.btn_restore_backup.TextPaddingX = 10
        Me.btn_restore_backup.TextPaddingY = 4
        Me.btn_restore_backup.TextShadowOffset = 0
        'cbo_backup
        Me.cbo_backup.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_backup.ForeColor = System.Drawing.Color.SteelBlue
        Me.cbo_backup.FormattingEnabled = True
        Me.cbo_backup.Location = New System.Drawing.Point(16, 24)
        Me.cbo_backup.Name = "cbo_backup"
        Me.cbo_backup.Size = New System.Drawing.Size(272, 21)
        Me.cbo_backup.TabIndex = 1
        'gb_general
        Me.gb_general.Controls.Add(Me.chk_LaunchFSXAfterThemeInstall)
        Me.gb_general.Controls.Add(Me.chk_CloseOnFSXLaunch)
        Me.gb_general.Controls.Add(Me.chk_ignoreSave)
        Me.gb_general.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_general.ForeColor = System.Drawing.Color.SteelBlue
        Me.gb_general.Location = New System.Drawing.Point(23, 168)
        Me.gb_general.Name = "gb_general"
        Me.gb_general.Size = New System.Drawing.Size(658, 59)
        Me.gb_general.TabIndex = 83
        Me.gb_general.TabStop = False
        Me.gb_general.Text = "General Options"
        'chk_LaunchFSXAfterThemeInstall
        Me.chk_LaunchFSXAfterThemeInstall.AutoSize = True
        Me.chk_LaunchFSXAfterThemeInstall.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_LaunchFSXAfterThemeInstall.Location = New System.Drawing.Point(230, 30)
        Me.chk_LaunchFSXAfterThemeInstall.Name = "chk_LaunchFSXAfterThemeInstall"
        Me.chk_LaunchFSXAfterThemeInstall.Size = New System.Drawing.Size(206, 17)
        Me.chk_LaunchFSXAfterThemeInstall.TabIndex = 87
        Me.chk_LaunchFSXAfterThemeInstall.Text = "Launch FSX After Theme Install"
        Me.chk_LaunchFSXAfterThemeInstall.UseVisualStyleBackColor = True
        'chk_CloseOnFSXLaunch
        Me.chk_CloseOnFSXLaunch.AutoSize = True
        Me.chk_CloseOnFSXLaunch.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_CloseOnFSXLaunch.Location = New System.Drawing.Point(436, 30)
        Me.chk_CloseOnFSXLaunch.Name = "chk_CloseOnFSXLaunch"
        Me.chk_CloseOnFSXLaunch.Size = New System.Drawing.Size(212, 17)
        Me.chk_CloseOnFSXLaunch.TabIndex = 86
        Me.chk_CloseOnFSXLaunch.Text = "Close X Graphics on FSX Launch"
        Me.chk_CloseOnFSXLaunch.UseVisualStyleBackColor = True
        'chk_ignoreSave
        Me.chk_ignoreSave.AutoSize = True
        Me.chk_ignoreSave.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_ignoreSave.Location = New System.Drawing.Point(11, 30)
        Me.chk_ignoreSave.Name = "chk_ignoreSave"
        Me.chk_ignoreSave.Size = New System.Drawing.Size(219, 17)
        Me.chk_ignoreSave.TabIndex = 85
        Me.chk_ignoreSave.Text = "Don't remind me to save changes"
        Me.chk_ignoreSave.UseVisualStyleBackColor = True
        'gb_slideShow
        Me.gb_slideShow.Controls.Add(Me.lbl_interval)
        Me.gb_slideShow.Controls.Add(Me.lbl_transition)
        Me.gb_slideShow.Controls.Add(Me.cbo_transition)
        Me.gb_slideShow.Controls.Add(Me.tkr_slideshow)
        Me.gb_slideShow.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_slideShow.ForeColor = System.Drawing.Color.SteelBlue
        Me.gb_slideShow.Location = New System.Drawing.Point(23, 236)
        Me.gb_slideShow.Name = "gb_slideShow"
        Me.gb_slideShow.Size = New System.Drawing.Size(658, 100)
        Me.gb_slideShow.TabIndex = 82
        Me.gb_slideShow.TabStop = False
        Me.gb_slideShow.Text = "Screenshot Slideshow Options"
        'lbl_interval
        Me.lbl_interval.BackColor = System.Drawing.Color.White
        Me.lbl_interval.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_interval.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_interval.Location = New System.Drawing.Point(49, 34)
        Me.lbl_interval.Name = "lbl_interval"
        Me.lbl_interval.Size = New System.Drawing.Size(120, 15)
        Me.lbl_interval.TabIndex = 112
        Me.lbl_interval.Text = "Interval In Seconds"
        'lbl_transition
        Me.lbl_transition.AutoSize = True
        Me.lbl_transition.BackColor = System.Drawing.Color.White
        Me.lbl_transition.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_transition.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_transition.Location = New System.Drawing.Point(401, 34)
        Me.lbl_transition.Name = "lbl_transition"
        Me.lbl_transition.Size = New System.Drawing.Size(98, 16)
        Me.lbl_transition.TabIndex = 111
        Me.lbl_transition.Text = "Slideshow Effect"
        'cbo_transition
        Me.cbo_transition.BackColor = System.Drawing.Color.White
        Me.cbo_transition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_transition.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_transition.ForeColor = System.Drawing.Color.SteelBlue
        Me.cbo_transition.FormattingEnabled = True
        Me.cbo_transition.Location = New System.Drawing.Point(401, 53)
        Me.cbo_transition.Name = "cbo_transition"
        Me.cbo_transition.Size = New System.Drawing.Size(233, 24)
        Me.cbo_transition.TabIndex = 110
        'tkr_slideshow
        Me.tkr_slideshow.BackColor = System.Drawing.Color.Transparent
        Me.tkr_slideshow.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.tkr_slideshow.BorderStyle = CType(0, HiFiSimControls.HiFiBorderStyle)
        Me.tkr_slideshow.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tkr_slideshow.ForeColor = System.Drawing.Color.SteelBlue
        Me.tkr_slideshow.IndentHeight = 6
        Me.tkr_slideshow.IndentWidth = 6
        Me.tkr_slideshow.LargeChange = 2
        Me.tkr_slideshow.Location = New System.Drawing.Point(49, 44)
        Me.tkr_slideshow.Maximum = 10
        Me.tkr_slideshow.Minimum = 2
        Me.tkr_slideshow.Name = "tkr_slideshow"
        Me.tkr_slideshow.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.tkr_slideshow.Size = New System.Drawing.Size(168, 45)
        Me.tkr_slideshow.SmallChange = 1
        Me.tkr_slideshow.TabIndex = 109
        Me.tkr_slideshow.TextTickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.tkr_slideshow.TickColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.tkr_slideshow.TickFrequency = 1
        Me.tkr_slideshow.TickHeight = 2
        Me.tkr_slideshow.TickStyle = System.Windows.Forms.TickStyle.BottomRight
        Me.tkr_slideshow.TrackerColor = System.Drawing.Color.Blue
        Me.tkr_slideshow.TrackerSize = New System.Drawing.Size(16, 16)
        Me.tkr_slideshow.TrackLineColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.tkr_slideshow.TrackLineHeight = 3
        Me.tkr_slideshow.Value = 4
        'gb_image_mode
        Me.gb_image_mode.Controls.Add(Me.option_dxt5)
        Me.gb_image_mode.Controls.Add(Me.option_32bit)
        Me.gb_image_mode.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_image_mode.ForeColor = System.Drawing.Color.SteelBlue
        Me.gb_image_mode.Location = New System.Drawing.Point(374, 53)
        Me.gb_image_mode.Name = "gb_image_mode"
        Me.gb_image_mode.Size = New System.Drawing.Size(307, 100)
        Me.gb_image_mode.TabIndex = 81
        Me.gb_image_mode.TabStop = False
        Me.gb_image_mode.Text = "3D Cloud Image Mode"
        'option_dxt5
        Me.option_dxt5.AutoSize = True
        Me.option_dxt5.Checked = True
        Me.option_dxt5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option_dxt5.Location = New System.Drawing.Point(14, 46)
        Me.option_dxt5.Name = "option_dxt5"
        Me.option_dxt5.Size = New System.Drawing.Size(225, 17)
        Me.option_dxt5.TabIndex = 85
        Me.option_dxt5.TabStop = True
        Me.option_dxt5.Text = "DXT5 Format (FSX Default Format)"
        Me.option_dxt5.UseVisualStyleBackColor = True
        'option_32bit
        Me.option_32bit.AutoSize = True
        Me.option_32bit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option_32bit.Location = New System.Drawing.Point(14, 22)
        Me.option_32bit.Name = "option_32bit"
        Me.option_32bit.Size = New System.Drawing.Size(102, 17)
        Me.option_32bit.TabIndex = 84
        Me.option_32bit.Text = "32 Bit Format"
        Me.option_32bit.UseVisualStyleBackColor = True
        'gb_bitmap_size
        Me.gb_bitmap_size.Controls.Add(Me.option_128)
        Me.gb_bitmap_size.Controls.Add(Me.option_256)
        Me.gb_bitmap_size.Controls.Add(Me.option_512)
        Me.gb_bitmap_size.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_bitmap_size.ForeColor = System.Drawing.Color.SteelBlue
        Me.gb_bitmap_size.Location = New System.Drawing.Point(23, 53)
        Me.gb_bitmap_size.Name = "gb_bitmap_size"
        Me.gb_bitmap_size.Size = New System.Drawing.Size(304, 100)
        Me.gb_bitmap_size.TabIndex = 80
        Me.gb_bitmap_size.TabStop = False
        Me.gb_bitmap_size.Text = "3D Cloud Resolution"
        'option_128
        Me.option_128.AutoSize = True
        Me.option_128.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option_128.Location = New System.Drawing.Point(13, 70)
        Me.option_128.Name = "option_128"
        Me.option_128.Size = New System.Drawing.Size(82, 17)
        Me.option_128.TabIndex = 85
        Me.option_128.TabStop = True
        Me.option_128.Text = "128 x 128"
        Me.option_128.UseVisualStyleBackColor = True
        'option_256
        Me.option_256.AutoSize = True
        Me.option_256.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option_256.Location = New System.Drawing.Point(13, 46)
        Me.option_256.Name = "option_256"
        Me.option_256.Size = New System.Drawing.Size(191, 17)
        Me.option_256.TabIndex = 84
        Me.option_256.TabStop = True
        Me.option_256.Text = "256 x 256 (FSX Default Size)"
        Me.option_256.UseVisualStyleBackColor = True
        'option_512
        Me.option_512.AutoSize = True
        Me.option_512.Checked = True
        Me.option_512.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.option_512.Location = New System.Drawing.Point(13, 22)
        Me.option_512.Name = "option_512"
        Me.option_512.Size = New System.Drawing.Size(258, 17)
        Me.option_512.TabIndex = 83
        Me.option_512.TabStop = True
        Me.option_512.Text = "512 x 512 (Not Recommended For 32bit)"
        Me.option_512.UseVisualStyleBackColor = True
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.Location = New System.Drawing.Point(36, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(178, 24)
        Me.Label9.TabIndex = 77
        Me.Label9.Text = "X Graphics Options"
        'btn_optionsTab
        Me.btn_optionsTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btn_optionsTab.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_optionsTab.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_optionsTab.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_optionsTab.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_optionsTab.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_optionsTab.ButtonImageDisabled = CType(resources.GetObject("btn_optionsTab.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_optionsTab.ButtonImageDown = CType(resources.GetObject("btn_optionsTab.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_optionsTab.ButtonImageNormal = CType(resources.GetObject("btn_optionsTab.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_optionsTab.ButtonImageOver = CType(resources.GetObject("btn_optionsTab.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_optionsTab.ButtonShadowOffset = 0
        Me.btn_optionsTab.ButtonStyleIsImage = True
        Me.btn_optionsTab.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_optionsTab.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_optionsTab.IconImage = Nothing
        Me.btn_optionsTab.IconPaddingX = 0
        Me.btn_optionsTab.IconPaddingY = 0
        Me.btn_optionsTab.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_optionsTab.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_optionsTab.ImagePaddingX = 0
        Me.btn_optionsTab.ImagePaddingY = 0
        Me.btn_optionsTab.Location = New System.Drawing.Point(11, 44)
        Me.btn_optionsTab.Name = "btn_optionsTab"
        Me.btn_optionsTab.Size = New System.Drawing.Size(133, 35)
        Me.btn_optionsTab.SizeToLabel = False
        Me.btn_optionsTab.TabIndex = 163
        Me.btn_optionsTab.Text = "X Graphics Options"
        Me.btn_optionsTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_optionsTab.TextColorDefault = System.Drawing.Color.White
        Me.btn_optionsTab.TextColorDisabled = System.Drawing.Color.White
        Me.btn_optionsTab.TextColorHover = System.Drawing.Color.White
        Me.btn_optionsTab.TextColorNormal = System.Drawing.Color.White
        Me.btn_optionsTab.TextPaddingX = 0
        Me.btn_optionsTab.TextPaddingY = 0
        Me.btn_optionsTab.TextShadowOffset = 0
        'pnl_AdvancedSaveTab
        Me.pnl_AdvancedSaveTab.BackColor = System.Drawing.Color.White
        Me.pnl_AdvancedSaveTab.BackgroundImage = CType(resources.GetObject("pnl_AdvancedSaveTab.BackgroundImage"), System.Drawing.Image)
        Me.pnl_AdvancedSaveTab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_AdvancedSaveTab.Controls.Add(Me.gb_AdvancedSave)
        Me.pnl_AdvancedSaveTab.Location = New System.Drawing.Point(11, 78)
        Me.pnl_AdvancedSaveTab.Name = "pnl_AdvancedSaveTab"
        Me.pnl_AdvancedSaveTab.Size = New System.Drawing.Size(700, 450)
        Me.pnl_AdvancedSaveTab.TabIndex = 164
        'gb_AdvancedSave
        Me.gb_AdvancedSave.BackColor = System.Drawing.Color.Transparent
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Flare)
        Me.gb_AdvancedSave.Controls.Add(Me.Label1)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Lightning)
        Me.gb_AdvancedSave.Controls.Add(Me.btn_SelectAll)
        Me.gb_AdvancedSave.Controls.Add(Me.btn_DeslectAll)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Water_Color_Tropical_Ocean_High)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Water_Color_Tropical_Ocean_Med)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Water_Color_Tropical_Ocean_Low)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Water_Color_Ocean_High)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Water_Color_Ocean_Med)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Water_Color_Ocean_Low)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Water_Color_Inland_brown)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Rail)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Roads_Hw)
        Me.gb_AdvancedSave.Controls.Add(Me.lbl_Roads)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Roads)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_thunderstorms)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_external_precip)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_cockpit_precip)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_spot)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_strobe)
        Me.gb_AdvancedSave.Controls.Add(Me.lbl_lights)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_halo)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Airport_Clutter)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Ground_Bumpmap)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Airport_Signs)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Taxiway_Markings)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Concrete_Twy)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Asphalt_Twy)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Rwy_Bump)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Rwy_Markings)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Concrete_Rwy_HW)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Concrete_Rwy)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Asphalt_Rwy_HW)
        Me.gb_AdvancedSave.Controls.Add(Me.lbl_AirportTextures)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Asphalt_Rwy)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Moon)
        Me.gb_AdvancedSave.Controls.Add(Me.lbl_SunMoon)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Sun)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Water_Reflection)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Water_Color_Inland_blue)
        Me.gb_AdvancedSave.Controls.Add(Me.lbl_Water)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Water_Waves)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Sky_Night)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Sky_Dusk)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Sky_Day)
        Me.gb_AdvancedSave.Controls.Add(Me.lbl_Sky)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Sky_Dawn)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Clouds3D)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Cirrus_Ovc)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Cirrus_Bkn)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Cirrus_Sct)
        Me.gb_AdvancedSave.Controls.Add(Me.lbl_Clouds)
        Me.gb_AdvancedSave.Controls.Add(Me.chk_Cirrus_Few)
        Me.gb_AdvancedSave.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_AdvancedSave.ForeColor = System.Drawing.Color.SteelBlue
        Me.gb_AdvancedSave.Location = New System.Drawing.Point(23, 20)
        Me.gb_AdvancedSave.Name = "gb_AdvancedSave"
        Me.gb_AdvancedSave.Size = New System.Drawing.Size(658, 413)
        Me.gb_AdvancedSave.TabIndex = 83
        Me.gb_AdvancedSave.TabStop = False
        Me.gb_AdvancedSave.Text = "Advanced Install Options - Deselect Textures That You Do Not Wish To Install"
        'chk_Flare
        Me.chk_Flare.AutoSize = True
        Me.chk_Flare.Checked = True
        Me.chk_Flare.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Flare.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Flare.Location = New System.Drawing.Point(487, 359)
        Me.chk_Flare.Name = "chk_Flare"
        Me.chk_Flare.Size = New System.Drawing.Size(54, 17)
        Me.chk_Flare.TabIndex = 139
        Me.chk_Flare.Text = "Flare"
        Me.chk_Flare.UseVisualStyleBackColor = True
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(478, 317)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 16)
        Me.Label1.TabIndex = 138
        Me.Label1.Text = "Lightning And Flare"
        'chk_Lightning
        Me.chk_Lightning.AutoSize = True
        Me.chk_Lightning.Checked = True
        Me.chk_Lightning.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Lightning.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Lightning.Location = New System.Drawing.Point(487, 336)
        Me.chk_Lightning.Name = "chk_Lightning"
        Me.chk_Lightning.Size = New System.Drawing.Size(77, 17)
        Me.chk_Lightning.TabIndex = 137
        Me.chk_Lightning.Text = "Lightning"
        Me.chk_Lightning.UseVisualStyleBackColor = True
        'btn_SelectAll
        Me.btn_SelectAll.BackColor = System.Drawing.Color.White
        Me.btn_SelectAll.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_SelectAll.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_SelectAll.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_SelectAll.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_SelectAll.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_SelectAll.ButtonImageDisabled = CType(resources.GetObject("btn_SelectAll.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_SelectAll.ButtonImageDown = CType(resources.GetObject("btn_SelectAll.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_SelectAll.ButtonImageNormal = CType(resources.GetObject("btn_SelectAll.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_SelectAll.ButtonImageOver = CType(resources.GetObject("btn_SelectAll.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_SelectAll.ButtonShadowOffset = 0
        Me.btn_SelectAll.ButtonStyleIsImage = True
        Me.btn_SelectAll.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SelectAll.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_SelectAll.IconImage = CType(resources.GetObject("btn_SelectAll.IconImage"), System.Drawing.Icon)
        Me.btn_SelectAll.IconPaddingX = 5
        Me.btn_SelectAll.IconPaddingY = 0
        Me.btn_SelectAll.IconSize = CType(4, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_SelectAll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_SelectAll.ImagePaddingX = 0
        Me.btn_SelectAll.ImagePaddingY = 0
        Me.btn_SelectAll.Location = New System.Drawing.Point(530, 384)
        Me.btn_SelectAll.Name = "btn_SelectAll"
        Me.btn_SelectAll.Size = New System.Drawing.Size(120, 25)
        Me.btn_SelectAll.SizeToLabel = False
        Me.btn_SelectAll.TabIndex = 136
        Me.btn_SelectAll.Text = "Select All"
        Me.btn_SelectAll.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btn_SelectAll.TextColorDefault = System.Drawing.Color.White
        Me.btn_SelectAll.TextColorDisabled = System.Drawing.Color.DimGray
        Me.btn_SelectAll.TextColorHover = System.Drawing.Color.White
        Me.btn_SelectAll.TextColorNormal = System.Drawing.Color.White
        Me.btn_SelectAll.TextPaddingX = 10
        Me.btn_SelectAll.TextPaddingY = 4
        Me.btn_SelectAll.TextShadowOffset = 0
        'btn_DeslectAll
        Me.btn_DeslectAll.BackColor = System.Drawing.Color.White
        Me.btn_DeslectAll.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_DeslectAll.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_DeslectAll.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_DeslectAll.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_DeslectAll.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_DeslectAll.ButtonImageDisabled = CType(resources.GetObject("btn_DeslectAll.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_DeslectAll.ButtonImageDown = CType(resources.GetObject("btn_DeslectAll.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_DeslectAll.ButtonImageNormal = CType(resources.GetObject("btn_DeslectAll.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_DeslectAll.ButtonImageOver = CType(resources.GetObject("btn_DeslectAll.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_DeslectAll.ButtonShadowOffset = 0
        Me.btn_DeslectAll.ButtonStyleIsImage = True
        Me.btn_DeslectAll.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_DeslectAll.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DeslectAll.IconImage = CType(resources.GetObject("btn_DeslectAll.IconImage"), System.Drawing.Icon)
        Me.btn_DeslectAll.IconPaddingX = 5
        Me.btn_DeslectAll.IconPaddingY = 0
        Me.btn_DeslectAll.IconSize = CType(4, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_DeslectAll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DeslectAll.ImagePaddingX = 0
        Me.btn_DeslectAll.ImagePaddingY = 0
        Me.btn_DeslectAll.Location = New System.Drawing.Point(404, 384)
        Me.btn_DeslectAll.Name = "btn_DeslectAll"
        Me.btn_DeslectAll.Size = New System.Drawing.Size(120, 25)
        Me.btn_DeslectAll.SizeToLabel = False
        Me.btn_DeslectAll.TabIndex = 135
        Me.btn_DeslectAll.Text = "Deselect All"
        Me.btn_DeslectAll.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btn_DeslectAll.TextColorDefault = System.Drawing.Color.White
        Me.btn_DeslectAll.TextColorDisabled = System.Drawing.Color.DimGray
        Me.btn_DeslectAll.TextColorHover = System.Drawing.Color.White
        Me.btn_DeslectAll.TextColorNormal = System.Drawing.Color.White
        Me.btn_DeslectAll.TextPaddingX = 10
        Me.btn_DeslectAll.TextPaddingY = 4
        Me.btn_DeslectAll.TextShadowOffset = 0
        'chk_Water_Color_Tropical_Ocean_High
        Me.chk_Water_Color_Tropical_Ocean_High.AutoSize = True
        Me.chk_Water_Color_Tropical_Ocean_High.Checked = True
        Me.chk_Water_Color_Tropical_Ocean_High.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Water_Color_Tropical_Ocean_High.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Water_Color_Tropical_Ocean_High.Location = New System.Drawing.Point(240, 224)
        Me.chk_Water_Color_Tropical_Ocean_High.Name = "chk_Water_Color_Tropical_Ocean_High"
        Me.chk_Water_Color_Tropical_Ocean_High.Size = New System.Drawing.Size(237, 17)
        Me.chk_Water_Color_Tropical_Ocean_High.TabIndex = 134
        Me.chk_Water_Color_Tropical_Ocean_High.Text = "Color - Tropical Ocean High Plankton"
        Me.chk_Water_Color_Tropical_Ocean_High.UseVisualStyleBackColor = True
        'chk_Water_Color_Tropical_Ocean_Med
        Me.chk_Water_Color_Tropical_Ocean_Med.AutoSize = True
        Me.chk_Water_Color_Tropical_Ocean_Med.Checked = True
        Me.chk_Water_Color_Tropical_Ocean_Med.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Water_Color_Tropical_Ocean_Med.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Water_Color_Tropical_Ocean_Med.Location = New System.Drawing.Point(240, 201)
        Me.chk_Water_Color_Tropical_Ocean_Med.Name = "chk_Water_Color_Tropical_Ocean_Med"
        Me.chk_Water_Color_Tropical_Ocean_Med.Size = New System.Drawing.Size(235, 17)
        Me.chk_Water_Color_Tropical_Ocean_Med.TabIndex = 133
        Me.chk_Water_Color_Tropical_Ocean_Med.Text = "Color - Tropical Ocean Med Plankton"
        Me.chk_Water_Color_Tropical_Ocean_Med.UseVisualStyleBackColor = True
        'chk_Water_Color_Tropical_Ocean_Low
        Me.chk_Water_Color_Tropical_Ocean_Low.AutoSize = True
        Me.chk_Water_Color_Tropical_Ocean_Low.Checked = True
        Me.chk_Water_Color_Tropical_Ocean_Low.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Water_Color_Tropical_Ocean_Low.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Water_Color_Tropical_Ocean_Low.Location = New System.Drawing.Point(240, 178)
        Me.chk_Water_Color_Tropical_Ocean_Low.Name = "chk_Water_Color_Tropical_Ocean_Low"
        Me.chk_Water_Color_Tropical_Ocean_Low.Size = New System.Drawing.Size(234, 17)
        Me.chk_Water_Color_Tropical_Ocean_Low.TabIndex = 132
        Me.chk_Water_Color_Tropical_Ocean_Low.Text = "Color - Tropical Ocean Low Plankton"
        Me.chk_Water_Color_Tropical_Ocean_Low.UseVisualStyleBackColor = True
        'chk_Water_Color_Ocean_High
        Me.chk_Water_Color_Ocean_High.AutoSize = True
        Me.chk_Water_Color_Ocean_High.Checked = True
        Me.chk_Water_Color_Ocean_High.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Water_Color_Ocean_High.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Water_Color_Ocean_High.Location = New System.Drawing.Point(240, 155)
        Me.chk_Water_Color_Ocean_High.Name = "chk_Water_Color_Ocean_High"
        Me.chk_Water_Color_Ocean_High.Size = New System.Drawing.Size(188, 17)
        Me.chk_Water_Color_Ocean_High.TabIndex = 131
        Me.chk_Water_Color_Ocean_High.Text = "Color - Ocean High Plankton"
        Me.chk_Water_Color_Ocean_High.UseVisualStyleBackColor = True
        'chk_Water_Color_Ocean_Med
        Me.chk_Water_Color_Ocean_Med.AutoSize = True
        Me.chk_Water_Color_Ocean_Med.Checked = True
        Me.chk_Water_Color_Ocean_Med.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Water_Color_Ocean_Med.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Water_Color_Ocean_Med.Location = New System.Drawing.Point(240, 132)
        Me.chk_Water_Color_Ocean_Med.Name = "chk_Water_Color_Ocean_Med"
        Me.chk_Water_Color_Ocean_Med.Size = New System.Drawing.Size(186, 17)
        Me.chk_Water_Color_Ocean_Med.TabIndex = 130
        Me.chk_Water_Color_Ocean_Med.Text = "Color - Ocean Med Plankton"
        Me.chk_Water_Color_Ocean_Med.UseVisualStyleBackColor = True
        'chk_Water_Color_Ocean_Low
        Me.chk_Water_Color_Ocean_Low.AutoSize = True
        Me.chk_Water_Color_Ocean_Low.Checked = True
        Me.chk_Water_Color_Ocean_Low.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Water_Color_Ocean_Low.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Water_Color_Ocean_Low.Location = New System.Drawing.Point(240, 109)
        Me.chk_Water_Color_Ocean_Low.Name = "chk_Water_Color_Ocean_Low"
        Me.chk_Water_Color_Ocean_Low.Size = New System.Drawing.Size(185, 17)
        Me.chk_Water_Color_Ocean_Low.TabIndex = 129
        Me.chk_Water_Color_Ocean_Low.Text = "Color - Ocean Low Plankton"
        Me.chk_Water_Color_Ocean_Low.UseVisualStyleBackColor = True
        'chk_Water_Color_Inland_brown
        Me.chk_Water_Color_Inland_brown.AutoSize = True
        Me.chk_Water_Color_Inland_brown.Checked = True
        Me.chk_Water_Color_Inland_brown.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Water_Color_Inland_brown.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Water_Color_Inland_brown.Location = New System.Drawing.Point(240, 86)
        Me.chk_Water_Color_Inland_brown.Name = "chk_Water_Color_Inland_brown"
        Me.chk_Water_Color_Inland_brown.Size = New System.Drawing.Size(146, 17)
        Me.chk_Water_Color_Inland_brown.TabIndex = 128
        Me.chk_Water_Color_Inland_brown.Text = "Color - Inland Brown"
        Me.chk_Water_Color_Inland_brown.UseVisualStyleBackColor = True
        'chk_Rail
        Me.chk_Rail.AutoSize = True
        Me.chk_Rail.Checked = True
        Me.chk_Rail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Rail.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Rail.Location = New System.Drawing.Point(23, 392)
        Me.chk_Rail.Name = "chk_Rail"
        Me.chk_Rail.Size = New System.Drawing.Size(47, 17)
        Me.chk_Rail.TabIndex = 127
        Me.chk_Rail.Text = "Rail"
        Me.chk_Rail.UseVisualStyleBackColor = True
        'chk_Roads_Hw
        Me.chk_Roads_Hw.AutoSize = True
        Me.chk_Roads_Hw.Checked = True
        Me.chk_Roads_Hw.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Roads_Hw.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Roads_Hw.Location = New System.Drawing.Point(23, 369)
        Me.chk_Roads_Hw.Name = "chk_Roads_Hw"
        Me.chk_Roads_Hw.Size = New System.Drawing.Size(102, 17)
        Me.chk_Roads_Hw.TabIndex = 126
        Me.chk_Roads_Hw.Text = "Roads Winter"
        Me.chk_Roads_Hw.UseVisualStyleBackColor = True
        'lbl_Roads
        Me.lbl_Roads.AutoSize = True
        Me.lbl_Roads.Location = New System.Drawing.Point(14, 327)
        Me.lbl_Roads.Name = "lbl_Roads"
        Me.lbl_Roads.Size = New System.Drawing.Size(114, 16)
        Me.lbl_Roads.TabIndex = 125
        Me.lbl_Roads.Text = "Roads And Rail"
        'chk_Roads
        Me.chk_Roads.AutoSize = True
        Me.chk_Roads.Checked = True
        Me.chk_Roads.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Roads.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Roads.Location = New System.Drawing.Point(23, 346)
        Me.chk_Roads.Name = "chk_Roads"
        Me.chk_Roads.Size = New System.Drawing.Size(61, 17)
        Me.chk_Roads.TabIndex = 124
        Me.chk_Roads.Text = "Roads"
        Me.chk_Roads.UseVisualStyleBackColor = True
        'chk_thunderstorms
        Me.chk_thunderstorms.AutoSize = True
        Me.chk_thunderstorms.Checked = True
        Me.chk_thunderstorms.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_thunderstorms.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_thunderstorms.Location = New System.Drawing.Point(240, 391)
        Me.chk_thunderstorms.Name = "chk_thunderstorms"
        Me.chk_thunderstorms.Size = New System.Drawing.Size(112, 17)
        Me.chk_thunderstorms.TabIndex = 123
        Me.chk_thunderstorms.Text = "Thunderstorms"
        Me.chk_thunderstorms.UseVisualStyleBackColor = True
        'chk_external_precip
        Me.chk_external_precip.AutoSize = True
        Me.chk_external_precip.Checked = True
        Me.chk_external_precip.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_external_precip.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_external_precip.Location = New System.Drawing.Point(240, 370)
        Me.chk_external_precip.Name = "chk_external_precip"
        Me.chk_external_precip.Size = New System.Drawing.Size(147, 17)
        Me.chk_external_precip.TabIndex = 122
        Me.chk_external_precip.Text = "External Precipitation"
        Me.chk_external_precip.UseVisualStyleBackColor = True
        'chk_cockpit_precip
        Me.chk_cockpit_precip.AutoSize = True
        Me.chk_cockpit_precip.Checked = True
        Me.chk_cockpit_precip.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_cockpit_precip.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_cockpit_precip.Location = New System.Drawing.Point(240, 349)
        Me.chk_cockpit_precip.Name = "chk_cockpit_precip"
        Me.chk_cockpit_precip.Size = New System.Drawing.Size(143, 17)
        Me.chk_cockpit_precip.TabIndex = 120
        Me.chk_cockpit_precip.Text = "Cockpit Precipitation"
        Me.chk_cockpit_precip.UseVisualStyleBackColor = True
        'chk_spot
        Me.chk_spot.AutoSize = True
        Me.chk_spot.Checked = True
        Me.chk_spot.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_spot.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_spot.Location = New System.Drawing.Point(240, 328)
        Me.chk_spot.Name = "chk_spot"
        Me.chk_spot.Size = New System.Drawing.Size(107, 17)
        Me.chk_spot.TabIndex = 119
        Me.chk_spot.Text = "Landing Lights"
        Me.chk_spot.UseVisualStyleBackColor = True
        'chk_strobe
        Me.chk_strobe.AutoSize = True
        Me.chk_strobe.Checked = True
        Me.chk_strobe.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_strobe.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_strobe.Location = New System.Drawing.Point(240, 307)
        Me.chk_strobe.Name = "chk_strobe"
        Me.chk_strobe.Size = New System.Drawing.Size(110, 17)
        Me.chk_strobe.TabIndex = 118
        Me.chk_strobe.Text = "Aircraft Strobe"
        Me.chk_strobe.UseVisualStyleBackColor = True
        'lbl_lights
        Me.lbl_lights.AutoSize = True
        Me.lbl_lights.Location = New System.Drawing.Point(231, 267)
        Me.lbl_lights.Name = "lbl_lights"
        Me.lbl_lights.Size = New System.Drawing.Size(140, 16)
        Me.lbl_lights.TabIndex = 117
        Me.lbl_lights.Text = "Lights and Sounds"
        'chk_halo
        Me.chk_halo.AutoSize = True
        Me.chk_halo.Checked = True
        Me.chk_halo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_halo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_halo.Location = New System.Drawing.Point(240, 286)
        Me.chk_halo.Name = "chk_halo"
        Me.chk_halo.Size = New System.Drawing.Size(108, 17)
        Me.chk_halo.TabIndex = 116
        Me.chk_halo.Text = "Runway Lights"
        Me.chk_halo.UseVisualStyleBackColor = True
        'chk_Airport_Clutter
        Me.chk_Airport_Clutter.AutoSize = True
        Me.chk_Airport_Clutter.Checked = True
        Me.chk_Airport_Clutter.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Airport_Clutter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Airport_Clutter.Location = New System.Drawing.Point(487, 293)
        Me.chk_Airport_Clutter.Name = "chk_Airport_Clutter"
        Me.chk_Airport_Clutter.Size = New System.Drawing.Size(108, 17)
        Me.chk_Airport_Clutter.TabIndex = 115
        Me.chk_Airport_Clutter.Text = "Airport Clutter"
        Me.chk_Airport_Clutter.UseVisualStyleBackColor = True
        'chk_Ground_Bumpmap
        Me.chk_Ground_Bumpmap.AutoSize = True
        Me.chk_Ground_Bumpmap.Checked = True
        Me.chk_Ground_Bumpmap.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Ground_Bumpmap.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Ground_Bumpmap.Location = New System.Drawing.Point(487, 270)
        Me.chk_Ground_Bumpmap.Name = "chk_Ground_Bumpmap"
        Me.chk_Ground_Bumpmap.Size = New System.Drawing.Size(132, 17)
        Me.chk_Ground_Bumpmap.TabIndex = 114
        Me.chk_Ground_Bumpmap.Text = "Ground Bump Map"
        Me.chk_Ground_Bumpmap.UseVisualStyleBackColor = True
        'chk_Airport_Signs
        Me.chk_Airport_Signs.AutoSize = True
        Me.chk_Airport_Signs.Checked = True
        Me.chk_Airport_Signs.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Airport_Signs.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Airport_Signs.Location = New System.Drawing.Point(487, 247)
        Me.chk_Airport_Signs.Name = "chk_Airport_Signs"
        Me.chk_Airport_Signs.Size = New System.Drawing.Size(100, 17)
        Me.chk_Airport_Signs.TabIndex = 113
        Me.chk_Airport_Signs.Text = "Airport Signs"
        Me.chk_Airport_Signs.UseVisualStyleBackColor = True
        'chk_Taxiway_Markings
        Me.chk_Taxiway_Markings.AutoSize = True
        Me.chk_Taxiway_Markings.Checked = True
        Me.chk_Taxiway_Markings.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Taxiway_Markings.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Taxiway_Markings.Location = New System.Drawing.Point(487, 224)
        Me.chk_Taxiway_Markings.Name = "chk_Taxiway_Markings"
        Me.chk_Taxiway_Markings.Size = New System.Drawing.Size(128, 17)
        Me.chk_Taxiway_Markings.TabIndex = 112
        Me.chk_Taxiway_Markings.Text = "Taxiway Markings"
        Me.chk_Taxiway_Markings.UseVisualStyleBackColor = True
        'chk_Concrete_Twy
        Me.chk_Concrete_Twy.AutoSize = True
        Me.chk_Concrete_Twy.Checked = True
        Me.chk_Concrete_Twy.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Concrete_Twy.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Concrete_Twy.Location = New System.Drawing.Point(487, 201)
        Me.chk_Concrete_Twy.Name = "chk_Concrete_Twy"
        Me.chk_Concrete_Twy.Size = New System.Drawing.Size(129, 17)
        Me.chk_Concrete_Twy.TabIndex = 111
        Me.chk_Concrete_Twy.Text = "Concrete Taxiway"
        Me.chk_Concrete_Twy.UseVisualStyleBackColor = True
        'chk_Asphalt_Twy
        Me.chk_Asphalt_Twy.AutoSize = True
        Me.chk_Asphalt_Twy.Checked = True
        Me.chk_Asphalt_Twy.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Asphalt_Twy.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Asphalt_Twy.Location = New System.Drawing.Point(487, 178)
        Me.chk_Asphalt_Twy.Name = "chk_Asphalt_Twy"
        Me.chk_Asphalt_Twy.Size = New System.Drawing.Size(119, 17)
        Me.chk_Asphalt_Twy.TabIndex = 110
        Me.chk_Asphalt_Twy.Text = "Asphalt Taxiway"
        Me.chk_Asphalt_Twy.UseVisualStyleBackColor = True
        'chk_Rwy_Bump
        Me.chk_Rwy_Bump.AutoSize = True
        Me.chk_Rwy_Bump.Checked = True
        Me.chk_Rwy_Bump.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Rwy_Bump.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Rwy_Bump.Location = New System.Drawing.Point(487, 155)
        Me.chk_Rwy_Bump.Name = "chk_Rwy_Bump"
        Me.chk_Rwy_Bump.Size = New System.Drawing.Size(135, 17)
        Me.chk_Rwy_Bump.TabIndex = 109
        Me.chk_Rwy_Bump.Text = "Runway Bump Map"
        Me.chk_Rwy_Bump.UseVisualStyleBackColor = True
        'chk_Rwy_Markings
        Me.chk_Rwy_Markings.AutoSize = True
        Me.chk_Rwy_Markings.Checked = True
        Me.chk_Rwy_Markings.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Rwy_Markings.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Rwy_Markings.Location = New System.Drawing.Point(487, 132)
        Me.chk_Rwy_Markings.Name = "chk_Rwy_Markings"
        Me.chk_Rwy_Markings.Size = New System.Drawing.Size(126, 17)
        Me.chk_Rwy_Markings.TabIndex = 108
        Me.chk_Rwy_Markings.Text = "Runway Markings"
        Me.chk_Rwy_Markings.UseVisualStyleBackColor = True
        'chk_Concrete_Rwy_HW
        Me.chk_Concrete_Rwy_HW.AutoSize = True
        Me.chk_Concrete_Rwy_HW.Checked = True
        Me.chk_Concrete_Rwy_HW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Concrete_Rwy_HW.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Concrete_Rwy_HW.Location = New System.Drawing.Point(487, 109)
        Me.chk_Concrete_Rwy_HW.Name = "chk_Concrete_Rwy_HW"
        Me.chk_Concrete_Rwy_HW.Size = New System.Drawing.Size(147, 17)
        Me.chk_Concrete_Rwy_HW.TabIndex = 107
        Me.chk_Concrete_Rwy_HW.Text = "Concrete Rwy Winter"
        Me.chk_Concrete_Rwy_HW.UseVisualStyleBackColor = True
        'chk_Concrete_Rwy
        Me.chk_Concrete_Rwy.AutoSize = True
        Me.chk_Concrete_Rwy.Checked = True
        Me.chk_Concrete_Rwy.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Concrete_Rwy.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Concrete_Rwy.Location = New System.Drawing.Point(487, 86)
        Me.chk_Concrete_Rwy.Name = "chk_Concrete_Rwy"
        Me.chk_Concrete_Rwy.Size = New System.Drawing.Size(106, 17)
        Me.chk_Concrete_Rwy.TabIndex = 106
        Me.chk_Concrete_Rwy.Text = "Concrete Rwy"
        Me.chk_Concrete_Rwy.UseVisualStyleBackColor = True
        'chk_Asphalt_Rwy_HW
        Me.chk_Asphalt_Rwy_HW.AutoSize = True
        Me.chk_Asphalt_Rwy_HW.Checked = True
        Me.chk_Asphalt_Rwy_HW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Asphalt_Rwy_HW.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Asphalt_Rwy_HW.Location = New System.Drawing.Point(487, 63)
        Me.chk_Asphalt_Rwy_HW.Name = "chk_Asphalt_Rwy_HW"
        Me.chk_Asphalt_Rwy_HW.Size = New System.Drawing.Size(137, 17)
        Me.chk_Asphalt_Rwy_HW.TabIndex = 105
        Me.chk_Asphalt_Rwy_HW.Text = "Asphalt Rwy Winter"
        Me.chk_Asphalt_Rwy_HW.UseVisualStyleBackColor = True
        'lbl_AirportTextures
        Me.lbl_AirportTextures.AutoSize = True
        Me.lbl_AirportTextures.Location = New System.Drawing.Point(478, 21)
        Me.lbl_AirportTextures.Name = "lbl_AirportTextures"
        Me.lbl_AirportTextures.Size = New System.Drawing.Size(126, 16)
        Me.lbl_AirportTextures.TabIndex = 104
        Me.lbl_AirportTextures.Text = "Airport Textures"
        'chk_Asphalt_Rwy
        Me.chk_Asphalt_Rwy.AutoSize = True
        Me.chk_Asphalt_Rwy.Checked = True
        Me.chk_Asphalt_Rwy.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Asphalt_Rwy.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Asphalt_Rwy.Location = New System.Drawing.Point(487, 40)
        Me.chk_Asphalt_Rwy.Name = "chk_Asphalt_Rwy"
        Me.chk_Asphalt_Rwy.Size = New System.Drawing.Size(96, 17)
        Me.chk_Asphalt_Rwy.TabIndex = 103
        Me.chk_Asphalt_Rwy.Text = "Asphalt Rwy"
        Me.chk_Asphalt_Rwy.UseVisualStyleBackColor = True
        'chk_Moon
        Me.chk_Moon.AutoSize = True
        Me.chk_Moon.Checked = True
        Me.chk_Moon.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Moon.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Moon.Location = New System.Drawing.Point(23, 307)
        Me.chk_Moon.Name = "chk_Moon"
        Me.chk_Moon.Size = New System.Drawing.Size(56, 17)
        Me.chk_Moon.TabIndex = 102
        Me.chk_Moon.Text = "Moon"
        Me.chk_Moon.UseVisualStyleBackColor = True
        'lbl_SunMoon
        Me.lbl_SunMoon.AutoSize = True
        Me.lbl_SunMoon.Location = New System.Drawing.Point(14, 265)
        Me.lbl_SunMoon.Name = "lbl_SunMoon"
        Me.lbl_SunMoon.Size = New System.Drawing.Size(110, 16)
        Me.lbl_SunMoon.TabIndex = 101
        Me.lbl_SunMoon.Text = "Sun And Moon"
        'chk_Sun
        Me.chk_Sun.AutoSize = True
        Me.chk_Sun.Checked = True
        Me.chk_Sun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Sun.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Sun.Location = New System.Drawing.Point(23, 284)
        Me.chk_Sun.Name = "chk_Sun"
        Me.chk_Sun.Size = New System.Drawing.Size(48, 17)
        Me.chk_Sun.TabIndex = 100
        Me.chk_Sun.Text = "Sun"
        Me.chk_Sun.UseVisualStyleBackColor = True
        'chk_Water_Reflection
        Me.chk_Water_Reflection.AutoSize = True
        Me.chk_Water_Reflection.Checked = True
        Me.chk_Water_Reflection.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Water_Reflection.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Water_Reflection.Location = New System.Drawing.Point(240, 247)
        Me.chk_Water_Reflection.Name = "chk_Water_Reflection"
        Me.chk_Water_Reflection.Size = New System.Drawing.Size(82, 17)
        Me.chk_Water_Reflection.TabIndex = 99
        Me.chk_Water_Reflection.Text = "Reflection"
        Me.chk_Water_Reflection.UseVisualStyleBackColor = True
        'chk_Water_Color_Inland_blue
        Me.chk_Water_Color_Inland_blue.AutoSize = True
        Me.chk_Water_Color_Inland_blue.Checked = True
        Me.chk_Water_Color_Inland_blue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Water_Color_Inland_blue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Water_Color_Inland_blue.Location = New System.Drawing.Point(240, 63)
        Me.chk_Water_Color_Inland_blue.Name = "chk_Water_Color_Inland_blue"
        Me.chk_Water_Color_Inland_blue.Size = New System.Drawing.Size(135, 17)
        Me.chk_Water_Color_Inland_blue.TabIndex = 98
        Me.chk_Water_Color_Inland_blue.Text = "Color - Inland Blue"
        Me.chk_Water_Color_Inland_blue.UseVisualStyleBackColor = True
        'lbl_Water
        Me.lbl_Water.AutoSize = True
        Me.lbl_Water.Location = New System.Drawing.Point(231, 21)
        Me.lbl_Water.Name = "lbl_Water"
        Me.lbl_Water.Size = New System.Drawing.Size(52, 16)
        Me.lbl_Water.TabIndex = 97
        Me.lbl_Water.Text = "Water"
        'chk_Water_Waves
        Me.chk_Water_Waves.AutoSize = True
        Me.chk_Water_Waves.Checked = True
        Me.chk_Water_Waves.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Water_Waves.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Water_Waves.Location = New System.Drawing.Point(240, 40)
        Me.chk_Water_Waves.Name = "chk_Water_Waves"
        Me.chk_Water_Waves.Size = New System.Drawing.Size(64, 17)
        Me.chk_Water_Waves.TabIndex = 96
        Me.chk_Water_Waves.Text = "Waves"
        Me.chk_Water_Waves.UseVisualStyleBackColor = True
        'chk_Sky_Night
        Me.chk_Sky_Night.AutoSize = True
        Me.chk_Sky_Night.Checked = True
        Me.chk_Sky_Night.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Sky_Night.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Sky_Night.Location = New System.Drawing.Point(23, 243)
        Me.chk_Sky_Night.Name = "chk_Sky_Night"
        Me.chk_Sky_Night.Size = New System.Drawing.Size(91, 17)
        Me.chk_Sky_Night.TabIndex = 95
        Me.chk_Sky_Night.Text = "Sky (Night)"
        Me.chk_Sky_Night.UseVisualStyleBackColor = True
        'chk_Sky_Dusk
        Me.chk_Sky_Dusk.AutoSize = True
        Me.chk_Sky_Dusk.Checked = True
        Me.chk_Sky_Dusk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Sky_Dusk.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Sky_Dusk.Location = New System.Drawing.Point(23, 220)
        Me.chk_Sky_Dusk.Name = "chk_Sky_Dusk"
        Me.chk_Sky_Dusk.Size = New System.Drawing.Size(91, 17)
        Me.chk_Sky_Dusk.TabIndex = 94
        Me.chk_Sky_Dusk.Text = "Sky (Dusk)"
        Me.chk_Sky_Dusk.UseVisualStyleBackColor = True
        'chk_Sky_Day
        Me.chk_Sky_Day.AutoSize = True
        Me.chk_Sky_Day.Checked = True
        Me.chk_Sky_Day.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Sky_Day.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Sky_Day.Location = New System.Drawing.Point(23, 197)
        Me.chk_Sky_Day.Name = "chk_Sky_Day"
        Me.chk_Sky_Day.Size = New System.Drawing.Size(85, 17)
        Me.chk_Sky_Day.TabIndex = 93
        Me.chk_Sky_Day.Text = "Sky (Day)"
        Me.chk_Sky_Day.UseVisualStyleBackColor = True
        'lbl_Sky
        Me.lbl_Sky.AutoSize = True
        Me.lbl_Sky.Location = New System.Drawing.Point(14, 155)
        Me.lbl_Sky.Name = "lbl_Sky"
        Me.lbl_Sky.Size = New System.Drawing.Size(34, 16)
        Me.lbl_Sky.TabIndex = 92
        Me.lbl_Sky.Text = "Sky"
        'chk_Sky_Dawn
        Me.chk_Sky_Dawn.AutoSize = True
        Me.chk_Sky_Dawn.Checked = True
        Me.chk_Sky_Dawn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Sky_Dawn.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Sky_Dawn.Location = New System.Drawing.Point(23, 174)
        Me.chk_Sky_Dawn.Name = "chk_Sky_Dawn"
        Me.chk_Sky_Dawn.Size = New System.Drawing.Size(94, 17)
        Me.chk_Sky_Dawn.TabIndex = 91
        Me.chk_Sky_Dawn.Text = "Sky (Dawn)"
        Me.chk_Sky_Dawn.UseVisualStyleBackColor = True
        'chk_Clouds3D
        Me.chk_Clouds3D.AutoSize = True
        Me.chk_Clouds3D.Checked = True
        Me.chk_Clouds3D.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Clouds3D.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Clouds3D.Location = New System.Drawing.Point(23, 132)
        Me.chk_Clouds3D.Name = "chk_Clouds3D"
        Me.chk_Clouds3D.Size = New System.Drawing.Size(85, 17)
        Me.chk_Clouds3D.TabIndex = 90
        Me.chk_Clouds3D.Text = "3D Clouds"
        Me.chk_Clouds3D.UseVisualStyleBackColor = True
        'chk_Cirrus_Ovc
        Me.chk_Cirrus_Ovc.AutoSize = True
        Me.chk_Cirrus_Ovc.Checked = True
        Me.chk_Cirrus_Ovc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Cirrus_Ovc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Cirrus_Ovc.Location = New System.Drawing.Point(23, 109)
        Me.chk_Cirrus_Ovc.Name = "chk_Cirrus_Ovc"
        Me.chk_Cirrus_Ovc.Size = New System.Drawing.Size(97, 17)
        Me.chk_Cirrus_Ovc.TabIndex = 89
        Me.chk_Cirrus_Ovc.Text = "Cirrus (Ovc)"
        Me.chk_Cirrus_Ovc.UseVisualStyleBackColor = True
        'chk_Cirrus_Bkn
        Me.chk_Cirrus_Bkn.AutoSize = True
        Me.chk_Cirrus_Bkn.Checked = True
        Me.chk_Cirrus_Bkn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Cirrus_Bkn.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Cirrus_Bkn.Location = New System.Drawing.Point(23, 86)
        Me.chk_Cirrus_Bkn.Name = "chk_Cirrus_Bkn"
        Me.chk_Cirrus_Bkn.Size = New System.Drawing.Size(97, 17)
        Me.chk_Cirrus_Bkn.TabIndex = 88
        Me.chk_Cirrus_Bkn.Text = "Cirrus (Bkn)"
        Me.chk_Cirrus_Bkn.UseVisualStyleBackColor = True
        'chk_Cirrus_Sct
        Me.chk_Cirrus_Sct.AutoSize = True
        Me.chk_Cirrus_Sct.Checked = True
        Me.chk_Cirrus_Sct.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Cirrus_Sct.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Cirrus_Sct.Location = New System.Drawing.Point(23, 63)
        Me.chk_Cirrus_Sct.Name = "chk_Cirrus_Sct"
        Me.chk_Cirrus_Sct.Size = New System.Drawing.Size(93, 17)
        Me.chk_Cirrus_Sct.TabIndex = 87
        Me.chk_Cirrus_Sct.Text = "Cirrus (Sct)"
        Me.chk_Cirrus_Sct.UseVisualStyleBackColor = True
        'lbl_Clouds
        Me.lbl_Clouds.AutoSize = True
        Me.lbl_Clouds.Location = New System.Drawing.Point(14, 21)
        Me.lbl_Clouds.Name = "lbl_Clouds"
        Me.lbl_Clouds.Size = New System.Drawing.Size(57, 16)
        Me.lbl_Clouds.TabIndex = 86
        Me.lbl_Clouds.Text = "Clouds"
        'chk_Cirrus_Few
        Me.chk_Cirrus_Few.AutoSize = True
        Me.chk_Cirrus_Few.Checked = True
        Me.chk_Cirrus_Few.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Cirrus_Few.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Cirrus_Few.Location = New System.Drawing.Point(23, 40)
        Me.chk_Cirrus_Few.Name = "chk_Cirrus_Few"
        Me.chk_Cirrus_Few.Size = New System.Drawing.Size(97, 17)
        Me.chk_Cirrus_Few.TabIndex = 85
        Me.chk_Cirrus_Few.Text = "Cirrus (Few)"
        Me.chk_Cirrus_Few.UseVisualStyleBackColor = True
        'btn_AdvancedSaveTab
        Me.btn_AdvancedSaveTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btn_AdvancedSaveTab.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_AdvancedSaveTab.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_AdvancedSaveTab.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_AdvancedSaveTab.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_AdvancedSaveTab.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_AdvancedSaveTab.ButtonImageDisabled = CType(resources.GetObject("btn_AdvancedSaveTab.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_AdvancedSaveTab.ButtonImageDown = CType(resources.GetObject("btn_AdvancedSaveTab.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_AdvancedSaveTab.ButtonImageNormal = CType(resources.GetObject("btn_AdvancedSaveTab.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_AdvancedSaveTab.ButtonImageOver = CType(resources.GetObject("btn_AdvancedSaveTab.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_AdvancedSaveTab.ButtonShadowOffset = 0
        Me.btn_AdvancedSaveTab.ButtonStyleIsImage = True
        Me.btn_AdvancedSaveTab.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_AdvancedSaveTab.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_AdvancedSaveTab.IconImage = Nothing
        Me.btn_AdvancedSaveTab.IconPaddingX = 0
        Me.btn_AdvancedSaveTab.IconPaddingY = 0
        Me.btn_AdvancedSaveTab.IconSize = CType(3, HiFiSimControls.HiFiButton.IconSizes)
        Me.btn_AdvancedSaveTab.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_AdvancedSaveTab.ImagePaddingX = 0
        Me.btn_AdvancedSaveTab.ImagePaddingY = 0
        Me.btn_AdvancedSaveTab.Location = New System.Drawing.Point(144, 44)
        Me.btn_AdvancedSaveTab.Name = "btn_AdvancedSaveTab"
        Me.btn_AdvancedSaveTab.Size = New System.Drawing.Size(158, 35)
        Me.btn_AdvancedSaveTab.SizeToLabel = False
        Me.btn_AdvancedSaveTab.TabIndex = 165
        Me.btn_AdvancedSaveTab.Text = "Advanced Install Options"
        Me.btn_AdvancedSaveTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_AdvancedSaveTab.TextColorDefault = System.Drawing.Color.White
        Me.btn_AdvancedSaveTab.TextColorDisabled = System.Drawing.Color.White
        Me.btn_AdvancedSaveTab.TextColorHover = System.Drawing.Color.White
        Me.btn_AdvancedSaveTab.TextColorNormal = System.Drawing.Color.White
        Me.btn_AdvancedSaveTab.TextPaddingX = 0
        Me.btn_AdvancedSaveTab.TextPaddingY = 0
        Me.btn_AdvancedSaveTab.TextShadowOffset = 0
        'options_control
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Controls.Add(Me.btn_AdvancedSaveTab)
        Me.Controls.Add(Me.btn_optionsTab)
        Me.Controls.Add(Me.pnl_optionsTab)
        Me.Controls.Add(Me.pnl_AdvancedSaveTab)
        Me.Name = "options_control"
        Me.Size = New System.Drawing.Size(720, 576)
        Me.pnl_optionsTab.ResumeLayout(False)
        Me.pnl_optionsTab.PerformLayout()
        Me.gb_logging.ResumeLayout(False)
        Me.gb_backup.ResumeLayout(False)
        Me.gb_general.ResumeLayout(False)
        Me.gb_general.PerformLayout()
        Me.gb_slideShow.ResumeLayout(False)
        Me.gb_slideShow.PerformLayout()
        Me.gb_image_mode.ResumeLayout(False)
        Me.gb_image_mode.PerformLayout()
        Me.gb_bitmap_size.ResumeLayout(False)
        Me.gb_bitmap_size.PerformLayout()
        Me.pnl_AdvancedSaveTab.ResumeLayout(False)
        Me.gb_AdvancedSave.ResumeLayout(False)
        Me.gb_AdvancedSave.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
