<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class highways_control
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(highways_control))
        Me.btn_roadsHw_next = New HiFiSimControls.HiFiButton
        Me.pic_roadsHw = New System.Windows.Forms.PictureBox
        Me.btn_roads_Previous = New HiFiSimControls.HiFiButton
        Me.btn_roads_next = New HiFiSimControls.HiFiButton
        Me.lbl_halo = New System.Windows.Forms.Label
        Me.pic_roads = New System.Windows.Forms.PictureBox
        Me.pnl_lights = New System.Windows.Forms.Panel
        Me.btn_rail_menu = New HiFiSimControls.HiFiButton
        Me.btn_roadsHw_Menu = New HiFiSimControls.HiFiButton
        Me.btn_roads_menu = New HiFiSimControls.HiFiButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.btn_rail_Previous = New HiFiSimControls.HiFiButton
        Me.btn_rail_next = New HiFiSimControls.HiFiButton
        Me.pic_rail = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btn_roadsHw_Previous = New HiFiSimControls.HiFiButton
        Me.btn_HighwaysTab = New HiFiSimControls.HiFiButton
        CType(Me.pic_roadsHw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_roads, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_lights.SuspendLayout()
        CType(Me.pic_rail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_roadsHw_next
        '
        Me.btn_roadsHw_next.BackColor = System.Drawing.Color.White
        Me.btn_roadsHw_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_roadsHw_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_roadsHw_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_roadsHw_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_roadsHw_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_roadsHw_next.ButtonImageDisabled = CType(resources.GetObject("btn_roadsHw_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_roadsHw_next.ButtonImageDown = CType(resources.GetObject("btn_roadsHw_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_roadsHw_next.ButtonImageNormal = CType(resources.GetObject("btn_roadsHw_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_roadsHw_next.ButtonImageOver = CType(resources.GetObject("btn_roadsHw_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_roadsHw_next.ButtonShadowOffset = 0
        Me.btn_roadsHw_next.ButtonStyleIsImage = True
        Me.btn_roadsHw_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_roadsHw_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_roadsHw_next.IconImage = Nothing
        Me.btn_roadsHw_next.IconPaddingX = 0
        Me.btn_roadsHw_next.IconPaddingY = 0
        Me.btn_roadsHw_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.Medium
        Me.btn_roadsHw_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_roadsHw_next.ImagePaddingX = 0
        Me.btn_roadsHw_next.ImagePaddingY = 0
        Me.btn_roadsHw_next.Location = New System.Drawing.Point(378, 81)
        Me.btn_roadsHw_next.Name = "btn_roadsHw_next"
        Me.btn_roadsHw_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_roadsHw_next.SizeToLabel = False
        Me.btn_roadsHw_next.TabIndex = 116
        Me.btn_roadsHw_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_roadsHw_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_roadsHw_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_roadsHw_next.TextColorHover = System.Drawing.Color.White
        Me.btn_roadsHw_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_roadsHw_next.TextPaddingX = 0
        Me.btn_roadsHw_next.TextPaddingY = 0
        Me.btn_roadsHw_next.TextShadowOffset = 0
        '
        'pic_roadsHw
        '
        Me.pic_roadsHw.BackColor = System.Drawing.Color.White
        Me.pic_roadsHw.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_roadsHw.Image = CType(resources.GetObject("pic_roadsHw.Image"), System.Drawing.Image)
        Me.pic_roadsHw.Location = New System.Drawing.Point(292, 21)
        Me.pic_roadsHw.Name = "pic_roadsHw"
        Me.pic_roadsHw.Size = New System.Drawing.Size(105, 79)
        Me.pic_roadsHw.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_roadsHw.TabIndex = 115
        Me.pic_roadsHw.TabStop = False
        '
        'btn_roads_Previous
        '
        Me.btn_roads_Previous.BackColor = System.Drawing.Color.White
        Me.btn_roads_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_roads_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_roads_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_roads_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_roads_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_roads_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_roads_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_roads_Previous.ButtonImageDown = CType(resources.GetObject("btn_roads_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_roads_Previous.ButtonImageNormal = CType(resources.GetObject("btn_roads_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_roads_Previous.ButtonImageOver = CType(resources.GetObject("btn_roads_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_roads_Previous.ButtonShadowOffset = 0
        Me.btn_roads_Previous.ButtonStyleIsImage = True
        Me.btn_roads_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_roads_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_roads_Previous.IconImage = Nothing
        Me.btn_roads_Previous.IconPaddingX = 0
        Me.btn_roads_Previous.IconPaddingY = 0
        Me.btn_roads_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.Medium
        Me.btn_roads_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_roads_Previous.ImagePaddingX = 0
        Me.btn_roads_Previous.ImagePaddingY = 0
        Me.btn_roads_Previous.Location = New System.Drawing.Point(17, 81)
        Me.btn_roads_Previous.Name = "btn_roads_Previous"
        Me.btn_roads_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_roads_Previous.SizeToLabel = False
        Me.btn_roads_Previous.TabIndex = 114
        Me.btn_roads_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_roads_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_roads_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_roads_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_roads_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_roads_Previous.TextPaddingX = 0
        Me.btn_roads_Previous.TextPaddingY = 0
        Me.btn_roads_Previous.TextShadowOffset = 0
        '
        'btn_roads_next
        '
        Me.btn_roads_next.BackColor = System.Drawing.Color.White
        Me.btn_roads_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_roads_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_roads_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_roads_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_roads_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_roads_next.ButtonImageDisabled = CType(resources.GetObject("btn_roads_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_roads_next.ButtonImageDown = CType(resources.GetObject("btn_roads_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_roads_next.ButtonImageNormal = CType(resources.GetObject("btn_roads_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_roads_next.ButtonImageOver = CType(resources.GetObject("btn_roads_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_roads_next.ButtonShadowOffset = 0
        Me.btn_roads_next.ButtonStyleIsImage = True
        Me.btn_roads_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_roads_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_roads_next.IconImage = Nothing
        Me.btn_roads_next.IconPaddingX = 0
        Me.btn_roads_next.IconPaddingY = 0
        Me.btn_roads_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.Medium
        Me.btn_roads_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_roads_next.ImagePaddingX = 0
        Me.btn_roads_next.ImagePaddingY = 0
        Me.btn_roads_next.Location = New System.Drawing.Point(102, 81)
        Me.btn_roads_next.Name = "btn_roads_next"
        Me.btn_roads_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_roads_next.SizeToLabel = False
        Me.btn_roads_next.TabIndex = 113
        Me.btn_roads_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_roads_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_roads_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_roads_next.TextColorHover = System.Drawing.Color.White
        Me.btn_roads_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_roads_next.TextPaddingX = 0
        Me.btn_roads_next.TextPaddingY = 0
        Me.btn_roads_next.TextShadowOffset = 0
        '
        'lbl_halo
        '
        Me.lbl_halo.BackColor = System.Drawing.Color.Transparent
        Me.lbl_halo.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_halo.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl_halo.Location = New System.Drawing.Point(16, 4)
        Me.lbl_halo.Name = "lbl_halo"
        Me.lbl_halo.Size = New System.Drawing.Size(94, 17)
        Me.lbl_halo.TabIndex = 112
        Me.lbl_halo.Text = "Roads"
        '
        'pic_roads
        '
        Me.pic_roads.BackColor = System.Drawing.Color.White
        Me.pic_roads.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_roads.Image = CType(resources.GetObject("pic_roads.Image"), System.Drawing.Image)
        Me.pic_roads.Location = New System.Drawing.Point(16, 21)
        Me.pic_roads.Name = "pic_roads"
        Me.pic_roads.Size = New System.Drawing.Size(105, 79)
        Me.pic_roads.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_roads.TabIndex = 111
        Me.pic_roads.TabStop = False
        '
        'pnl_lights
        '
        Me.pnl_lights.BackColor = System.Drawing.Color.White
        Me.pnl_lights.BackgroundImage = CType(resources.GetObject("pnl_lights.BackgroundImage"), System.Drawing.Image)
        Me.pnl_lights.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_lights.Controls.Add(Me.btn_rail_menu)
        Me.pnl_lights.Controls.Add(Me.btn_roadsHw_Menu)
        Me.pnl_lights.Controls.Add(Me.btn_roads_menu)
        Me.pnl_lights.Controls.Add(Me.Label4)
        Me.pnl_lights.Controls.Add(Me.btn_rail_Previous)
        Me.pnl_lights.Controls.Add(Me.btn_rail_next)
        Me.pnl_lights.Controls.Add(Me.pic_rail)
        Me.pnl_lights.Controls.Add(Me.Label3)
        Me.pnl_lights.Controls.Add(Me.btn_roadsHw_Previous)
        Me.pnl_lights.Controls.Add(Me.btn_roadsHw_next)
        Me.pnl_lights.Controls.Add(Me.pic_roadsHw)
        Me.pnl_lights.Controls.Add(Me.btn_roads_Previous)
        Me.pnl_lights.Controls.Add(Me.btn_roads_next)
        Me.pnl_lights.Controls.Add(Me.lbl_halo)
        Me.pnl_lights.Controls.Add(Me.pic_roads)
        Me.pnl_lights.Location = New System.Drawing.Point(1, 34)
        Me.pnl_lights.Name = "pnl_lights"
        Me.pnl_lights.Size = New System.Drawing.Size(706, 135)
        Me.pnl_lights.TabIndex = 140
        '
        'btn_rail_menu
        '
        Me.btn_rail_menu.BackColor = System.Drawing.Color.White
        Me.btn_rail_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rail_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rail_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rail_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rail_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rail_menu.ButtonImageDisabled = CType(resources.GetObject("btn_rail_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rail_menu.ButtonImageDown = CType(resources.GetObject("btn_rail_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rail_menu.ButtonImageNormal = CType(resources.GetObject("btn_rail_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rail_menu.ButtonImageOver = CType(resources.GetObject("btn_rail_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rail_menu.ButtonShadowOffset = 0
        Me.btn_rail_menu.ButtonStyleIsImage = True
        Me.btn_rail_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rail_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rail_menu.IconImage = Nothing
        Me.btn_rail_menu.IconPaddingX = 0
        Me.btn_rail_menu.IconPaddingY = 0
        Me.btn_rail_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.Medium
        Me.btn_rail_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rail_menu.ImagePaddingX = 0
        Me.btn_rail_menu.ImagePaddingY = 0
        Me.btn_rail_menu.Location = New System.Drawing.Point(620, 103)
        Me.btn_rail_menu.Name = "btn_rail_menu"
        Me.btn_rail_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_rail_menu.SizeToLabel = False
        Me.btn_rail_menu.TabIndex = 148
        Me.btn_rail_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rail_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rail_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rail_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_rail_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rail_menu.TextPaddingX = 0
        Me.btn_rail_menu.TextPaddingY = 0
        Me.btn_rail_menu.TextShadowOffset = 0
        '
        'btn_roadsHw_Menu
        '
        Me.btn_roadsHw_Menu.BackColor = System.Drawing.Color.White
        Me.btn_roadsHw_Menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_roadsHw_Menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_roadsHw_Menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_roadsHw_Menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_roadsHw_Menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_roadsHw_Menu.ButtonImageDisabled = CType(resources.GetObject("btn_roadsHw_Menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_roadsHw_Menu.ButtonImageDown = CType(resources.GetObject("btn_roadsHw_Menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_roadsHw_Menu.ButtonImageNormal = CType(resources.GetObject("btn_roadsHw_Menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_roadsHw_Menu.ButtonImageOver = CType(resources.GetObject("btn_roadsHw_Menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_roadsHw_Menu.ButtonShadowOffset = 0
        Me.btn_roadsHw_Menu.ButtonStyleIsImage = True
        Me.btn_roadsHw_Menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_roadsHw_Menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_roadsHw_Menu.IconImage = Nothing
        Me.btn_roadsHw_Menu.IconPaddingX = 0
        Me.btn_roadsHw_Menu.IconPaddingY = 0
        Me.btn_roadsHw_Menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.Medium
        Me.btn_roadsHw_Menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_roadsHw_Menu.ImagePaddingX = 0
        Me.btn_roadsHw_Menu.ImagePaddingY = 0
        Me.btn_roadsHw_Menu.Location = New System.Drawing.Point(332, 103)
        Me.btn_roadsHw_Menu.Name = "btn_roadsHw_Menu"
        Me.btn_roadsHw_Menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_roadsHw_Menu.SizeToLabel = False
        Me.btn_roadsHw_Menu.TabIndex = 147
        Me.btn_roadsHw_Menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_roadsHw_Menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_roadsHw_Menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_roadsHw_Menu.TextColorHover = System.Drawing.Color.White
        Me.btn_roadsHw_Menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_roadsHw_Menu.TextPaddingX = 0
        Me.btn_roadsHw_Menu.TextPaddingY = 0
        Me.btn_roadsHw_Menu.TextShadowOffset = 0
        '
        'btn_roads_menu
        '
        Me.btn_roads_menu.BackColor = System.Drawing.Color.White
        Me.btn_roads_menu.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_roads_menu.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_roads_menu.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_roads_menu.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_roads_menu.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_roads_menu.ButtonImageDisabled = CType(resources.GetObject("btn_roads_menu.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_roads_menu.ButtonImageDown = CType(resources.GetObject("btn_roads_menu.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_roads_menu.ButtonImageNormal = CType(resources.GetObject("btn_roads_menu.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_roads_menu.ButtonImageOver = CType(resources.GetObject("btn_roads_menu.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_roads_menu.ButtonShadowOffset = 0
        Me.btn_roads_menu.ButtonStyleIsImage = True
        Me.btn_roads_menu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_roads_menu.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_roads_menu.IconImage = Nothing
        Me.btn_roads_menu.IconPaddingX = 0
        Me.btn_roads_menu.IconPaddingY = 0
        Me.btn_roads_menu.IconSize = HiFiSimControls.HiFiButton.IconSizes.Medium
        Me.btn_roads_menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_roads_menu.ImagePaddingX = 0
        Me.btn_roads_menu.ImagePaddingY = 0
        Me.btn_roads_menu.Location = New System.Drawing.Point(57, 103)
        Me.btn_roads_menu.Name = "btn_roads_menu"
        Me.btn_roads_menu.Size = New System.Drawing.Size(25, 25)
        Me.btn_roads_menu.SizeToLabel = False
        Me.btn_roads_menu.TabIndex = 146
        Me.btn_roads_menu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_roads_menu.TextColorDefault = System.Drawing.Color.Black
        Me.btn_roads_menu.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_roads_menu.TextColorHover = System.Drawing.Color.White
        Me.btn_roads_menu.TextColorNormal = System.Drawing.Color.Black
        Me.btn_roads_menu.TextPaddingX = 0
        Me.btn_roads_menu.TextPaddingY = 0
        Me.btn_roads_menu.TextShadowOffset = 0
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(578, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 17)
        Me.Label4.TabIndex = 122
        Me.Label4.Text = "Railways"
        '
        'btn_rail_Previous
        '
        Me.btn_rail_Previous.BackColor = System.Drawing.Color.White
        Me.btn_rail_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rail_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rail_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rail_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rail_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rail_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_rail_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rail_Previous.ButtonImageDown = CType(resources.GetObject("btn_rail_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rail_Previous.ButtonImageNormal = CType(resources.GetObject("btn_rail_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rail_Previous.ButtonImageOver = CType(resources.GetObject("btn_rail_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rail_Previous.ButtonShadowOffset = 0
        Me.btn_rail_Previous.ButtonStyleIsImage = True
        Me.btn_rail_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rail_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rail_Previous.IconImage = Nothing
        Me.btn_rail_Previous.IconPaddingX = 0
        Me.btn_rail_Previous.IconPaddingY = 0
        Me.btn_rail_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.Medium
        Me.btn_rail_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rail_Previous.ImagePaddingX = 0
        Me.btn_rail_Previous.ImagePaddingY = 0
        Me.btn_rail_Previous.Location = New System.Drawing.Point(579, 81)
        Me.btn_rail_Previous.Name = "btn_rail_Previous"
        Me.btn_rail_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_rail_Previous.SizeToLabel = False
        Me.btn_rail_Previous.TabIndex = 121
        Me.btn_rail_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rail_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rail_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rail_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_rail_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rail_Previous.TextPaddingX = 0
        Me.btn_rail_Previous.TextPaddingY = 0
        Me.btn_rail_Previous.TextShadowOffset = 0
        '
        'btn_rail_next
        '
        Me.btn_rail_next.BackColor = System.Drawing.Color.White
        Me.btn_rail_next.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rail_next.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_rail_next.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_rail_next.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_rail_next.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_rail_next.ButtonImageDisabled = CType(resources.GetObject("btn_rail_next.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_rail_next.ButtonImageDown = CType(resources.GetObject("btn_rail_next.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_rail_next.ButtonImageNormal = CType(resources.GetObject("btn_rail_next.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_rail_next.ButtonImageOver = CType(resources.GetObject("btn_rail_next.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_rail_next.ButtonShadowOffset = 0
        Me.btn_rail_next.ButtonStyleIsImage = True
        Me.btn_rail_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_rail_next.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rail_next.IconImage = Nothing
        Me.btn_rail_next.IconPaddingX = 0
        Me.btn_rail_next.IconPaddingY = 0
        Me.btn_rail_next.IconSize = HiFiSimControls.HiFiButton.IconSizes.Medium
        Me.btn_rail_next.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_rail_next.ImagePaddingX = 0
        Me.btn_rail_next.ImagePaddingY = 0
        Me.btn_rail_next.Location = New System.Drawing.Point(664, 81)
        Me.btn_rail_next.Name = "btn_rail_next"
        Me.btn_rail_next.Size = New System.Drawing.Size(18, 18)
        Me.btn_rail_next.SizeToLabel = False
        Me.btn_rail_next.TabIndex = 120
        Me.btn_rail_next.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_rail_next.TextColorDefault = System.Drawing.Color.Black
        Me.btn_rail_next.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_rail_next.TextColorHover = System.Drawing.Color.White
        Me.btn_rail_next.TextColorNormal = System.Drawing.Color.Black
        Me.btn_rail_next.TextPaddingX = 0
        Me.btn_rail_next.TextPaddingY = 0
        Me.btn_rail_next.TextShadowOffset = 0
        '
        'pic_rail
        '
        Me.pic_rail.BackColor = System.Drawing.Color.White
        Me.pic_rail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_rail.Image = CType(resources.GetObject("pic_rail.Image"), System.Drawing.Image)
        Me.pic_rail.Location = New System.Drawing.Point(578, 21)
        Me.pic_rail.Name = "pic_rail"
        Me.pic_rail.Size = New System.Drawing.Size(105, 79)
        Me.pic_rail.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_rail.TabIndex = 119
        Me.pic_rail.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(292, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 17)
        Me.Label3.TabIndex = 118
        Me.Label3.Text = "Roads Winter"
        '
        'btn_roadsHw_Previous
        '
        Me.btn_roadsHw_Previous.BackColor = System.Drawing.Color.White
        Me.btn_roadsHw_Previous.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_roadsHw_Previous.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_roadsHw_Previous.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_roadsHw_Previous.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_roadsHw_Previous.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_roadsHw_Previous.ButtonImageDisabled = CType(resources.GetObject("btn_roadsHw_Previous.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_roadsHw_Previous.ButtonImageDown = CType(resources.GetObject("btn_roadsHw_Previous.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_roadsHw_Previous.ButtonImageNormal = CType(resources.GetObject("btn_roadsHw_Previous.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_roadsHw_Previous.ButtonImageOver = CType(resources.GetObject("btn_roadsHw_Previous.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_roadsHw_Previous.ButtonShadowOffset = 0
        Me.btn_roadsHw_Previous.ButtonStyleIsImage = True
        Me.btn_roadsHw_Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_roadsHw_Previous.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_roadsHw_Previous.IconImage = Nothing
        Me.btn_roadsHw_Previous.IconPaddingX = 0
        Me.btn_roadsHw_Previous.IconPaddingY = 0
        Me.btn_roadsHw_Previous.IconSize = HiFiSimControls.HiFiButton.IconSizes.Medium
        Me.btn_roadsHw_Previous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_roadsHw_Previous.ImagePaddingX = 0
        Me.btn_roadsHw_Previous.ImagePaddingY = 0
        Me.btn_roadsHw_Previous.Location = New System.Drawing.Point(293, 81)
        Me.btn_roadsHw_Previous.Name = "btn_roadsHw_Previous"
        Me.btn_roadsHw_Previous.Size = New System.Drawing.Size(18, 18)
        Me.btn_roadsHw_Previous.SizeToLabel = False
        Me.btn_roadsHw_Previous.TabIndex = 117
        Me.btn_roadsHw_Previous.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_roadsHw_Previous.TextColorDefault = System.Drawing.Color.Black
        Me.btn_roadsHw_Previous.TextColorDisabled = System.Drawing.Color.Black
        Me.btn_roadsHw_Previous.TextColorHover = System.Drawing.Color.White
        Me.btn_roadsHw_Previous.TextColorNormal = System.Drawing.Color.Black
        Me.btn_roadsHw_Previous.TextPaddingX = 0
        Me.btn_roadsHw_Previous.TextPaddingY = 0
        Me.btn_roadsHw_Previous.TextShadowOffset = 0
        '
        'btn_HighwaysTab
        '
        Me.btn_HighwaysTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btn_HighwaysTab.ButtonColorDefault = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_HighwaysTab.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btn_HighwaysTab.ButtonColorHover = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.btn_HighwaysTab.ButtonColorNormal = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.btn_HighwaysTab.ButtonDefaultImage = CType(0, HiFiSimControls.HiFiButton.EmbeddedStruct)
        Me.btn_HighwaysTab.ButtonImageDisabled = CType(resources.GetObject("btn_HighwaysTab.ButtonImageDisabled"), System.Drawing.Bitmap)
        Me.btn_HighwaysTab.ButtonImageDown = CType(resources.GetObject("btn_HighwaysTab.ButtonImageDown"), System.Drawing.Bitmap)
        Me.btn_HighwaysTab.ButtonImageNormal = CType(resources.GetObject("btn_HighwaysTab.ButtonImageNormal"), System.Drawing.Bitmap)
        Me.btn_HighwaysTab.ButtonImageOver = CType(resources.GetObject("btn_HighwaysTab.ButtonImageOver"), System.Drawing.Bitmap)
        Me.btn_HighwaysTab.ButtonShadowOffset = 0
        Me.btn_HighwaysTab.ButtonStyleIsImage = True
        Me.btn_HighwaysTab.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_HighwaysTab.IconAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_HighwaysTab.IconImage = Nothing
        Me.btn_HighwaysTab.IconPaddingX = 0
        Me.btn_HighwaysTab.IconPaddingY = 0
        Me.btn_HighwaysTab.IconSize = HiFiSimControls.HiFiButton.IconSizes.Medium
        Me.btn_HighwaysTab.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_HighwaysTab.ImagePaddingX = 0
        Me.btn_HighwaysTab.ImagePaddingY = 0
        Me.btn_HighwaysTab.Location = New System.Drawing.Point(1, 0)
        Me.btn_HighwaysTab.Name = "btn_HighwaysTab"
        Me.btn_HighwaysTab.Size = New System.Drawing.Size(172, 35)
        Me.btn_HighwaysTab.SizeToLabel = False
        Me.btn_HighwaysTab.TabIndex = 138
        Me.btn_HighwaysTab.Text = "Road And Rail Textures"
        Me.btn_HighwaysTab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_HighwaysTab.TextColorDefault = System.Drawing.Color.White
        Me.btn_HighwaysTab.TextColorDisabled = System.Drawing.Color.White
        Me.btn_HighwaysTab.TextColorHover = System.Drawing.Color.White
        Me.btn_HighwaysTab.TextColorNormal = System.Drawing.Color.White
        Me.btn_HighwaysTab.TextPaddingX = 0
        Me.btn_HighwaysTab.TextPaddingY = 0
        Me.btn_HighwaysTab.TextShadowOffset = 0
        '
        'highways_control
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Controls.Add(Me.btn_HighwaysTab)
        Me.Controls.Add(Me.pnl_lights)
        Me.DoubleBuffered = True
        Me.Name = "highways_control"
        Me.Size = New System.Drawing.Size(709, 170)
        CType(Me.pic_roadsHw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_roads, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_lights.ResumeLayout(False)
        CType(Me.pic_rail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_roadsHw_next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_roadsHw As System.Windows.Forms.PictureBox
    Friend WithEvents btn_roads_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_roads_next As HiFiSimControls.HiFiButton
    Friend WithEvents lbl_halo As System.Windows.Forms.Label
    Friend WithEvents pic_roads As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_lights As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btn_rail_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_rail_next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_rail As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btn_roadsHw_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_HighwaysTab As HiFiSimControls.HiFiButton
    Friend WithEvents btn_rail_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_roadsHw_Menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_roads_menu As HiFiSimControls.HiFiButton
End Class
