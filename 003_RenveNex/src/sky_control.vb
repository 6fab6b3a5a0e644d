' A Windows Forms user control, marked as designer-generated, that declares its child controls,
' keeps selection state for several categories and disposes its component container. The child
' controls are HiFiSimControls.HiFiButton buttons in previous, next and menu groups, plus labels,
' picture boxes and two panels, named after sun, moon, lightning, flare and the dawn, day, dusk
' and night sky. Each of those eight groups has a string array, a selected index, a count and two
' string fields. One menu category string sits beside them. The Dispose override is the only
' method defined.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class sky_control
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach to these fields through Handles clauses, and assigning a new
    ''' control to a field moves those handlers to the new instance. Friend makes the controls
    ''' reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents btn_SunMoonTab As HiFiSimControls.HiFiButton
    Friend WithEvents lbl_moon As System.Windows.Forms.Label
    Friend WithEvents btn_moon_previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_moon_next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_moon As System.Windows.Forms.PictureBox
    Friend WithEvents btn_sun_previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_sun_next As HiFiSimControls.HiFiButton
    Friend WithEvents pnl_sunmoon As System.Windows.Forms.Panel
    Friend WithEvents lbl_Sun As System.Windows.Forms.Label
    Friend WithEvents pic_sun As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_sky As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btn_sky_dusk_previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_sky_dusk_next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_SkyDusk As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_sky_day As System.Windows.Forms.Label
    Friend WithEvents btn_sky_day_previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_sky_day_next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_SkyDay As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btn_sky_night_previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_sky_night_next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_SkyNight As System.Windows.Forms.PictureBox
    Friend WithEvents btn_sky_dawn_previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_sky_dawn_next As HiFiSimControls.HiFiButton
    Friend WithEvents lbl_sky_dawn As System.Windows.Forms.Label
    Friend WithEvents pic_SkyDawn As System.Windows.Forms.PictureBox
    Friend WithEvents btn_SkyTab As HiFiSimControls.HiFiButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_lightning_previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_lightning_next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_lightning As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btn_flare_previous As HiFiSimControls.HiFiButton
    Friend WithEvents btn_flare_next As HiFiSimControls.HiFiButton
    Friend WithEvents pic_flare As System.Windows.Forms.PictureBox
    Friend WithEvents btn_sky_night_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_sky_dusk_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_sky_day_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_sky_dawn_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_sun_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_flare_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_lightning_menu As HiFiSimControls.HiFiButton
    Friend WithEvents btn_moon_menu As HiFiSimControls.HiFiButton

    ''' <summary>
    ''' There is one string array per category. Each stays Nothing until it is assigned, so reading
    ''' its Length or an element before then throws a NullReferenceException.
    ''' </summary>
    Private sunDirs() As String
    Private moonDirs() As String
    Private lightningDirs() As String
    Private flareDirs() As String

    Private skyDawnDirs() As String
    Private skyDayDirs() As String
    Private skyDuskDirs() As String
    Private skyNightDirs() As String

    ''' <summary>
    ''' The selected indexes start at 0. That is a valid array position only once the matching array
    ''' exists and holds at least one element.
    ''' </summary>
    Private currSunSelectedIndex As Integer
    Private currMoonSelectedIndex As Integer
    Private currLightningSelectedIndex As Integer
    Private currFlareSelectedIndex As Integer

    Private currSkyDawnSelectedIndex As Integer
    Private currSkyDaySelectedIndex As Integer
    Private currSkyDuskSelectedIndex As Integer
    Private currSkyNightSelectedIndex As Integer


    ''' <summary>
    ''' The counts are fields of their own, separate from each array's Length, and they start at 0.
    ''' </summary>
    Private sunCount As Integer
    Private moonCount As Integer
    Private lightningCount As Integer
    Private flareCount As Integer

    Private skyDawnCount As Integer
    Private skyDayCount As Integer
    Private skyDuskCount As Integer
    Private skyNightCount As Integer


    ''' <summary>
    ''' Each category has a current string, and it is Nothing until it is set.
    ''' </summary>
    Private currSun As String
    Private currMoon As String
    Private currLightning As String
    Private currFlare As String
    Private currSkyDawn As String
    Private currSkyDay As String
    Private currSkyDusk As String
    Private currSkyNight As String

    ''' <summary>
    ''' This is a second current string per category, held apart from the one above, and it is also
    ''' Nothing until set.
    ''' </summary>
    Private currSunSS As String
    Private currMoonSS As String
    Private currLightningSS As String
    Private currFlareSS As String
    Private currSkyDawnSS As String
    Private currSkyDaySS As String
    Private currSkyDuskSS As String
    Private currSkyNightSS As String


    ''' <summary>
    ''' A single menu category string is shared by all eight groups instead of one per group.
    ''' </summary>
    Private mMenuCategory As String

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base UserControl disposal runs even if disposing the
        ' container throws.
        Try
            ' The container is disposed only on an explicit Dispose call, when disposing is True,
            ' and only if it was created. On the finalizer path the managed components are left
            ' alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
