Partial Class water_control
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btn_reflection_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_Water1Tab As HiFiSimControls.HiFiButton
    Friend WithEvents btn_reflection_next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_reflection As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btn_inlandBlue_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_inlandBlue_Next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_inlandBlue As System.Windows.Forms.PictureBox
    Friend WithEvents btn_waves_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_waves_next As HiFiSimControls.HiFiButton
    Friend WithEvents pnl_water As System.Windows.Forms.Panel
    Friend WithEvents lbl_waves As System.Windows.Forms.Label
    Friend WithEvents pic_waves As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_waterColor As System.Windows.Forms.Panel
    Friend WithEvents btn_oceanHigh_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_oceanHigh_Next As HiFiSimControls.HiFiButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents pic_oceanHigh As System.Windows.Forms.PictureBox
    Friend WithEvents btn_oceanMed_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_oceanMed_Next As HiFiSimControls.HiFiButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pic_oceanMed As System.Windows.Forms.PictureBox
    Friend WithEvents btn_oceanLow_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_oceanLow_Next As HiFiSimControls.HiFiButton
    Friend WithEvents btn_TropicalOceanMed_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_TropicalOceanMed_Next As HiFiSimControls.HiFiButton
    Friend WithEvents btn_TropicalOceanLow_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_TropicalOceanLow_Next As HiFiSimControls.HiFiButton
    Friend WithEvents btn_TropicalOceanHigh_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_TropicalOceanHigh_Next As HiFiSimControls.HiFiButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbl_detail1 As System.Windows.Forms.Label
    Friend WithEvents lbl_aptsign As System.Windows.Forms.Label
    Friend WithEvents lbl_airport_clutter As System.Windows.Forms.Label
    Friend WithEvents pic_oceanLow As System.Windows.Forms.PictureBox
    Friend WithEvents pic_tropicalOceanMed As System.Windows.Forms.PictureBox
    Friend WithEvents pic_tropicalOceanLow As System.Windows.Forms.PictureBox
    Friend WithEvents pic_tropicalOceanHigh As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Water2Tab As HiFiSimControls.HiFiButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_inlandBrown_Previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_inlandBrown_Next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_inlandBrown As System.Windows.Forms.PictureBox

End Class
