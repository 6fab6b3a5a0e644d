' A Windows Forms user control that holds field references to its child labels, picture boxes, a
' panel and a custom button, and releases its component container when disposed. Dispose frees the
' designer's components container first and then hands off to the base UserControl. The control
' fields are declared WithEvents, so handler methods can bind to them with Handles clauses.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class main_control
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure MyBase.Dispose still runs if disposing the component
        ' container throws, so the control's own window and resources are always released.
        Try
            ' disposing is True only on an explicit Dispose call and False during finalization,
            ' when other managed objects may already be collected and must not be touched.
            If disposing Then
                ' components stays Nothing until something is placed in the container, so the
                ' check avoids a NullReferenceException on a control that never created it.
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend gives other code in the assembly access to these controls. WithEvents means assigning
    ''' a new object to a field moves any Handles-bound event handlers from the old object to the
    ''' new one.
    ''' </summary>
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' This Panel groups controls for the water tab.
    ''' </summary>
    Friend WithEvents pnl_waterTab As System.Windows.Forms.Panel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    ''' <summary>
    ''' These label names share suffixes with the pic PictureBox fields below, such as OceanMed with
    ''' picOceanMed, so each label can be matched to the picture box of the same name.
    ''' </summary>
    Friend WithEvents lbl_OceanMed As System.Windows.Forms.Label
    Friend WithEvents lbl_OceanLow As System.Windows.Forms.Label
    Friend WithEvents lbl_InlandBrown As System.Windows.Forms.Label
    Friend WithEvents lbl_InlandBlue As System.Windows.Forms.Label
    Friend WithEvents lbl_TropicalOceanHigh As System.Windows.Forms.Label
    Friend WithEvents lbl_TropicalOceanMed As System.Windows.Forms.Label
    Friend WithEvents lbl_TropicalOceanLow As System.Windows.Forms.Label
    Friend WithEvents lbl_OceanHigh As System.Windows.Forms.Label
    Friend WithEvents lbl_Reflection As System.Windows.Forms.Label
    Friend WithEvents lbl_Waves As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents picWaves As System.Windows.Forms.PictureBox
    Friend WithEvents picReflection As System.Windows.Forms.PictureBox
    Friend WithEvents picTropicalOceanHigh As System.Windows.Forms.PictureBox
    Friend WithEvents picOceanHigh As System.Windows.Forms.PictureBox
    Friend WithEvents picTropicalOceanMed As System.Windows.Forms.PictureBox
    Friend WithEvents picTropicalOceanLow As System.Windows.Forms.PictureBox
    Friend WithEvents picInlandBlue As System.Windows.Forms.PictureBox
    Friend WithEvents picInlandBrown As System.Windows.Forms.PictureBox
    Friend WithEvents picOceanMed As System.Windows.Forms.PictureBox
    Friend WithEvents picOceanLow As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl_moon As System.Windows.Forms.Label
    Friend WithEvents lbl_sun As System.Windows.Forms.Label
    Friend WithEvents picMoon As System.Windows.Forms.PictureBox
    Friend WithEvents picSun As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' This button's type comes from the HiFiSimControls library rather than System.Windows.Forms,
    ''' so its events and properties are the ones that library defines.
    ''' </summary>
    Friend WithEvents btn_WaterTab As HiFiSimControls.HiFiButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lbl_flare As System.Windows.Forms.Label
    Friend WithEvents lbl_lightning As System.Windows.Forms.Label
    Friend WithEvents picFlare As System.Windows.Forms.PictureBox
    Friend WithEvents picLightning As System.Windows.Forms.PictureBox
    Friend WithEvents Label40 As System.Windows.Forms.Label

    ''' <summary>
    ''' A Boolean field starts as False until it is assigned, and being Private, it can be read only
    ''' by this class's own code.
    ''' </summary>
    Private bLoading As Boolean
End Class
