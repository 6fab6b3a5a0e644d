Partial Class main_control
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_CurrSet = New System.Windows.Forms.Label()
        Me.btn_random = New HiFiSimControls.HiFiButton()
        Me.btn_create_backup_xml = New System.Windows.Forms.Button()
        Me.btn_SkyTab = New HiFiSimControls.HiFiButton()
        Me.btn_WaterTab = New HiFiSimControls.HiFiButton()
        Me.btn_RoadsTab = New HiFiSimControls.HiFiButton()
        Me.btn_OtherTab = New HiFiSimControls.HiFiButton()
        Me.pnl_skyTab = New System.Windows.Forms.Panel()
        Me.pnl_waterTab = New System.Windows.Forms.Panel()
        Me.pnl_miscTab = New System.Windows.Forms.Panel()
        Me.pnl_otherTab = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.picCirrus = New System.Windows.Forms.PictureBox()
        Me.lbl_cirrus = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.picCumulus = New System.Windows.Forms.PictureBox()
        Me.lbl_cumulus = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.picStratus = New System.Windows.Forms.PictureBox()
        Me.lbl_stratus = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.picWispy = New System.Windows.Forms.PictureBox()
        Me.lbl_wispy = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.picSun = New System.Windows.Forms.PictureBox()
        Me.lbl_sun = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.picMoon = New System.Windows.Forms.PictureBox()
        Me.lbl_moon = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.picSkyDawn = New System.Windows.Forms.PictureBox()
        Me.lbl_skyDawn = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.picSkyDay = New System.Windows.Forms.PictureBox()
        Me.lbl_skyDay = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.picSkyDusk = New System.Windows.Forms.PictureBox()
        Me.lbl_skyDusk = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.picSkyNight = New System.Windows.Forms.PictureBox()
        Me.lbl_skyNight = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.picLightning = New System.Windows.Forms.PictureBox()
        Me.lbl_lightning = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.picFlare = New System.Windows.Forms.PictureBox()
        Me.lbl_flare = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.picWaves = New System.Windows.Forms.PictureBox()
        Me.lbl_Waves = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.picReflection = New System.Windows.Forms.PictureBox()
        Me.lbl_Reflection = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.picInlandBlue = New System.Windows.Forms.PictureBox()
        Me.lbl_InlandBlue = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.picInlandBrown = New System.Windows.Forms.PictureBox()
        Me.lbl_InlandBrown = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.picOceanLow = New System.Windows.Forms.PictureBox()
        Me.lbl_OceanLow = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.picOceanMed = New System.Windows.Forms.PictureBox()
        Me.lbl_OceanMed = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.picOceanHigh = New System.Windows.Forms.PictureBox()
        Me.lbl_OceanHigh = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.picTropicalOceanLow = New System.Windows.Forms.PictureBox()
        Me.lbl_TropicalOceanLow = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.picTropicalOceanMed = New System.Windows.Forms.PictureBox()
        Me.lbl_TropicalOceanMed = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.picTropicalOceanHigh = New System.Windows.Forms.PictureBox()
        Me.lbl_TropicalOceanHigh = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.picRwyAsphalt = New System.Windows.Forms.PictureBox()
        Me.lbl_asphaltrwy = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.picTaxiAsphalt = New System.Windows.Forms.PictureBox()
        Me.lbl_asphalttwy = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.picRwyConcrete = New System.Windows.Forms.PictureBox()
        Me.lbl_concreterwy = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.picTaxiConcrete = New System.Windows.Forms.PictureBox()
        Me.lbl_concretetwy = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.picRwyMarkings = New System.Windows.Forms.PictureBox()
        Me.lbl_rwymarkings = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.picRwyBump = New System.Windows.Forms.PictureBox()
        Me.lbl_rwybump = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.picAptSigns = New System.Windows.Forms.PictureBox()
        Me.lbl_aptsigns = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.picAptClutters = New System.Windows.Forms.PictureBox()
        Me.lbl_aptclutter = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.picRoad = New System.Windows.Forms.PictureBox()
        Me.lbl_roads = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.picRoadHw = New System.Windows.Forms.PictureBox()
        Me.lbl_roadsHw = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.picRail = New System.Windows.Forms.PictureBox()
        Me.lbl_rail = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.picHalo = New System.Windows.Forms.PictureBox()
        Me.lbl_halo = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.picStrobe = New System.Windows.Forms.PictureBox()
        Me.lbl_strobe = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.picSpotlight = New System.Windows.Forms.PictureBox()
        Me.lbl_spot = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.picCockpitPrecip = New System.Windows.Forms.PictureBox()
        Me.lbl_cockpitPrecip = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.picExternalPrecip = New System.Windows.Forms.PictureBox()
        Me.lbl_externalPrecip = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.picThunderstorm = New System.Windows.Forms.PictureBox()
        Me.lbl_thunderstorms = New System.Windows.Forms.Label()
        Me.pnl_skyTab.SuspendLayout()
        Me.pnl_waterTab.SuspendLayout()
        Me.pnl_miscTab.SuspendLayout()
        Me.pnl_otherTab.SuspendLayout()
        CType(Me.picCirrus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCumulus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStratus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWispy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMoon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSkyDawn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSkyDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSkyDusk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSkyNight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLightning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFlare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWaves, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picReflection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picInlandBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picInlandBrown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOceanLow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOceanMed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOceanHigh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTropicalOceanLow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTropicalOceanMed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTropicalOceanHigh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRwyAsphalt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTaxiAsphalt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRwyConcrete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTaxiConcrete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRwyMarkings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRwyBump, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAptSigns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAptClutters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRoadHw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHalo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStrobe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSpotlight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCockpitPrecip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picExternalPrecip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picThunderstorm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_CurrSet
        '
        Me.lbl_CurrSet.Location = New System.Drawing.Point(10, 12)
        Me.lbl_CurrSet.Name = "lbl_CurrSet"
        Me.lbl_CurrSet.Size = New System.Drawing.Size(400, 18)
        Me.lbl_CurrSet.TabIndex = 0
        '
        'btn_random
        '
        Me.btn_random.Location = New System.Drawing.Point(415, 8)
        Me.btn_random.Name = "btn_random"
        Me.btn_random.Size = New System.Drawing.Size(110, 25)
        Me.btn_random.TabIndex = 1
        Me.btn_random.Text = "Random Set"
        '
        'btn_create_backup_xml
        '
        Me.btn_create_backup_xml.Location = New System.Drawing.Point(530, 8)
        Me.btn_create_backup_xml.Name = "btn_create_backup_xml"
        Me.btn_create_backup_xml.Size = New System.Drawing.Size(180, 25)
        Me.btn_create_backup_xml.TabIndex = 2
        Me.btn_create_backup_xml.Text = "Create Backup Xml"
        '
        'btn_SkyTab
        '
        Me.btn_SkyTab.Location = New System.Drawing.Point(10, 40)
        Me.btn_SkyTab.Name = "btn_SkyTab"
        Me.btn_SkyTab.Size = New System.Drawing.Size(130, 25)
        Me.btn_SkyTab.TabIndex = 3
        Me.btn_SkyTab.Text = "Sky"
        '
        'btn_WaterTab
        '
        Me.btn_WaterTab.Location = New System.Drawing.Point(145, 40)
        Me.btn_WaterTab.Name = "btn_WaterTab"
        Me.btn_WaterTab.Size = New System.Drawing.Size(130, 25)
        Me.btn_WaterTab.TabIndex = 4
        Me.btn_WaterTab.Text = "Water"
        '
        'btn_RoadsTab
        '
        Me.btn_RoadsTab.Location = New System.Drawing.Point(280, 40)
        Me.btn_RoadsTab.Name = "btn_RoadsTab"
        Me.btn_RoadsTab.Size = New System.Drawing.Size(130, 25)
        Me.btn_RoadsTab.TabIndex = 5
        Me.btn_RoadsTab.Text = "Airports / Roads"
        '
        'btn_OtherTab
        '
        Me.btn_OtherTab.Location = New System.Drawing.Point(415, 40)
        Me.btn_OtherTab.Name = "btn_OtherTab"
        Me.btn_OtherTab.Size = New System.Drawing.Size(130, 25)
        Me.btn_OtherTab.TabIndex = 6
        Me.btn_OtherTab.Text = "Lights / Sounds"
        '
        'pnl_skyTab
        '
        Me.pnl_skyTab.Controls.Add(Me.Label1)
        Me.pnl_skyTab.Controls.Add(Me.Label2)
        Me.pnl_skyTab.Controls.Add(Me.picCirrus)
        Me.pnl_skyTab.Controls.Add(Me.lbl_cirrus)
        Me.pnl_skyTab.Controls.Add(Me.Label3)
        Me.pnl_skyTab.Controls.Add(Me.picCumulus)
        Me.pnl_skyTab.Controls.Add(Me.lbl_cumulus)
        Me.pnl_skyTab.Controls.Add(Me.Label4)
        Me.pnl_skyTab.Controls.Add(Me.picStratus)
        Me.pnl_skyTab.Controls.Add(Me.lbl_stratus)
        Me.pnl_skyTab.Controls.Add(Me.Label5)
        Me.pnl_skyTab.Controls.Add(Me.picWispy)
        Me.pnl_skyTab.Controls.Add(Me.lbl_wispy)
        Me.pnl_skyTab.Controls.Add(Me.Label6)
        Me.pnl_skyTab.Controls.Add(Me.Label7)
        Me.pnl_skyTab.Controls.Add(Me.picSun)
        Me.pnl_skyTab.Controls.Add(Me.lbl_sun)
        Me.pnl_skyTab.Controls.Add(Me.Label8)
        Me.pnl_skyTab.Controls.Add(Me.picMoon)
        Me.pnl_skyTab.Controls.Add(Me.lbl_moon)
        Me.pnl_skyTab.Controls.Add(Me.Label9)
        Me.pnl_skyTab.Controls.Add(Me.Label10)
        Me.pnl_skyTab.Controls.Add(Me.picSkyDawn)
        Me.pnl_skyTab.Controls.Add(Me.lbl_skyDawn)
        Me.pnl_skyTab.Controls.Add(Me.Label11)
        Me.pnl_skyTab.Controls.Add(Me.picSkyDay)
        Me.pnl_skyTab.Controls.Add(Me.lbl_skyDay)
        Me.pnl_skyTab.Controls.Add(Me.Label12)
        Me.pnl_skyTab.Controls.Add(Me.picSkyDusk)
        Me.pnl_skyTab.Controls.Add(Me.lbl_skyDusk)
        Me.pnl_skyTab.Controls.Add(Me.Label13)
        Me.pnl_skyTab.Controls.Add(Me.picSkyNight)
        Me.pnl_skyTab.Controls.Add(Me.lbl_skyNight)
        Me.pnl_skyTab.Controls.Add(Me.Label14)
        Me.pnl_skyTab.Controls.Add(Me.Label15)
        Me.pnl_skyTab.Controls.Add(Me.picLightning)
        Me.pnl_skyTab.Controls.Add(Me.lbl_lightning)
        Me.pnl_skyTab.Controls.Add(Me.Label16)
        Me.pnl_skyTab.Controls.Add(Me.picFlare)
        Me.pnl_skyTab.Controls.Add(Me.lbl_flare)
        Me.pnl_skyTab.Location = New System.Drawing.Point(10, 75)
        Me.pnl_skyTab.Name = "pnl_skyTab"
        Me.pnl_skyTab.Size = New System.Drawing.Size(700, 490)
        Me.pnl_skyTab.TabIndex = 7
        '
        'pnl_waterTab
        '
        Me.pnl_waterTab.Controls.Add(Me.Label17)
        Me.pnl_waterTab.Controls.Add(Me.Label18)
        Me.pnl_waterTab.Controls.Add(Me.picWaves)
        Me.pnl_waterTab.Controls.Add(Me.lbl_Waves)
        Me.pnl_waterTab.Controls.Add(Me.Label19)
        Me.pnl_waterTab.Controls.Add(Me.picReflection)
        Me.pnl_waterTab.Controls.Add(Me.lbl_Reflection)
        Me.pnl_waterTab.Controls.Add(Me.Label20)
        Me.pnl_waterTab.Controls.Add(Me.picInlandBlue)
        Me.pnl_waterTab.Controls.Add(Me.lbl_InlandBlue)
        Me.pnl_waterTab.Controls.Add(Me.Label21)
        Me.pnl_waterTab.Controls.Add(Me.picInlandBrown)
        Me.pnl_waterTab.Controls.Add(Me.lbl_InlandBrown)
        Me.pnl_waterTab.Controls.Add(Me.Label22)
        Me.pnl_waterTab.Controls.Add(Me.picOceanLow)
        Me.pnl_waterTab.Controls.Add(Me.lbl_OceanLow)
        Me.pnl_waterTab.Controls.Add(Me.Label23)
        Me.pnl_waterTab.Controls.Add(Me.picOceanMed)
        Me.pnl_waterTab.Controls.Add(Me.lbl_OceanMed)
        Me.pnl_waterTab.Controls.Add(Me.Label24)
        Me.pnl_waterTab.Controls.Add(Me.picOceanHigh)
        Me.pnl_waterTab.Controls.Add(Me.lbl_OceanHigh)
        Me.pnl_waterTab.Controls.Add(Me.Label25)
        Me.pnl_waterTab.Controls.Add(Me.picTropicalOceanLow)
        Me.pnl_waterTab.Controls.Add(Me.lbl_TropicalOceanLow)
        Me.pnl_waterTab.Controls.Add(Me.Label26)
        Me.pnl_waterTab.Controls.Add(Me.picTropicalOceanMed)
        Me.pnl_waterTab.Controls.Add(Me.lbl_TropicalOceanMed)
        Me.pnl_waterTab.Controls.Add(Me.Label27)
        Me.pnl_waterTab.Controls.Add(Me.picTropicalOceanHigh)
        Me.pnl_waterTab.Controls.Add(Me.lbl_TropicalOceanHigh)
        Me.pnl_waterTab.Location = New System.Drawing.Point(10, 75)
        Me.pnl_waterTab.Name = "pnl_waterTab"
        Me.pnl_waterTab.Size = New System.Drawing.Size(700, 490)
        Me.pnl_waterTab.TabIndex = 8
        '
        'pnl_miscTab
        '
        Me.pnl_miscTab.Controls.Add(Me.Label28)
        Me.pnl_miscTab.Controls.Add(Me.Label29)
        Me.pnl_miscTab.Controls.Add(Me.picRwyAsphalt)
        Me.pnl_miscTab.Controls.Add(Me.lbl_asphaltrwy)
        Me.pnl_miscTab.Controls.Add(Me.Label30)
        Me.pnl_miscTab.Controls.Add(Me.picTaxiAsphalt)
        Me.pnl_miscTab.Controls.Add(Me.lbl_asphalttwy)
        Me.pnl_miscTab.Controls.Add(Me.Label31)
        Me.pnl_miscTab.Controls.Add(Me.picRwyConcrete)
        Me.pnl_miscTab.Controls.Add(Me.lbl_concreterwy)
        Me.pnl_miscTab.Controls.Add(Me.Label32)
        Me.pnl_miscTab.Controls.Add(Me.picTaxiConcrete)
        Me.pnl_miscTab.Controls.Add(Me.lbl_concretetwy)
        Me.pnl_miscTab.Controls.Add(Me.Label33)
        Me.pnl_miscTab.Controls.Add(Me.picRwyMarkings)
        Me.pnl_miscTab.Controls.Add(Me.lbl_rwymarkings)
        Me.pnl_miscTab.Controls.Add(Me.Label34)
        Me.pnl_miscTab.Controls.Add(Me.picRwyBump)
        Me.pnl_miscTab.Controls.Add(Me.lbl_rwybump)
        Me.pnl_miscTab.Controls.Add(Me.Label35)
        Me.pnl_miscTab.Controls.Add(Me.picAptSigns)
        Me.pnl_miscTab.Controls.Add(Me.lbl_aptsigns)
        Me.pnl_miscTab.Controls.Add(Me.Label36)
        Me.pnl_miscTab.Controls.Add(Me.picAptClutters)
        Me.pnl_miscTab.Controls.Add(Me.lbl_aptclutter)
        Me.pnl_miscTab.Controls.Add(Me.Label37)
        Me.pnl_miscTab.Controls.Add(Me.Label40)
        Me.pnl_miscTab.Controls.Add(Me.picRoad)
        Me.pnl_miscTab.Controls.Add(Me.lbl_roads)
        Me.pnl_miscTab.Controls.Add(Me.Label41)
        Me.pnl_miscTab.Controls.Add(Me.picRoadHw)
        Me.pnl_miscTab.Controls.Add(Me.lbl_roadsHw)
        Me.pnl_miscTab.Controls.Add(Me.Label42)
        Me.pnl_miscTab.Controls.Add(Me.picRail)
        Me.pnl_miscTab.Controls.Add(Me.lbl_rail)
        Me.pnl_miscTab.Location = New System.Drawing.Point(10, 75)
        Me.pnl_miscTab.Name = "pnl_miscTab"
        Me.pnl_miscTab.Size = New System.Drawing.Size(700, 490)
        Me.pnl_miscTab.TabIndex = 9
        '
        'pnl_otherTab
        '
        Me.pnl_otherTab.Controls.Add(Me.Label43)
        Me.pnl_otherTab.Controls.Add(Me.Label44)
        Me.pnl_otherTab.Controls.Add(Me.picHalo)
        Me.pnl_otherTab.Controls.Add(Me.lbl_halo)
        Me.pnl_otherTab.Controls.Add(Me.Label45)
        Me.pnl_otherTab.Controls.Add(Me.picStrobe)
        Me.pnl_otherTab.Controls.Add(Me.lbl_strobe)
        Me.pnl_otherTab.Controls.Add(Me.Label46)
        Me.pnl_otherTab.Controls.Add(Me.picSpotlight)
        Me.pnl_otherTab.Controls.Add(Me.lbl_spot)
        Me.pnl_otherTab.Controls.Add(Me.Label47)
        Me.pnl_otherTab.Controls.Add(Me.Label48)
        Me.pnl_otherTab.Controls.Add(Me.picCockpitPrecip)
        Me.pnl_otherTab.Controls.Add(Me.lbl_cockpitPrecip)
        Me.pnl_otherTab.Controls.Add(Me.Label49)
        Me.pnl_otherTab.Controls.Add(Me.picExternalPrecip)
        Me.pnl_otherTab.Controls.Add(Me.lbl_externalPrecip)
        Me.pnl_otherTab.Controls.Add(Me.Label61)
        Me.pnl_otherTab.Controls.Add(Me.picThunderstorm)
        Me.pnl_otherTab.Controls.Add(Me.lbl_thunderstorms)
        Me.pnl_otherTab.Location = New System.Drawing.Point(10, 75)
        Me.pnl_otherTab.Name = "pnl_otherTab"
        Me.pnl_otherTab.Size = New System.Drawing.Size(700, 490)
        Me.pnl_otherTab.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(5, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(455, 18)
        Me.Label1.Text = "Clouds"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(5, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 16)
        Me.Label2.Text = "Cirrus"
        '
        'picCirrus
        '
        Me.picCirrus.Location = New System.Drawing.Point(5, 43)
        Me.picCirrus.Name = "picCirrus"
        Me.picCirrus.Size = New System.Drawing.Size(100, 75)
        Me.picCirrus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCirrus.TabStop = False
        '
        'lbl_cirrus
        '
        Me.lbl_cirrus.Location = New System.Drawing.Point(5, 120)
        Me.lbl_cirrus.Name = "lbl_cirrus"
        Me.lbl_cirrus.Size = New System.Drawing.Size(110, 16)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(120, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 16)
        Me.Label3.Text = "Cumulus"
        '
        'picCumulus
        '
        Me.picCumulus.Location = New System.Drawing.Point(120, 43)
        Me.picCumulus.Name = "picCumulus"
        Me.picCumulus.Size = New System.Drawing.Size(100, 75)
        Me.picCumulus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCumulus.TabStop = False
        '
        'lbl_cumulus
        '
        Me.lbl_cumulus.Location = New System.Drawing.Point(120, 120)
        Me.lbl_cumulus.Name = "lbl_cumulus"
        Me.lbl_cumulus.Size = New System.Drawing.Size(110, 16)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(235, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 16)
        Me.Label4.Text = "Stratus"
        '
        'picStratus
        '
        Me.picStratus.Location = New System.Drawing.Point(235, 43)
        Me.picStratus.Name = "picStratus"
        Me.picStratus.Size = New System.Drawing.Size(100, 75)
        Me.picStratus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStratus.TabStop = False
        '
        'lbl_stratus
        '
        Me.lbl_stratus.Location = New System.Drawing.Point(235, 120)
        Me.lbl_stratus.Name = "lbl_stratus"
        Me.lbl_stratus.Size = New System.Drawing.Size(110, 16)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(350, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 16)
        Me.Label5.Text = "Wispy"
        '
        'picWispy
        '
        Me.picWispy.Location = New System.Drawing.Point(350, 43)
        Me.picWispy.Name = "picWispy"
        Me.picWispy.Size = New System.Drawing.Size(100, 75)
        Me.picWispy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWispy.TabStop = False
        '
        'lbl_wispy
        '
        Me.lbl_wispy.Location = New System.Drawing.Point(350, 120)
        Me.lbl_wispy.Name = "lbl_wispy"
        Me.lbl_wispy.Size = New System.Drawing.Size(110, 16)
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(465, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(225, 18)
        Me.Label6.Text = "Sun And Moon"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(465, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 16)
        Me.Label7.Text = "Sun"
        '
        'picSun
        '
        Me.picSun.Location = New System.Drawing.Point(465, 43)
        Me.picSun.Name = "picSun"
        Me.picSun.Size = New System.Drawing.Size(100, 75)
        Me.picSun.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSun.TabStop = False
        '
        'lbl_sun
        '
        Me.lbl_sun.Location = New System.Drawing.Point(465, 120)
        Me.lbl_sun.Name = "lbl_sun"
        Me.lbl_sun.Size = New System.Drawing.Size(110, 16)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(580, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 16)
        Me.Label8.Text = "Moon"
        '
        'picMoon
        '
        Me.picMoon.Location = New System.Drawing.Point(580, 43)
        Me.picMoon.Name = "picMoon"
        Me.picMoon.Size = New System.Drawing.Size(100, 75)
        Me.picMoon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMoon.TabStop = False
        '
        'lbl_moon
        '
        Me.lbl_moon.Location = New System.Drawing.Point(580, 120)
        Me.lbl_moon.Name = "lbl_moon"
        Me.lbl_moon.Size = New System.Drawing.Size(110, 16)
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(5, 155)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(455, 18)
        Me.Label9.Text = "Sky"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(5, 175)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 16)
        Me.Label10.Text = "Dawn"
        '
        'picSkyDawn
        '
        Me.picSkyDawn.Location = New System.Drawing.Point(5, 193)
        Me.picSkyDawn.Name = "picSkyDawn"
        Me.picSkyDawn.Size = New System.Drawing.Size(100, 75)
        Me.picSkyDawn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSkyDawn.TabStop = False
        '
        'lbl_skyDawn
        '
        Me.lbl_skyDawn.Location = New System.Drawing.Point(5, 270)
        Me.lbl_skyDawn.Name = "lbl_skyDawn"
        Me.lbl_skyDawn.Size = New System.Drawing.Size(110, 16)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(120, 175)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 16)
        Me.Label11.Text = "Day"
        '
        'picSkyDay
        '
        Me.picSkyDay.Location = New System.Drawing.Point(120, 193)
        Me.picSkyDay.Name = "picSkyDay"
        Me.picSkyDay.Size = New System.Drawing.Size(100, 75)
        Me.picSkyDay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSkyDay.TabStop = False
        '
        'lbl_skyDay
        '
        Me.lbl_skyDay.Location = New System.Drawing.Point(120, 270)
        Me.lbl_skyDay.Name = "lbl_skyDay"
        Me.lbl_skyDay.Size = New System.Drawing.Size(110, 16)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(235, 175)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 16)
        Me.Label12.Text = "Dusk"
        '
        'picSkyDusk
        '
        Me.picSkyDusk.Location = New System.Drawing.Point(235, 193)
        Me.picSkyDusk.Name = "picSkyDusk"
        Me.picSkyDusk.Size = New System.Drawing.Size(100, 75)
        Me.picSkyDusk.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSkyDusk.TabStop = False
        '
        'lbl_skyDusk
        '
        Me.lbl_skyDusk.Location = New System.Drawing.Point(235, 270)
        Me.lbl_skyDusk.Name = "lbl_skyDusk"
        Me.lbl_skyDusk.Size = New System.Drawing.Size(110, 16)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(350, 175)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 16)
        Me.Label13.Text = "Night"
        '
        'picSkyNight
        '
        Me.picSkyNight.Location = New System.Drawing.Point(350, 193)
        Me.picSkyNight.Name = "picSkyNight"
        Me.picSkyNight.Size = New System.Drawing.Size(100, 75)
        Me.picSkyNight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSkyNight.TabStop = False
        '
        'lbl_skyNight
        '
        Me.lbl_skyNight.Location = New System.Drawing.Point(350, 270)
        Me.lbl_skyNight.Name = "lbl_skyNight"
        Me.lbl_skyNight.Size = New System.Drawing.Size(110, 16)
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(465, 155)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(225, 18)
        Me.Label14.Text = "Lightning And Flare"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(465, 175)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 16)
        Me.Label15.Text = "Lightning"
        '
        'picLightning
        '
        Me.picLightning.Location = New System.Drawing.Point(465, 193)
        Me.picLightning.Name = "picLightning"
        Me.picLightning.Size = New System.Drawing.Size(100, 75)
        Me.picLightning.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLightning.TabStop = False
        '
        'lbl_lightning
        '
        Me.lbl_lightning.Location = New System.Drawing.Point(465, 270)
        Me.lbl_lightning.Name = "lbl_lightning"
        Me.lbl_lightning.Size = New System.Drawing.Size(110, 16)
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(580, 175)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 16)
        Me.Label16.Text = "Flare"
        '
        'picFlare
        '
        Me.picFlare.Location = New System.Drawing.Point(580, 193)
        Me.picFlare.Name = "picFlare"
        Me.picFlare.Size = New System.Drawing.Size(100, 75)
        Me.picFlare.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFlare.TabStop = False
        '
        'lbl_flare
        '
        Me.lbl_flare.Location = New System.Drawing.Point(580, 270)
        Me.lbl_flare.Name = "lbl_flare"
        Me.lbl_flare.Size = New System.Drawing.Size(110, 16)
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(5, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(685, 18)
        Me.Label17.Text = "Water"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(5, 25)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(110, 16)
        Me.Label18.Text = "Waves"
        '
        'picWaves
        '
        Me.picWaves.Location = New System.Drawing.Point(5, 43)
        Me.picWaves.Name = "picWaves"
        Me.picWaves.Size = New System.Drawing.Size(100, 75)
        Me.picWaves.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWaves.TabStop = False
        '
        'lbl_Waves
        '
        Me.lbl_Waves.Location = New System.Drawing.Point(5, 120)
        Me.lbl_Waves.Name = "lbl_Waves"
        Me.lbl_Waves.Size = New System.Drawing.Size(110, 16)
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(120, 25)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(110, 16)
        Me.Label19.Text = "Reflection"
        '
        'picReflection
        '
        Me.picReflection.Location = New System.Drawing.Point(120, 43)
        Me.picReflection.Name = "picReflection"
        Me.picReflection.Size = New System.Drawing.Size(100, 75)
        Me.picReflection.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picReflection.TabStop = False
        '
        'lbl_Reflection
        '
        Me.lbl_Reflection.Location = New System.Drawing.Point(120, 120)
        Me.lbl_Reflection.Name = "lbl_Reflection"
        Me.lbl_Reflection.Size = New System.Drawing.Size(110, 16)
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(235, 25)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 16)
        Me.Label20.Text = "Inland Blue"
        '
        'picInlandBlue
        '
        Me.picInlandBlue.Location = New System.Drawing.Point(235, 43)
        Me.picInlandBlue.Name = "picInlandBlue"
        Me.picInlandBlue.Size = New System.Drawing.Size(100, 75)
        Me.picInlandBlue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picInlandBlue.TabStop = False
        '
        'lbl_InlandBlue
        '
        Me.lbl_InlandBlue.Location = New System.Drawing.Point(235, 120)
        Me.lbl_InlandBlue.Name = "lbl_InlandBlue"
        Me.lbl_InlandBlue.Size = New System.Drawing.Size(110, 16)
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(350, 25)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(110, 16)
        Me.Label21.Text = "Inland Brown"
        '
        'picInlandBrown
        '
        Me.picInlandBrown.Location = New System.Drawing.Point(350, 43)
        Me.picInlandBrown.Name = "picInlandBrown"
        Me.picInlandBrown.Size = New System.Drawing.Size(100, 75)
        Me.picInlandBrown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picInlandBrown.TabStop = False
        '
        'lbl_InlandBrown
        '
        Me.lbl_InlandBrown.Location = New System.Drawing.Point(350, 120)
        Me.lbl_InlandBrown.Name = "lbl_InlandBrown"
        Me.lbl_InlandBrown.Size = New System.Drawing.Size(110, 16)
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(465, 25)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(110, 16)
        Me.Label22.Text = "Ocean Low"
        '
        'picOceanLow
        '
        Me.picOceanLow.Location = New System.Drawing.Point(465, 43)
        Me.picOceanLow.Name = "picOceanLow"
        Me.picOceanLow.Size = New System.Drawing.Size(100, 75)
        Me.picOceanLow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOceanLow.TabStop = False
        '
        'lbl_OceanLow
        '
        Me.lbl_OceanLow.Location = New System.Drawing.Point(465, 120)
        Me.lbl_OceanLow.Name = "lbl_OceanLow"
        Me.lbl_OceanLow.Size = New System.Drawing.Size(110, 16)
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(580, 25)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(110, 16)
        Me.Label23.Text = "Ocean Medium"
        '
        'picOceanMed
        '
        Me.picOceanMed.Location = New System.Drawing.Point(580, 43)
        Me.picOceanMed.Name = "picOceanMed"
        Me.picOceanMed.Size = New System.Drawing.Size(100, 75)
        Me.picOceanMed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOceanMed.TabStop = False
        '
        'lbl_OceanMed
        '
        Me.lbl_OceanMed.Location = New System.Drawing.Point(580, 120)
        Me.lbl_OceanMed.Name = "lbl_OceanMed"
        Me.lbl_OceanMed.Size = New System.Drawing.Size(110, 16)
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(5, 175)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(110, 16)
        Me.Label24.Text = "Ocean High"
        '
        'picOceanHigh
        '
        Me.picOceanHigh.Location = New System.Drawing.Point(5, 193)
        Me.picOceanHigh.Name = "picOceanHigh"
        Me.picOceanHigh.Size = New System.Drawing.Size(100, 75)
        Me.picOceanHigh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOceanHigh.TabStop = False
        '
        'lbl_OceanHigh
        '
        Me.lbl_OceanHigh.Location = New System.Drawing.Point(5, 270)
        Me.lbl_OceanHigh.Name = "lbl_OceanHigh"
        Me.lbl_OceanHigh.Size = New System.Drawing.Size(110, 16)
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(120, 175)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(110, 16)
        Me.Label25.Text = "Tropical Ocean Low"
        '
        'picTropicalOceanLow
        '
        Me.picTropicalOceanLow.Location = New System.Drawing.Point(120, 193)
        Me.picTropicalOceanLow.Name = "picTropicalOceanLow"
        Me.picTropicalOceanLow.Size = New System.Drawing.Size(100, 75)
        Me.picTropicalOceanLow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTropicalOceanLow.TabStop = False
        '
        'lbl_TropicalOceanLow
        '
        Me.lbl_TropicalOceanLow.Location = New System.Drawing.Point(120, 270)
        Me.lbl_TropicalOceanLow.Name = "lbl_TropicalOceanLow"
        Me.lbl_TropicalOceanLow.Size = New System.Drawing.Size(110, 16)
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(235, 175)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(110, 16)
        Me.Label26.Text = "Tropical Ocean Med"
        '
        'picTropicalOceanMed
        '
        Me.picTropicalOceanMed.Location = New System.Drawing.Point(235, 193)
        Me.picTropicalOceanMed.Name = "picTropicalOceanMed"
        Me.picTropicalOceanMed.Size = New System.Drawing.Size(100, 75)
        Me.picTropicalOceanMed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTropicalOceanMed.TabStop = False
        '
        'lbl_TropicalOceanMed
        '
        Me.lbl_TropicalOceanMed.Location = New System.Drawing.Point(235, 270)
        Me.lbl_TropicalOceanMed.Name = "lbl_TropicalOceanMed"
        Me.lbl_TropicalOceanMed.Size = New System.Drawing.Size(110, 16)
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(350, 175)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(110, 16)
        Me.Label27.Text = "Tropical Ocean High"
        '
        'picTropicalOceanHigh
        '
        Me.picTropicalOceanHigh.Location = New System.Drawing.Point(350, 193)
        Me.picTropicalOceanHigh.Name = "picTropicalOceanHigh"
        Me.picTropicalOceanHigh.Size = New System.Drawing.Size(100, 75)
        Me.picTropicalOceanHigh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTropicalOceanHigh.TabStop = False
        '
        'lbl_TropicalOceanHigh
        '
        Me.lbl_TropicalOceanHigh.Location = New System.Drawing.Point(350, 270)
        Me.lbl_TropicalOceanHigh.Name = "lbl_TropicalOceanHigh"
        Me.lbl_TropicalOceanHigh.Size = New System.Drawing.Size(110, 16)
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(5, 5)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(685, 18)
        Me.Label28.Text = "Airports"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(5, 25)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(110, 16)
        Me.Label29.Text = "Asphalt Runway"
        '
        'picRwyAsphalt
        '
        Me.picRwyAsphalt.Location = New System.Drawing.Point(5, 43)
        Me.picRwyAsphalt.Name = "picRwyAsphalt"
        Me.picRwyAsphalt.Size = New System.Drawing.Size(100, 75)
        Me.picRwyAsphalt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRwyAsphalt.TabStop = False
        '
        'lbl_asphaltrwy
        '
        Me.lbl_asphaltrwy.Location = New System.Drawing.Point(5, 120)
        Me.lbl_asphaltrwy.Name = "lbl_asphaltrwy"
        Me.lbl_asphaltrwy.Size = New System.Drawing.Size(110, 16)
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(120, 25)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(110, 16)
        Me.Label30.Text = "Asphalt Taxiway"
        '
        'picTaxiAsphalt
        '
        Me.picTaxiAsphalt.Location = New System.Drawing.Point(120, 43)
        Me.picTaxiAsphalt.Name = "picTaxiAsphalt"
        Me.picTaxiAsphalt.Size = New System.Drawing.Size(100, 75)
        Me.picTaxiAsphalt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTaxiAsphalt.TabStop = False
        '
        'lbl_asphalttwy
        '
        Me.lbl_asphalttwy.Location = New System.Drawing.Point(120, 120)
        Me.lbl_asphalttwy.Name = "lbl_asphalttwy"
        Me.lbl_asphalttwy.Size = New System.Drawing.Size(110, 16)
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(235, 25)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(110, 16)
        Me.Label31.Text = "Concrete Runway"
        '
        'picRwyConcrete
        '
        Me.picRwyConcrete.Location = New System.Drawing.Point(235, 43)
        Me.picRwyConcrete.Name = "picRwyConcrete"
        Me.picRwyConcrete.Size = New System.Drawing.Size(100, 75)
        Me.picRwyConcrete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRwyConcrete.TabStop = False
        '
        'lbl_concreterwy
        '
        Me.lbl_concreterwy.Location = New System.Drawing.Point(235, 120)
        Me.lbl_concreterwy.Name = "lbl_concreterwy"
        Me.lbl_concreterwy.Size = New System.Drawing.Size(110, 16)
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(350, 25)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(110, 16)
        Me.Label32.Text = "Concrete Taxiway"
        '
        'picTaxiConcrete
        '
        Me.picTaxiConcrete.Location = New System.Drawing.Point(350, 43)
        Me.picTaxiConcrete.Name = "picTaxiConcrete"
        Me.picTaxiConcrete.Size = New System.Drawing.Size(100, 75)
        Me.picTaxiConcrete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTaxiConcrete.TabStop = False
        '
        'lbl_concretetwy
        '
        Me.lbl_concretetwy.Location = New System.Drawing.Point(350, 120)
        Me.lbl_concretetwy.Name = "lbl_concretetwy"
        Me.lbl_concretetwy.Size = New System.Drawing.Size(110, 16)
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(465, 25)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(110, 16)
        Me.Label33.Text = "Runway Markings"
        '
        'picRwyMarkings
        '
        Me.picRwyMarkings.Location = New System.Drawing.Point(465, 43)
        Me.picRwyMarkings.Name = "picRwyMarkings"
        Me.picRwyMarkings.Size = New System.Drawing.Size(100, 75)
        Me.picRwyMarkings.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRwyMarkings.TabStop = False
        '
        'lbl_rwymarkings
        '
        Me.lbl_rwymarkings.Location = New System.Drawing.Point(465, 120)
        Me.lbl_rwymarkings.Name = "lbl_rwymarkings"
        Me.lbl_rwymarkings.Size = New System.Drawing.Size(110, 16)
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(580, 25)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(110, 16)
        Me.Label34.Text = "Runway Bump"
        '
        'picRwyBump
        '
        Me.picRwyBump.Location = New System.Drawing.Point(580, 43)
        Me.picRwyBump.Name = "picRwyBump"
        Me.picRwyBump.Size = New System.Drawing.Size(100, 75)
        Me.picRwyBump.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRwyBump.TabStop = False
        '
        'lbl_rwybump
        '
        Me.lbl_rwybump.Location = New System.Drawing.Point(580, 120)
        Me.lbl_rwybump.Name = "lbl_rwybump"
        Me.lbl_rwybump.Size = New System.Drawing.Size(110, 16)
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(5, 175)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(110, 16)
        Me.Label35.Text = "Airport Signs"
        '
        'picAptSigns
        '
        Me.picAptSigns.Location = New System.Drawing.Point(5, 193)
        Me.picAptSigns.Name = "picAptSigns"
        Me.picAptSigns.Size = New System.Drawing.Size(100, 75)
        Me.picAptSigns.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picAptSigns.TabStop = False
        '
        'lbl_aptsigns
        '
        Me.lbl_aptsigns.Location = New System.Drawing.Point(5, 270)
        Me.lbl_aptsigns.Name = "lbl_aptsigns"
        Me.lbl_aptsigns.Size = New System.Drawing.Size(110, 16)
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(120, 175)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(110, 16)
        Me.Label36.Text = "Airport Clutter"
        '
        'picAptClutters
        '
        Me.picAptClutters.Location = New System.Drawing.Point(120, 193)
        Me.picAptClutters.Name = "picAptClutters"
        Me.picAptClutters.Size = New System.Drawing.Size(100, 75)
        Me.picAptClutters.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picAptClutters.TabStop = False
        '
        'lbl_aptclutter
        '
        Me.lbl_aptclutter.Location = New System.Drawing.Point(120, 270)
        Me.lbl_aptclutter.Name = "lbl_aptclutter"
        Me.lbl_aptclutter.Size = New System.Drawing.Size(110, 16)
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label37.Location = New System.Drawing.Point(235, 155)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(340, 18)
        Me.Label37.Text = "Roads And Rail"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(235, 175)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(110, 16)
        Me.Label40.Text = "Roads"
        '
        'picRoad
        '
        Me.picRoad.Location = New System.Drawing.Point(235, 193)
        Me.picRoad.Name = "picRoad"
        Me.picRoad.Size = New System.Drawing.Size(100, 75)
        Me.picRoad.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRoad.TabStop = False
        '
        'lbl_roads
        '
        Me.lbl_roads.Location = New System.Drawing.Point(235, 270)
        Me.lbl_roads.Name = "lbl_roads"
        Me.lbl_roads.Size = New System.Drawing.Size(110, 16)
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(350, 175)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(110, 16)
        Me.Label41.Text = "Roads (Winter)"
        '
        'picRoadHw
        '
        Me.picRoadHw.Location = New System.Drawing.Point(350, 193)
        Me.picRoadHw.Name = "picRoadHw"
        Me.picRoadHw.Size = New System.Drawing.Size(100, 75)
        Me.picRoadHw.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRoadHw.TabStop = False
        '
        'lbl_roadsHw
        '
        Me.lbl_roadsHw.Location = New System.Drawing.Point(350, 270)
        Me.lbl_roadsHw.Name = "lbl_roadsHw"
        Me.lbl_roadsHw.Size = New System.Drawing.Size(110, 16)
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(465, 175)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(110, 16)
        Me.Label42.Text = "Railroads"
        '
        'picRail
        '
        Me.picRail.Location = New System.Drawing.Point(465, 193)
        Me.picRail.Name = "picRail"
        Me.picRail.Size = New System.Drawing.Size(100, 75)
        Me.picRail.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRail.TabStop = False
        '
        'lbl_rail
        '
        Me.lbl_rail.Location = New System.Drawing.Point(465, 270)
        Me.lbl_rail.Name = "lbl_rail"
        Me.lbl_rail.Size = New System.Drawing.Size(110, 16)
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label43.Location = New System.Drawing.Point(5, 5)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(340, 18)
        Me.Label43.Text = "Lights"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(5, 25)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(110, 16)
        Me.Label44.Text = "Runway Lights"
        '
        'picHalo
        '
        Me.picHalo.Location = New System.Drawing.Point(5, 43)
        Me.picHalo.Name = "picHalo"
        Me.picHalo.Size = New System.Drawing.Size(100, 75)
        Me.picHalo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picHalo.TabStop = False
        '
        'lbl_halo
        '
        Me.lbl_halo.Location = New System.Drawing.Point(5, 120)
        Me.lbl_halo.Name = "lbl_halo"
        Me.lbl_halo.Size = New System.Drawing.Size(110, 16)
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(120, 25)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(110, 16)
        Me.Label45.Text = "Aircraft Strobe"
        '
        'picStrobe
        '
        Me.picStrobe.Location = New System.Drawing.Point(120, 43)
        Me.picStrobe.Name = "picStrobe"
        Me.picStrobe.Size = New System.Drawing.Size(100, 75)
        Me.picStrobe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStrobe.TabStop = False
        '
        'lbl_strobe
        '
        Me.lbl_strobe.Location = New System.Drawing.Point(120, 120)
        Me.lbl_strobe.Name = "lbl_strobe"
        Me.lbl_strobe.Size = New System.Drawing.Size(110, 16)
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(235, 25)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(110, 16)
        Me.Label46.Text = "Landing Lights"
        '
        'picSpotlight
        '
        Me.picSpotlight.Location = New System.Drawing.Point(235, 43)
        Me.picSpotlight.Name = "picSpotlight"
        Me.picSpotlight.Size = New System.Drawing.Size(100, 75)
        Me.picSpotlight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSpotlight.TabStop = False
        '
        'lbl_spot
        '
        Me.lbl_spot.Location = New System.Drawing.Point(235, 120)
        Me.lbl_spot.Name = "lbl_spot"
        Me.lbl_spot.Size = New System.Drawing.Size(110, 16)
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label47.Location = New System.Drawing.Point(350, 5)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(340, 18)
        Me.Label47.Text = "Sounds"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(350, 25)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(110, 16)
        Me.Label48.Text = "Cockpit Precipitation"
        '
        'picCockpitPrecip
        '
        Me.picCockpitPrecip.Location = New System.Drawing.Point(350, 43)
        Me.picCockpitPrecip.Name = "picCockpitPrecip"
        Me.picCockpitPrecip.Size = New System.Drawing.Size(100, 75)
        Me.picCockpitPrecip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCockpitPrecip.TabStop = False
        '
        'lbl_cockpitPrecip
        '
        Me.lbl_cockpitPrecip.Location = New System.Drawing.Point(350, 120)
        Me.lbl_cockpitPrecip.Name = "lbl_cockpitPrecip"
        Me.lbl_cockpitPrecip.Size = New System.Drawing.Size(110, 16)
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(465, 25)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(110, 16)
        Me.Label49.Text = "External Precipitation"
        '
        'picExternalPrecip
        '
        Me.picExternalPrecip.Location = New System.Drawing.Point(465, 43)
        Me.picExternalPrecip.Name = "picExternalPrecip"
        Me.picExternalPrecip.Size = New System.Drawing.Size(100, 75)
        Me.picExternalPrecip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picExternalPrecip.TabStop = False
        '
        'lbl_externalPrecip
        '
        Me.lbl_externalPrecip.Location = New System.Drawing.Point(465, 120)
        Me.lbl_externalPrecip.Name = "lbl_externalPrecip"
        Me.lbl_externalPrecip.Size = New System.Drawing.Size(110, 16)
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(580, 25)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(110, 16)
        Me.Label61.Text = "Thunderstorms"
        '
        'picThunderstorm
        '
        Me.picThunderstorm.Location = New System.Drawing.Point(580, 43)
        Me.picThunderstorm.Name = "picThunderstorm"
        Me.picThunderstorm.Size = New System.Drawing.Size(100, 75)
        Me.picThunderstorm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picThunderstorm.TabStop = False
        '
        'lbl_thunderstorms
        '
        Me.lbl_thunderstorms.Location = New System.Drawing.Point(580, 120)
        Me.lbl_thunderstorms.Name = "lbl_thunderstorms"
        Me.lbl_thunderstorms.Size = New System.Drawing.Size(110, 16)
        '
        'main_control
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lbl_CurrSet)
        Me.Controls.Add(Me.btn_random)
        Me.Controls.Add(Me.btn_create_backup_xml)
        Me.Controls.Add(Me.btn_SkyTab)
        Me.Controls.Add(Me.btn_WaterTab)
        Me.Controls.Add(Me.btn_RoadsTab)
        Me.Controls.Add(Me.btn_OtherTab)
        Me.Controls.Add(Me.pnl_skyTab)
        Me.Controls.Add(Me.pnl_waterTab)
        Me.Controls.Add(Me.pnl_miscTab)
        Me.Controls.Add(Me.pnl_otherTab)
        Me.Name = "main_control"
        Me.Size = New System.Drawing.Size(720, 576)
        CType(Me.picCirrus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCumulus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStratus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWispy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMoon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSkyDawn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSkyDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSkyDusk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSkyNight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLightning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFlare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWaves, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picReflection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picInlandBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picInlandBrown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOceanLow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOceanMed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOceanHigh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTropicalOceanLow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTropicalOceanMed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTropicalOceanHigh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRwyAsphalt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTaxiAsphalt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRwyConcrete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTaxiConcrete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRwyMarkings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRwyBump, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAptSigns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAptClutters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRoadHw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHalo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStrobe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSpotlight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCockpitPrecip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picExternalPrecip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picThunderstorm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_skyTab.ResumeLayout(False)
        Me.pnl_waterTab.ResumeLayout(False)
        Me.pnl_miscTab.ResumeLayout(False)
        Me.pnl_otherTab.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_random As HiFiSimControls.HiFiButton

    Friend WithEvents lbl_CurrSet As System.Windows.Forms.Label
    Friend WithEvents btn_create_backup_xml As System.Windows.Forms.Button
    Friend WithEvents picCumulus As System.Windows.Forms.PictureBox
    Friend WithEvents picWispy As System.Windows.Forms.PictureBox
    Friend WithEvents picStratus As System.Windows.Forms.PictureBox
    Friend WithEvents picCirrus As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents picSkyDay As System.Windows.Forms.PictureBox
    Friend WithEvents picSkyDusk As System.Windows.Forms.PictureBox
    Friend WithEvents picSkyDawn As System.Windows.Forms.PictureBox
    Friend WithEvents picSkyNight As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_skyDawn As System.Windows.Forms.Label
    Friend WithEvents lbl_skyDay As System.Windows.Forms.Label
    Friend WithEvents lbl_skyDusk As System.Windows.Forms.Label
    Friend WithEvents lbl_skyNight As System.Windows.Forms.Label
    Friend WithEvents lbl_cirrus As System.Windows.Forms.Label
    Friend WithEvents lbl_cumulus As System.Windows.Forms.Label
    Friend WithEvents lbl_stratus As System.Windows.Forms.Label
    Friend WithEvents lbl_wispy As System.Windows.Forms.Label
    Friend WithEvents pnl_skyTab As System.Windows.Forms.Panel
    Friend WithEvents btn_SkyTab As HiFiSimControls.HiFiButton
    Friend WithEvents btn_RoadsTab As HiFiSimControls.HiFiButton
    Friend WithEvents pnl_otherTab As System.Windows.Forms.Panel
    Friend WithEvents btn_OtherTab As HiFiSimControls.HiFiButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbl_thunderstorms As System.Windows.Forms.Label
    Friend WithEvents lbl_externalPrecip As System.Windows.Forms.Label
    Friend WithEvents lbl_cockpitPrecip As System.Windows.Forms.Label
    Friend WithEvents lbl_spot As System.Windows.Forms.Label
    Friend WithEvents lbl_strobe As System.Windows.Forms.Label
    Friend WithEvents lbl_halo As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents picThunderstorm As System.Windows.Forms.PictureBox
    Friend WithEvents picExternalPrecip As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents picCockpitPrecip As System.Windows.Forms.PictureBox
    Friend WithEvents picHalo As System.Windows.Forms.PictureBox
    Friend WithEvents picStrobe As System.Windows.Forms.PictureBox
    Friend WithEvents picSpotlight As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_miscTab As System.Windows.Forms.Panel
    Friend WithEvents lbl_aptclutter As System.Windows.Forms.Label
    Friend WithEvents lbl_aptsigns As System.Windows.Forms.Label
    Friend WithEvents lbl_rwybump As System.Windows.Forms.Label
    Friend WithEvents lbl_rwymarkings As System.Windows.Forms.Label
    Friend WithEvents picAptClutters As System.Windows.Forms.PictureBox
    Friend WithEvents picRwyBump As System.Windows.Forms.PictureBox
    Friend WithEvents picAptSigns As System.Windows.Forms.PictureBox
    Friend WithEvents picRwyMarkings As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_rail As System.Windows.Forms.Label
    Friend WithEvents lbl_roadsHw As System.Windows.Forms.Label
    Friend WithEvents lbl_roads As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents picRoadHw As System.Windows.Forms.PictureBox
    Friend WithEvents picRail As System.Windows.Forms.PictureBox
    Friend WithEvents picRoad As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_concretetwy As System.Windows.Forms.Label
    Friend WithEvents lbl_concreterwy As System.Windows.Forms.Label
    Friend WithEvents lbl_asphalttwy As System.Windows.Forms.Label
    Friend WithEvents lbl_asphaltrwy As System.Windows.Forms.Label
    Friend WithEvents picTaxiConcrete As System.Windows.Forms.PictureBox
    Friend WithEvents picTaxiAsphalt As System.Windows.Forms.PictureBox
    Friend WithEvents picRwyConcrete As System.Windows.Forms.PictureBox
    Friend WithEvents picRwyAsphalt As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label

End Class
