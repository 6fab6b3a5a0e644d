<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSXE_Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cbo_Favs = New System.Windows.Forms.ComboBox()
        Me.btn_install = New HiFiSimControls.HiFiButton()
        Me.btn_save = New HiFiSimControls.HiFiButton()
        Me.btn_saveAs = New HiFiSimControls.HiFiButton()
        Me.btn_delete = New HiFiSimControls.HiFiButton()
        Me.btn_randomize = New HiFiSimControls.HiFiButton()
        Me.btn_wxValues = New HiFiSimControls.HiFiButton()
        Me.flp_screens = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn_screen_main = New HiFiSimControls.HiFiButton()
        Me.btn_screen_sky = New HiFiSimControls.HiFiButton()
        Me.btn_screen_clouds = New HiFiSimControls.HiFiButton()
        Me.btn_screen_water = New HiFiSimControls.HiFiButton()
        Me.btn_screen_airports = New HiFiSimControls.HiFiButton()
        Me.btn_screen_roads = New HiFiSimControls.HiFiButton()
        Me.btn_screen_sounds = New HiFiSimControls.HiFiButton()
        Me.btn_screen_skyEdit = New HiFiSimControls.HiFiButton()
        Me.btn_screen_options = New HiFiSimControls.HiFiButton()
        Me.pnl_screen = New System.Windows.Forms.Panel()
        Me.gb_texturePreview = New System.Windows.Forms.GroupBox()
        Me.pic_large = New Hifisim.ImageTransitionControl()
        Me.btn_ss_previous = New HiFiSimControls.HiFiButton()
        Me.btn_ss_play = New HiFiSimControls.HiFiButton()
        Me.btn_ss_next = New HiFiSimControls.HiFiButton()
        Me.lbl_selected_texture = New System.Windows.Forms.Label()
        Me.lbl_texture_01 = New System.Windows.Forms.Label()
        Me.lbl_texture_02 = New System.Windows.Forms.Label()
        Me.lbl_texture_03 = New System.Windows.Forms.Label()
        Me.lbl_texture_04 = New System.Windows.Forms.Label()
        Me.lbl_texture_05 = New System.Windows.Forms.Label()
        Me.lbl_texture_06 = New System.Windows.Forms.Label()
        Me.lbl_texture_07 = New System.Windows.Forms.Label()
        Me.lbl_texture_08 = New System.Windows.Forms.Label()
        Me.lbl_texture_09 = New System.Windows.Forms.Label()
        Me.lbl_texture_10 = New System.Windows.Forms.Label()
        Me.lbl_texture_11 = New System.Windows.Forms.Label()
        Me.lbl_texture_12 = New System.Windows.Forms.Label()
        Me.gb_soundPreview = New System.Windows.Forms.GroupBox()
        Me.pic_largeSounds = New System.Windows.Forms.PictureBox()
        Me.btn_sound_play = New HiFiSimControls.HiFiButton()
        Me.btn_sound_stop = New HiFiSimControls.HiFiButton()
        Me.lbl_selected_sound = New System.Windows.Forms.Label()
        Me.mainFormTooltip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'cbo_Favs
        '
        Me.cbo_Favs.Location = New System.Drawing.Point(10, 8)
        Me.cbo_Favs.Name = "cbo_Favs"
        Me.cbo_Favs.Size = New System.Drawing.Size(250, 21)
        Me.cbo_Favs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Controls.Add(Me.cbo_Favs)
        '
        'btn_install
        '
        Me.btn_install.Location = New System.Drawing.Point(270, 6)
        Me.btn_install.Name = "btn_install"
        Me.btn_install.Size = New System.Drawing.Size(100, 25)
        Me.btn_install.Text = "Install"
        Me.Controls.Add(Me.btn_install)
        '
        'btn_save
        '
        Me.btn_save.Location = New System.Drawing.Point(375, 6)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(100, 25)
        Me.btn_save.Text = "Save"
        Me.Controls.Add(Me.btn_save)
        '
        'btn_saveAs
        '
        Me.btn_saveAs.Location = New System.Drawing.Point(480, 6)
        Me.btn_saveAs.Name = "btn_saveAs"
        Me.btn_saveAs.Size = New System.Drawing.Size(100, 25)
        Me.btn_saveAs.Text = "Save As"
        Me.Controls.Add(Me.btn_saveAs)
        '
        'btn_delete
        '
        Me.btn_delete.Location = New System.Drawing.Point(585, 6)
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.Size = New System.Drawing.Size(100, 25)
        Me.btn_delete.Text = "Delete"
        Me.Controls.Add(Me.btn_delete)
        '
        'btn_randomize
        '
        Me.btn_randomize.Location = New System.Drawing.Point(690, 6)
        Me.btn_randomize.Name = "btn_randomize"
        Me.btn_randomize.Size = New System.Drawing.Size(100, 25)
        Me.btn_randomize.Text = "Randomize"
        Me.Controls.Add(Me.btn_randomize)
        '
        'btn_wxValues
        '
        Me.btn_wxValues.Location = New System.Drawing.Point(795, 6)
        Me.btn_wxValues.Name = "btn_wxValues"
        Me.btn_wxValues.Size = New System.Drawing.Size(120, 25)
        Me.btn_wxValues.Text = "Weather Values"
        Me.Controls.Add(Me.btn_wxValues)
        '
        'flp_screens
        '
        Me.flp_screens.Location = New System.Drawing.Point(10, 40)
        Me.flp_screens.Name = "flp_screens"
        Me.flp_screens.Size = New System.Drawing.Size(1040, 32)
        Me.Controls.Add(Me.flp_screens)
        '
        'btn_screen_main
        '
        Me.btn_screen_main.Name = "btn_screen_main"
        Me.btn_screen_main.Size = New System.Drawing.Size(110, 25)
        Me.btn_screen_main.Text = "Overview"
        Me.flp_screens.Controls.Add(Me.btn_screen_main)
        '
        'btn_screen_sky
        '
        Me.btn_screen_sky.Name = "btn_screen_sky"
        Me.btn_screen_sky.Size = New System.Drawing.Size(110, 25)
        Me.btn_screen_sky.Text = "Sky"
        Me.flp_screens.Controls.Add(Me.btn_screen_sky)
        '
        'btn_screen_clouds
        '
        Me.btn_screen_clouds.Name = "btn_screen_clouds"
        Me.btn_screen_clouds.Size = New System.Drawing.Size(110, 25)
        Me.btn_screen_clouds.Text = "Clouds"
        Me.flp_screens.Controls.Add(Me.btn_screen_clouds)
        '
        'btn_screen_water
        '
        Me.btn_screen_water.Name = "btn_screen_water"
        Me.btn_screen_water.Size = New System.Drawing.Size(110, 25)
        Me.btn_screen_water.Text = "Water"
        Me.flp_screens.Controls.Add(Me.btn_screen_water)
        '
        'btn_screen_airports
        '
        Me.btn_screen_airports.Name = "btn_screen_airports"
        Me.btn_screen_airports.Size = New System.Drawing.Size(110, 25)
        Me.btn_screen_airports.Text = "Airports"
        Me.flp_screens.Controls.Add(Me.btn_screen_airports)
        '
        'btn_screen_roads
        '
        Me.btn_screen_roads.Name = "btn_screen_roads"
        Me.btn_screen_roads.Size = New System.Drawing.Size(110, 25)
        Me.btn_screen_roads.Text = "Roads And Rail"
        Me.flp_screens.Controls.Add(Me.btn_screen_roads)
        '
        'btn_screen_sounds
        '
        Me.btn_screen_sounds.Name = "btn_screen_sounds"
        Me.btn_screen_sounds.Size = New System.Drawing.Size(110, 25)
        Me.btn_screen_sounds.Text = "Lights And Sounds"
        Me.flp_screens.Controls.Add(Me.btn_screen_sounds)
        '
        'btn_screen_skyEdit
        '
        Me.btn_screen_skyEdit.Name = "btn_screen_skyEdit"
        Me.btn_screen_skyEdit.Size = New System.Drawing.Size(110, 25)
        Me.btn_screen_skyEdit.Text = "Sky Edit"
        Me.flp_screens.Controls.Add(Me.btn_screen_skyEdit)
        '
        'btn_screen_options
        '
        Me.btn_screen_options.Name = "btn_screen_options"
        Me.btn_screen_options.Size = New System.Drawing.Size(110, 25)
        Me.btn_screen_options.Text = "Options"
        Me.flp_screens.Controls.Add(Me.btn_screen_options)
        '
        'pnl_screen
        '
        Me.pnl_screen.Location = New System.Drawing.Point(10, 76)
        Me.pnl_screen.Name = "pnl_screen"
        Me.pnl_screen.Size = New System.Drawing.Size(720, 576)
        Me.Controls.Add(Me.pnl_screen)
        '
        'gb_texturePreview
        '
        Me.gb_texturePreview.Location = New System.Drawing.Point(740, 76)
        Me.gb_texturePreview.Name = "gb_texturePreview"
        Me.gb_texturePreview.Size = New System.Drawing.Size(310, 576)
        Me.gb_texturePreview.Text = "Texture Preview"
        Me.Controls.Add(Me.gb_texturePreview)
        '
        'pic_large
        '
        Me.pic_large.Location = New System.Drawing.Point(10, 20)
        Me.pic_large.Name = "pic_large"
        Me.pic_large.Size = New System.Drawing.Size(290, 218)
        Me.gb_texturePreview.Controls.Add(Me.pic_large)
        '
        'btn_ss_previous
        '
        Me.btn_ss_previous.Location = New System.Drawing.Point(10, 244)
        Me.btn_ss_previous.Name = "btn_ss_previous"
        Me.btn_ss_previous.Size = New System.Drawing.Size(90, 25)
        Me.btn_ss_previous.Text = "Previous"
        Me.btn_ss_previous.Enabled = False
        Me.gb_texturePreview.Controls.Add(Me.btn_ss_previous)
        '
        'btn_ss_play
        '
        Me.btn_ss_play.Location = New System.Drawing.Point(110, 244)
        Me.btn_ss_play.Name = "btn_ss_play"
        Me.btn_ss_play.Size = New System.Drawing.Size(90, 25)
        Me.btn_ss_play.Text = "Play"
        Me.btn_ss_play.Enabled = False
        Me.gb_texturePreview.Controls.Add(Me.btn_ss_play)
        '
        'btn_ss_next
        '
        Me.btn_ss_next.Location = New System.Drawing.Point(210, 244)
        Me.btn_ss_next.Name = "btn_ss_next"
        Me.btn_ss_next.Size = New System.Drawing.Size(90, 25)
        Me.btn_ss_next.Text = "Next"
        Me.btn_ss_next.Enabled = False
        Me.gb_texturePreview.Controls.Add(Me.btn_ss_next)
        '
        'lbl_selected_texture
        '
        Me.lbl_selected_texture.Location = New System.Drawing.Point(10, 275)
        Me.lbl_selected_texture.Name = "lbl_selected_texture"
        Me.lbl_selected_texture.Size = New System.Drawing.Size(290, 20)
        Me.gb_texturePreview.Controls.Add(Me.lbl_selected_texture)
        '
        'lbl_texture_01
        '
        Me.lbl_texture_01.Location = New System.Drawing.Point(10, 300)
        Me.lbl_texture_01.Name = "lbl_texture_01"
        Me.lbl_texture_01.Size = New System.Drawing.Size(290, 18)
        Me.gb_texturePreview.Controls.Add(Me.lbl_texture_01)
        '
        'lbl_texture_02
        '
        Me.lbl_texture_02.Location = New System.Drawing.Point(10, 320)
        Me.lbl_texture_02.Name = "lbl_texture_02"
        Me.lbl_texture_02.Size = New System.Drawing.Size(290, 18)
        Me.gb_texturePreview.Controls.Add(Me.lbl_texture_02)
        '
        'lbl_texture_03
        '
        Me.lbl_texture_03.Location = New System.Drawing.Point(10, 340)
        Me.lbl_texture_03.Name = "lbl_texture_03"
        Me.lbl_texture_03.Size = New System.Drawing.Size(290, 18)
        Me.gb_texturePreview.Controls.Add(Me.lbl_texture_03)
        '
        'lbl_texture_04
        '
        Me.lbl_texture_04.Location = New System.Drawing.Point(10, 360)
        Me.lbl_texture_04.Name = "lbl_texture_04"
        Me.lbl_texture_04.Size = New System.Drawing.Size(290, 18)
        Me.gb_texturePreview.Controls.Add(Me.lbl_texture_04)
        '
        'lbl_texture_05
        '
        Me.lbl_texture_05.Location = New System.Drawing.Point(10, 380)
        Me.lbl_texture_05.Name = "lbl_texture_05"
        Me.lbl_texture_05.Size = New System.Drawing.Size(290, 18)
        Me.gb_texturePreview.Controls.Add(Me.lbl_texture_05)
        '
        'lbl_texture_06
        '
        Me.lbl_texture_06.Location = New System.Drawing.Point(10, 400)
        Me.lbl_texture_06.Name = "lbl_texture_06"
        Me.lbl_texture_06.Size = New System.Drawing.Size(290, 18)
        Me.gb_texturePreview.Controls.Add(Me.lbl_texture_06)
        '
        'lbl_texture_07
        '
        Me.lbl_texture_07.Location = New System.Drawing.Point(10, 420)
        Me.lbl_texture_07.Name = "lbl_texture_07"
        Me.lbl_texture_07.Size = New System.Drawing.Size(290, 18)
        Me.gb_texturePreview.Controls.Add(Me.lbl_texture_07)
        '
        'lbl_texture_08
        '
        Me.lbl_texture_08.Location = New System.Drawing.Point(10, 440)
        Me.lbl_texture_08.Name = "lbl_texture_08"
        Me.lbl_texture_08.Size = New System.Drawing.Size(290, 18)
        Me.gb_texturePreview.Controls.Add(Me.lbl_texture_08)
        '
        'lbl_texture_09
        '
        Me.lbl_texture_09.Location = New System.Drawing.Point(10, 460)
        Me.lbl_texture_09.Name = "lbl_texture_09"
        Me.lbl_texture_09.Size = New System.Drawing.Size(290, 18)
        Me.gb_texturePreview.Controls.Add(Me.lbl_texture_09)
        '
        'lbl_texture_10
        '
        Me.lbl_texture_10.Location = New System.Drawing.Point(10, 480)
        Me.lbl_texture_10.Name = "lbl_texture_10"
        Me.lbl_texture_10.Size = New System.Drawing.Size(290, 18)
        Me.gb_texturePreview.Controls.Add(Me.lbl_texture_10)
        '
        'lbl_texture_11
        '
        Me.lbl_texture_11.Location = New System.Drawing.Point(10, 500)
        Me.lbl_texture_11.Name = "lbl_texture_11"
        Me.lbl_texture_11.Size = New System.Drawing.Size(290, 18)
        Me.gb_texturePreview.Controls.Add(Me.lbl_texture_11)
        '
        'lbl_texture_12
        '
        Me.lbl_texture_12.Location = New System.Drawing.Point(10, 520)
        Me.lbl_texture_12.Name = "lbl_texture_12"
        Me.lbl_texture_12.Size = New System.Drawing.Size(290, 18)
        Me.gb_texturePreview.Controls.Add(Me.lbl_texture_12)
        '
        'gb_soundPreview
        '
        Me.gb_soundPreview.Location = New System.Drawing.Point(740, 76)
        Me.gb_soundPreview.Name = "gb_soundPreview"
        Me.gb_soundPreview.Size = New System.Drawing.Size(310, 576)
        Me.gb_soundPreview.Text = "Sound Preview"
        Me.gb_soundPreview.Visible = False
        Me.Controls.Add(Me.gb_soundPreview)
        '
        'pic_largeSounds
        '
        Me.pic_largeSounds.Location = New System.Drawing.Point(10, 20)
        Me.pic_largeSounds.Name = "pic_largeSounds"
        Me.pic_largeSounds.Size = New System.Drawing.Size(290, 218)
        Me.pic_largeSounds.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.gb_soundPreview.Controls.Add(Me.pic_largeSounds)
        '
        'btn_sound_play
        '
        Me.btn_sound_play.Location = New System.Drawing.Point(10, 244)
        Me.btn_sound_play.Name = "btn_sound_play"
        Me.btn_sound_play.Size = New System.Drawing.Size(90, 25)
        Me.btn_sound_play.Text = "Play"
        Me.btn_sound_play.Enabled = False
        Me.gb_soundPreview.Controls.Add(Me.btn_sound_play)
        '
        'btn_sound_stop
        '
        Me.btn_sound_stop.Location = New System.Drawing.Point(110, 244)
        Me.btn_sound_stop.Name = "btn_sound_stop"
        Me.btn_sound_stop.Size = New System.Drawing.Size(90, 25)
        Me.btn_sound_stop.Text = "Stop"
        Me.btn_sound_stop.Enabled = False
        Me.gb_soundPreview.Controls.Add(Me.btn_sound_stop)
        '
        'lbl_selected_sound
        '
        Me.lbl_selected_sound.Location = New System.Drawing.Point(10, 275)
        Me.lbl_selected_sound.Name = "lbl_selected_sound"
        Me.lbl_selected_sound.Size = New System.Drawing.Size(290, 20)
        Me.gb_soundPreview.Controls.Add(Me.lbl_selected_sound)
        '
        'FSXE_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1060, 662)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FSXE_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "X Graphics"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cbo_Favs As System.Windows.Forms.ComboBox
    Friend WithEvents btn_install As HiFiSimControls.HiFiButton
    Friend WithEvents btn_save As HiFiSimControls.HiFiButton
    Friend WithEvents btn_saveAs As HiFiSimControls.HiFiButton
    Friend WithEvents btn_delete As HiFiSimControls.HiFiButton
    Friend WithEvents btn_randomize As HiFiSimControls.HiFiButton
    Friend WithEvents btn_wxValues As HiFiSimControls.HiFiButton
    Friend WithEvents flp_screens As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btn_screen_main As HiFiSimControls.HiFiButton
    Friend WithEvents btn_screen_sky As HiFiSimControls.HiFiButton
    Friend WithEvents btn_screen_clouds As HiFiSimControls.HiFiButton
    Friend WithEvents btn_screen_water As HiFiSimControls.HiFiButton
    Friend WithEvents btn_screen_airports As HiFiSimControls.HiFiButton
    Friend WithEvents btn_screen_roads As HiFiSimControls.HiFiButton
    Friend WithEvents btn_screen_sounds As HiFiSimControls.HiFiButton
    Friend WithEvents btn_screen_skyEdit As HiFiSimControls.HiFiButton
    Friend WithEvents btn_screen_options As HiFiSimControls.HiFiButton
    Friend WithEvents pnl_screen As System.Windows.Forms.Panel
    Friend WithEvents gb_texturePreview As System.Windows.Forms.GroupBox
    Friend WithEvents pic_large As Hifisim.ImageTransitionControl
    Friend WithEvents btn_ss_previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_ss_play As HiFiSimControls.HiFiButton
    Friend WithEvents btn_ss_next As HiFiSimControls.HiFiButton
    Friend WithEvents lbl_selected_texture As System.Windows.Forms.Label
    Friend WithEvents lbl_texture_01 As System.Windows.Forms.Label
    Friend WithEvents lbl_texture_02 As System.Windows.Forms.Label
    Friend WithEvents lbl_texture_03 As System.Windows.Forms.Label
    Friend WithEvents lbl_texture_04 As System.Windows.Forms.Label
    Friend WithEvents lbl_texture_05 As System.Windows.Forms.Label
    Friend WithEvents lbl_texture_06 As System.Windows.Forms.Label
    Friend WithEvents lbl_texture_07 As System.Windows.Forms.Label
    Friend WithEvents lbl_texture_08 As System.Windows.Forms.Label
    Friend WithEvents lbl_texture_09 As System.Windows.Forms.Label
    Friend WithEvents lbl_texture_10 As System.Windows.Forms.Label
    Friend WithEvents lbl_texture_11 As System.Windows.Forms.Label
    Friend WithEvents lbl_texture_12 As System.Windows.Forms.Label
    Friend WithEvents gb_soundPreview As System.Windows.Forms.GroupBox
    Friend WithEvents pic_largeSounds As System.Windows.Forms.PictureBox
    Friend WithEvents btn_sound_play As HiFiSimControls.HiFiButton
    Friend WithEvents btn_sound_stop As HiFiSimControls.HiFiButton
    Friend WithEvents lbl_selected_sound As System.Windows.Forms.Label
    Friend WithEvents mainFormTooltip As System.Windows.Forms.ToolTip

End Class
