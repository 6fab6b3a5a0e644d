' Shows the currently installed texture set in a double-buffered user control. The constructor
' turns on custom painting, calls EnableTabButtons and EnablePanels with 0, and shows the
' installed set name. It also shows or hides the backup-XML button depending on bDebug. LoadImages
' refreshes the same label and fills each category's picture boxes and labels. It then rebuilds
' the tab-button tooltips, so it can be called again whenever the installed set changes.
Partial Public Class main_control
    Inherits System.Windows.Forms.UserControl

#Region "Controls"

#End Region

#Region "Private Vars"

    ''' <summary>
    ''' Fixed at False here, so the backup-XML button stays hidden unless this value is changed in
    ''' code.
    ''' </summary>
    Dim bDebug As Boolean = False

#End Region

#Region "Init/Shutdown"
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.UpdateStyles()

        ' bLoading stays True for all of the setup steps below and is cleared only when the
        ' constructor finishes.
        bLoading = True

        Call EnableTabButtons(0)
        Call EnablePanels(0)

        lbl_CurrSet.Text = "Current Installed Set: " & CurrName
        If bDebug = False Then
            btn_create_backup_xml.Visible = False
        Else
            btn_create_backup_xml.Visible = True
        End If


        bLoading = False

    End Sub
#End Region

#Region "Private/Friend Routines"

    Private Sub setTooltips()


        ' Disposing the previous ToolTip keeps repeated LoadImages calls from leaving several
        ' ToolTip instances attached to the same buttons.
        If Not mTooltip Is Nothing Then
            mTooltip.Dispose()
        End If
        mTooltip = New ToolTip
        mTooltip.AutoPopDelay = 5000
        mTooltip.InitialDelay = 500
        mTooltip.ReshowDelay = 500
        mTooltip.ShowAlways = False
        mTooltip.ShowAlways = True
        ' Tooltips stay inactive while their texts are assigned and are switched on only after all
        ' four tab buttons are set.
        mTooltip.Active = False

        ' Set up the ToolTip text for the Object.
        mTooltip.SetToolTip(btn_SkyTab, "Click to select Sky/Clouds/Sun textures tabstrip")
        mTooltip.SetToolTip(btn_WaterTab, "Click to select Water textures tabstrip")
        mTooltip.SetToolTip(btn_RoadsTab, "Click to select Airports/Roads/Rail textures tabstrip")
        mTooltip.SetToolTip(btn_OtherTab, "Click to select Lights/Sound textures tabstrip")

        mTooltip.Active = True
        mTooltip.ShowAlways = False
        mTooltip.ShowAlways = True
    End Sub

    Public Sub LoadImages()

        lbl_CurrSet.Text = ""
        lbl_CurrSet.Text = "Current Installed Set: " & CurrName

        LoadAirportImages()
        LoadLightsImages()
        LoadCloudImages()
        LoadSkyImages()
        LoadSunImages()
        LoadLightningImages()
        LoadWaterImages()
        LoadRoadsImages()
        LoadSoundsImages()

        ' Tooltips are rebuilt on every load, after the images and labels are refreshed.
        setTooltips()


    End Sub

    Private Sub LoadAirportImages()
        ' Each thumbnail comes from a path and name pair, and the label beside it shows the same
        ' name.
        picRwyAsphalt.Image = getThumbImage(mRwyAsphaltPath, mRwyAsphalt)
        lbl_asphaltrwy.Text = mRwyAsphalt
        picTaxiAsphalt.Image = getThumbImage(mTwyAsphaltPath, mTwyAsphalt)
        lbl_asphalttwy.Text = mTwyAsphalt
        picRwyConcrete.Image = getThumbImage(mRwyConcretePath, mRwyConcrete)
        lbl_concreterwy.Text = mRwyConcrete
        picTaxiConcrete.Image = getThumbImage(mTwyConcretePath, mTwyConcrete)
        lbl_concretetwy.Text = mTwyConcrete
        picRwyMarkings.Image = getThumbImage(mRwyMarksPath, mRwyMarks)
        lbl_rwymarkings.Text = mRwyMarks
        picRwyBump.Image = getThumbImage(mRwyBumpPath, mRwyBump)
        lbl_rwybump.Text = mRwyBump
        picAptSigns.Image = getThumbImage(mAptsignPath, mAptsign)
        lbl_aptsigns.Text = mAptsign
        picAptClutters.Image = getThumbImage(mAirportClutterPath, mAirportClutter)
        lbl_aptclutter.Text = mAirportClutter

    End Sub
#End Region

End Class
