' Part of a user control that lets the user browse airport runway and taxiway texture variations
' and pushes the chosen ones to the main form and to shared data fields. The constructor turns on
' double-buffered custom painting, counts textures and starts the tab buttons and panels at index
' 0, keeping bLoading True until that setup is done. setTooltips rebuilds one ToolTip holding the
' hints for every texture category's buttons and picture. WriteCurrSelectedLabels copies the
' current variation of all twelve categories into the main form's labels and their tooltips.
' WriteCurrSelTexture records one selection, and setupMenuDefaults styles the shared context menu
' and wires its click handler.
Partial Public Class airports_control
    Inherits System.Windows.Forms.UserControl

#Region "Initial section"

    ''' <summary>
    ''' One context menu shared by all texture categories; its ItemClicked handler is attached in
    ''' setupMenuDefaults.
    ''' </summary>
    Dim mMenu As New ContextMenuStrip
    ''' <summary>
    ''' Starts True and is cleared only as the last step of the constructor, so it is True for the
    ''' whole time the initial setup calls run.
    ''' </summary>
    Dim bLoading As Boolean = True

    ' ***************************** NEW CODE **************
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' UserPaint with AllPaintingInWmPaint skips the separate background erase and does all
        ' drawing in the paint message, and DoubleBuffer draws to an off-screen buffer first,
        ' which reduces flicker when textures are repainted.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint _
                  Or ControlStyles.DoubleBuffer Or _
                    ControlStyles.UserPaint, True)
        ' Applies the style bits just set; without it the new styles may not take effect on the
        ' existing window.
        Me.UpdateStyles()
        ' Add any initialization after the InitializeComponent() call.
        GetTexturesCount()
        '  This changed availability of labels and text box.
        EnableTabButtons(0)
        ' Tabs and panels both get index 0, so the control starts with its tab buttons and panels
        ' in the same state.
        EnablePanels(0)
        ' Cleared only after every setup call above has finished.
        bLoading = False
    End Sub

    ' ***************************** END  NEW CODE **************

#End Region

#Region "Utility methods"
    Private Sub setTooltips()

        ' Each call builds a fresh ToolTip, so any earlier one is disposed first rather than left
        ' holding its old hints.
        If mTooltip IsNot Nothing Then
            mTooltip.Dispose()
        End If

        mTooltip = New ToolTip

        ' Delays are in milliseconds: a hint stays up for 5 seconds and appears half a second
        ' after the pointer rests on a control.
        mTooltip.AutoPopDelay = 5000
        mTooltip.InitialDelay = 500
        mTooltip.ReshowDelay = 500
        mTooltip.ShowAlways = False

        mTooltip.ShowAlways = True
        ' Hints are registered while the tooltip is inactive and it is switched on again once all
        ' of them are set.
        mTooltip.Active = False
        ' Every texture category gets the same three hints on its menu, previous and next buttons,
        ' plus a hint on its picture naming the category.
        mTooltip.SetToolTip(btn_rwy12_menu, "Click to view texture variations list")
        mTooltip.SetToolTip(btn_rwy12_Previous, "Click to view previous variation")
        mTooltip.SetToolTip(btn_rwy12_next, "Click to view next variation")
        mTooltip.SetToolTip(pic_rwy12, "Click to select Asphalt Runways")

        ' The "hw" controls are the winter variants, as their hint text shows.
        mTooltip.SetToolTip(btn_rwy12hw_menu, "Click to view texture variations list")
        mTooltip.SetToolTip(btn_rwy12hw_Previous, "Click to view previous variation")
        mTooltip.SetToolTip(btn_rwy12hw_next, "Click to view next variation")
        mTooltip.SetToolTip(pic_rwy12_hw, "Click to select Winter Asphalt Runways")


        mTooltip.SetToolTip(btn_rwy11_menu, "Click to view texture variations list")
        mTooltip.SetToolTip(btn_rwy11_previous, "Click to view previous variation")
        mTooltip.SetToolTip(btn_rwy11_next, "Click to view next variation")
        mTooltip.SetToolTip(pic_rwy11, "Click to select Concrete Runways")

        mTooltip.SetToolTip(btn_rwy11hw_menu, "Click to view texture variations list")
        mTooltip.SetToolTip(btn_rwy11hw_Previous, "Click to view previous variation")
        mTooltip.SetToolTip(btn_rwy11hw_next, "Click to view next variation")
        mTooltip.SetToolTip(pic_rwy11_hw, "Click to select Winter Concrete Runways")

        mTooltip.SetToolTip(btn_rwymarkings_menu, "Click to view texture variations list")
        mTooltip.SetToolTip(btn_rwymarkings_Previous, "Click to view previous variation")
        mTooltip.SetToolTip(btn_rwymarkings_next, "Click to view next variation")
        mTooltip.SetToolTip(pic_rwymarks, "Click to select Runway Markings")

        mTooltip.SetToolTip(btn_rwybump_menu, "Click to view texture variations list")
        mTooltip.SetToolTip(btn_rwybump_Previous, "Click to view previous variation")
        mTooltip.SetToolTip(btn_rwybump_next, "Click to view next variation")
        mTooltip.SetToolTip(pic_rwybump, "Click to select Runway Bump")

        mTooltip.SetToolTip(btn_twyasphalt_menu, "Click to view texture variations list")
        mTooltip.SetToolTip(btn_twyasphalt_Previous, "Click to view previous variation")
        mTooltip.SetToolTip(btn_twyasphalt_next, "Click to view next variation")
        mTooltip.SetToolTip(pic_twy11, "Click to select Asphalt Taxiways")


        mTooltip.SetToolTip(btn_twyconcrete_menu, "Click to view texture variations list")
        mTooltip.SetToolTip(btn_twyconcrete_Previous, "Click to view previous variation")
        mTooltip.SetToolTip(btn_twyconcrete_next, "Click to view next variation")
        mTooltip.SetToolTip(pic_twy12, "Click to select Concrete Taxiways")

        mTooltip.SetToolTip(btn_detail1_menu, "Click to view texture variations list")
        mTooltip.SetToolTip(btn_detail1_Previous, "Click to view previous variation")
        mTooltip.SetToolTip(btn_detail1_next, "Click to view next variation")
        mTooltip.SetToolTip(pic_detail1, "Click to select Ground Bump")

        mTooltip.SetToolTip(btn_aptsigns_menu, "Click to view texture variations list")
        mTooltip.SetToolTip(btn_aptsigns_Previous, "Click to view previous variation")
        mTooltip.SetToolTip(btn_aptsigns_next, "Click to view next variation")
        mTooltip.SetToolTip(pic_aptsign, "Click to select Airport Signs")

        mTooltip.SetToolTip(btn_airport_clutter_menu, "Click to view texture variations list")
        mTooltip.SetToolTip(btn_airport_clutter_Previous, "Click to view previous variation")
        mTooltip.SetToolTip(btn_airport_clutter_next, "Click to view next variation")
        mTooltip.SetToolTip(pic_airport_clutter, "Click to select Airport Clutter")

        mTooltip.SetToolTip(btn_twymarkings_menu, "Click to view texture variations list")
        mTooltip.SetToolTip(btn_twymarkings_Previous, "Click to view previous variation")
        mTooltip.SetToolTip(btn_twymarkings_next, "Click to view next variation")
        mTooltip.SetToolTip(pic_twymarks, "Click to select Taxiway Markings")

        ' The two tab buttons switch between the Runways and Taxiway texture sets.
        mTooltip.SetToolTip(btn_RunwayTab, "Click to select the Runways textures tabstrip")
        mTooltip.SetToolTip(btn_taxiwayTab, "Click to select the Taxiway textures tabstrip")

        mTooltip.Active = True

        mTooltip.ShowAlways = False
        mTooltip.ShowAlways = True

    End Sub
    ''' <summary>
    ''' Label numbers follow a fixed category order: runways (asphalt, winter asphalt, concrete,
    ''' winter concrete), runway markings, runway bump, taxiways (asphalt, concrete), taxiway
    ''' markings, signs, ground bump, clutter. The tooltip block below has to use the same order.
    ''' </summary>
    Private Sub WriteCurrSelectedLabels()
        'Updates texture var labels below texture displays
        FSXE_Engine.mainForm.lbl_texture_01.Text = currRwy12
        FSXE_Engine.mainForm.lbl_texture_02.Text = currRwy12hw
        FSXE_Engine.mainForm.lbl_texture_03.Text = currRwy11
        FSXE_Engine.mainForm.lbl_texture_04.Text = currRwy11hw
        FSXE_Engine.mainForm.lbl_texture_05.Text = currRwyMarkings
        FSXE_Engine.mainForm.lbl_texture_06.Text = currRwyBump
        FSXE_Engine.mainForm.lbl_texture_07.Text = currTwyAsphalt
        FSXE_Engine.mainForm.lbl_texture_08.Text = currTwyConcrete
        FSXE_Engine.mainForm.lbl_texture_09.Text = currTwyMarkings
        FSXE_Engine.mainForm.lbl_texture_10.Text = currAptsign
        FSXE_Engine.mainForm.lbl_texture_11.Text = currDetail1
        FSXE_Engine.mainForm.lbl_texture_12.Text = currAirportClutter
        ' The 12 passed here matches the number of texture labels filled above.
        FSXE_Engine.HideTextureTypeLabels(12)

        'Updates tooltips of texture var labels below texture displays
        mainForm.mainFormTooltip.SetToolTip(mainForm.lbl_texture_01, "Asphalt Runway: " & currRwy12)
        mainForm.mainFormTooltip.SetToolTip(mainForm.lbl_texture_02, "Asphalt Runway (Winter): " & currRwy12hw)
        mainForm.mainFormTooltip.SetToolTip(mainForm.lbl_texture_03, "Concrete Runway: " & currRwy11)
        mainForm.mainFormTooltip.SetToolTip(mainForm.lbl_texture_04, "Concrete Runway (Winter): " & currRwy11hw)
        mainForm.mainFormTooltip.SetToolTip(mainForm.lbl_texture_05, "Runway Markings: " & currRwyMarkings)
        mainForm.mainFormTooltip.SetToolTip(mainForm.lbl_texture_06, "Runway Bump: " & currRwyBump)
        mainForm.mainFormTooltip.SetToolTip(mainForm.lbl_texture_07, "Asphalt Taxiway: " & currTwyAsphalt)
        mainForm.mainFormTooltip.SetToolTip(mainForm.lbl_texture_08, "Concrete Taxiway: " & currTwyConcrete)
        mainForm.mainFormTooltip.SetToolTip(mainForm.lbl_texture_09, "Taxiway Markings: " & currTwyMarkings)
        mainForm.mainFormTooltip.SetToolTip(mainForm.lbl_texture_10, "Airport Signs: " & currAptsign)
        mainForm.mainFormTooltip.SetToolTip(mainForm.lbl_texture_11, "Ground Bump: " & currDetail1)
        mainForm.mainFormTooltip.SetToolTip(mainForm.lbl_texture_12, "Airport Clutter: " & currAirportClutter)
    End Sub
    ''' <summary>
    ''' Example: textureType "Concrete Runway HW" with value v sets the label to "Concrete Runway
    ''' HW: v", WxTextureName to "runway11_hw" and WxTextureVariation to v. The match is on exact
    ''' text, and a textureType with no Case leaves WxTextureName at its earlier value.
    ''' </summary>
    Private Sub WriteCurrSelTexture(ByVal textureType As String, ByVal value As String)
        Dim sTemp As String

        'Updates the Currently Selected Texture Label
        sTemp = textureType & ": " & value
        FSXE_Engine.mainForm.lbl_selected_texture.Text = sTemp

        'Update global vars that are used to send texture details in selects
        FSXE_Data_Class.WxTextureCat = "Airports"

        Select Case textureType
            Case "Asphalt Runway"
                FSXE_Data_Class.WxTextureName = "runway12"
            Case "Asphalt Runway HW"
                FSXE_Data_Class.WxTextureName = "runway12_hw"
            Case "Concrete Runway"
                FSXE_Data_Class.WxTextureName = "runway11"
            Case "Concrete Runway HW"
                FSXE_Data_Class.WxTextureName = "runway11_hw"
            Case "Runway Markings"
                FSXE_Data_Class.WxTextureName = "runway_marks"
            Case "Runway Bump"
                FSXE_Data_Class.WxTextureName = "runway_bump"
            Case "Asphalt Taxiway"
                FSXE_Data_Class.WxTextureName = "taxi_asphalt"
            Case "Concrete Taxiway"
                FSXE_Data_Class.WxTextureName = "taxi_concrete"
            Case "Taxiway Markings"
                FSXE_Data_Class.WxTextureName = "taxiway_marks"
            Case "Airport Signs"
                FSXE_Data_Class.WxTextureName = "aptsign"
            Case "Ground Bump"
                FSXE_Data_Class.WxTextureName = "detail1"
            Case "Airport Clutter"
                FSXE_Data_Class.WxTextureName = "airport_clutter"
        End Select
        ' The variation is stored even when no Case matched, so it can end up paired with the
        ' texture name from an earlier selection.
        FSXE_Data_Class.WxTextureVariation = value
    End Sub
    Private Sub setupMenuDefaults()
        ' 8.0! is a Single literal giving an 8-point bold Verdana font for the menu items.
        Dim defFont = New System.Drawing.Font("verdana", 8.0!, Drawing.FontStyle.Bold)
        ' The handler is removed first, so a single click runs menu_ItemClicked once however often
        ' this is called.
        RemoveHandler mMenu.ItemClicked, AddressOf menu_ItemClicked
        AddHandler mMenu.ItemClicked, AddressOf menu_ItemClicked


        mMenu.BackColor = Color.LightSteelBlue
        mMenu.ForeColor = Color.White
        ' With AutoSize off, the menu does not resize itself to fit its items.
        mMenu.AutoSize = False
        mMenu.Font = defFont
    End Sub

#End Region

End Class
