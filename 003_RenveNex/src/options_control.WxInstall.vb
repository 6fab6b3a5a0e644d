Partial Public Class options_control
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Installs weather-influenced texture variants: reads the weather program's file, picks a
    ''' weather-weighted variant for every texture, saves the picks into the selected set (the
    ''' install reads the set's data.xml) and installs that set as the main window's Install does.
    ''' </summary>
    Private Sub InstallASXWxInfluenced()
        FSXE_Wx_Influenced.GetWeatherData()
        FSXE_Wx_Influenced.InstallWxInfluenced()
        FSXE_Engine.mainForm.SaveSet()
        FSXE_Engine.mainForm.InstallSet()
    End Sub

End Class
