Partial Public Class options_control
    Inherits System.Windows.Forms.UserControl

#Region "Environment"

    ''' <summary>
    ''' CheckedChanged is raised only when Checked actually changes, so assigning the same value
    ''' again does not reach the count step twice. IIf returns Object; the value stored is the same
    ''' Boolean as Checked.
    ''' </summary>
    Private Sub chk_Water_Reflection_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Water_Reflection.CheckedChanged
        ' While bLoading is True the handler does nothing at all, so a box ticked from code during
        ' loading changes neither its install flag nor the count.
        If Not bLoading Then
            ' InstallWaterReflection ends up equal to the box's Checked value, so the stored flag
            ' and the visible tick agree after every user change.
            FSXE_Install_Props.InstallWaterReflection = IIf(chk_Water_Reflection.Checked, True, False)
            ' The flag is already updated when this runs, and the box's new state is what gets
            ' passed, not the change direction.
            InstallConfigCountAdjust(chk_Water_Reflection.Checked)
        End If
    End Sub

    ''' <summary>
    ''' Roads keeps the same guard, flag and count order. Ticking Roads, then Roads HW, then Rail
    ''' from clear boxes makes three separate calls, each passing True.
    ''' </summary>
    Private Sub chk_Roads_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Roads.CheckedChanged
        If Not bLoading Then
            ' The flag is written before the count call, so InstallConfigCountAdjust already sees
            ' InstallRoads in its new state.
            FSXE_Install_Props.InstallRoads = IIf(chk_Roads.Checked, True, False)
            InstallConfigCountAdjust(chk_Roads.Checked)
        End If
    End Sub

    Private Sub chk_Roads_Hw_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Roads_Hw.CheckedChanged
        If Not bLoading Then
            ' chk_Roads_Hw has its own flag, InstallRoadsHw, apart from InstallRoads. One box can
            ' be ticked while the other stays clear.
            FSXE_Install_Props.InstallRoadsHw = IIf(chk_Roads_Hw.Checked, True, False)
            InstallConfigCountAdjust(chk_Roads_Hw.Checked)
        End If
    End Sub

    Private Sub chk_Rail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Rail.CheckedChanged
        ' If bLoading is still True when the user clicks, the tick shows on screen but neither
        ' InstallRail nor the count changes.
        If Not bLoading Then
            FSXE_Install_Props.InstallRail = IIf(chk_Rail.Checked, True, False)
            InstallConfigCountAdjust(chk_Rail.Checked)
        End If
    End Sub

#End Region

#Region "Effects"

    ''' <summary>
    ''' Same order as the handlers above: flag first, then count, both skipped while bLoading is
    ''' True.
    ''' </summary>
    Private Sub chk_halo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_halo.CheckedChanged
        ' The guard, the flag write and the count call are all inside the If. Either both happen
        ' or neither does.
        If Not bLoading Then
            FSXE_Install_Props.InstallHalo = IIf(chk_halo.Checked, True, False)
            InstallConfigCountAdjust(chk_halo.Checked)
        End If
    End Sub

    Private Sub chk_strobe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_strobe.CheckedChanged
        ' The control name is lower case but the property is InstallStrobe. The pairing is set
        ' only by this line, so renaming either side must keep them matched.
        If Not bLoading Then
            FSXE_Install_Props.InstallStrobe = IIf(chk_strobe.Checked, True, False)
            InstallConfigCountAdjust(chk_strobe.Checked)
        End If
    End Sub

    Private Sub chk_spot_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_spot.CheckedChanged
        ' Ticking and then unticking the spot box calls InstallConfigCountAdjust(True) and then
        ' InstallConfigCountAdjust(False), one call for each real change.
        If Not bLoading Then
            FSXE_Install_Props.InstallSpot = IIf(chk_spot.Checked, True, False)
            InstallConfigCountAdjust(chk_spot.Checked)
        End If
    End Sub

    Private Sub chk_cockpit_precip_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_cockpit_precip.CheckedChanged
        ' Cockpit and external precipitation are stored in separate flags, InstallCockpitPrecip
        ' and InstallExternalPrecip, and each counts on its own.
        If Not bLoading Then
            FSXE_Install_Props.InstallCockpitPrecip = IIf(chk_cockpit_precip.Checked, True, False)
            InstallConfigCountAdjust(chk_cockpit_precip.Checked)
        End If
    End Sub

    Private Sub chk_external_precip_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_external_precip.CheckedChanged
        If Not bLoading Then
            FSXE_Install_Props.InstallExternalPrecip = IIf(chk_external_precip.Checked, True, False)
            InstallConfigCountAdjust(chk_external_precip.Checked)
        End If
    End Sub

    Private Sub chk_thunderstorms_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_thunderstorms.CheckedChanged
        If Not bLoading Then
            ' The box is plural, chk_thunderstorms, but the flag it writes is the singular
            ' InstallThunderstorm.
            FSXE_Install_Props.InstallThunderstorm = IIf(chk_thunderstorms.Checked, True, False)
            InstallConfigCountAdjust(chk_thunderstorms.Checked)
        End If
    End Sub

#End Region

#Region "Airport"

    ''' <summary>
    ''' The plain and HW runway and taxiway boxes each have their own flag and each call the count
    ''' adjuster on their own. Ticking both counts as two selected items.
    ''' </summary>
    Private Sub chk_Asphalt_Rwy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Asphalt_Rwy.CheckedChanged
        If Not bLoading Then
            ' Each runway surface box writes only its own flag. The handler never clears the HW
            ' twin or any other runway flag.
            FSXE_Install_Props.InstallAsphaltRwy = IIf(chk_Asphalt_Rwy.Checked, True, False)
            InstallConfigCountAdjust(chk_Asphalt_Rwy.Checked)
        End If
    End Sub

    Private Sub chk_Asphalt_Rwy_HW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Asphalt_Rwy_HW.CheckedChanged
        If Not bLoading Then
            ' Ticking chk_Asphalt_Rwy_HW leaves InstallAsphaltRwy as it was, and the reverse also
            ' holds.
            FSXE_Install_Props.InstallAsphaltRwyHw = IIf(chk_Asphalt_Rwy_HW.Checked, True, False)
            InstallConfigCountAdjust(chk_Asphalt_Rwy_HW.Checked)
        End If
    End Sub

    Private Sub chk_Concrete_Rwy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Concrete_Rwy.CheckedChanged
        If Not bLoading Then
            ' The concrete runway box follows the asphalt one: same guard, its own flag, then one
            ' count call with the box's new state.
            FSXE_Install_Props.InstallConcreteRwy = IIf(chk_Concrete_Rwy.Checked, True, False)
            InstallConfigCountAdjust(chk_Concrete_Rwy.Checked)
        End If
    End Sub

    Private Sub chk_Concrete_Rwy_HW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Concrete_Rwy_HW.CheckedChanged
        If Not bLoading Then
            FSXE_Install_Props.InstallConcreteRwyHw = IIf(chk_Concrete_Rwy_HW.Checked, True, False)
            InstallConfigCountAdjust(chk_Concrete_Rwy_HW.Checked)
        End If
    End Sub

    Private Sub chk_Rwy_Markings_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Rwy_Markings.CheckedChanged
        If Not bLoading Then
            ' The markings flag is separate from the surface flags. It can be set even when no
            ' runway surface box is ticked.
            FSXE_Install_Props.InstallRwyMarkings = IIf(chk_Rwy_Markings.Checked, True, False)
            InstallConfigCountAdjust(chk_Rwy_Markings.Checked)
        End If
    End Sub

    Private Sub chk_Rwy_Bump_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Rwy_Bump.CheckedChanged
        If Not bLoading Then
            ' chk_Rwy_Bump drives InstallRwyBump only. Ground bump mapping has its own box and
            ' flag further down.
            FSXE_Install_Props.InstallRwyBump = IIf(chk_Rwy_Bump.Checked, True, False)
            InstallConfigCountAdjust(chk_Rwy_Bump.Checked)
        End If
    End Sub

    Private Sub chk_Asphalt_Twy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Asphalt_Twy.CheckedChanged
        If Not bLoading Then
            ' Taxiway surfaces have no HW variant in this handler set, so each taxiway tick adds
            ' one count call, not two.
            FSXE_Install_Props.InstallAsphaltTwy = IIf(chk_Asphalt_Twy.Checked, True, False)
            InstallConfigCountAdjust(chk_Asphalt_Twy.Checked)
        End If
    End Sub

    Private Sub chk_Concrete_Twy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Concrete_Twy.CheckedChanged
        If Not bLoading Then
            FSXE_Install_Props.InstallConcreteTwy = IIf(chk_Concrete_Twy.Checked, True, False)
            InstallConfigCountAdjust(chk_Concrete_Twy.Checked)
        End If
    End Sub

    Private Sub chk_Taxiway_Markings_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Taxiway_Markings.CheckedChanged
        If Not bLoading Then
            ' The box is named chk_Taxiway_Markings but the flag is InstallTwyMarkings. The name
            ' of one cannot be found by searching for the other.
            FSXE_Install_Props.InstallTwyMarkings = IIf(chk_Taxiway_Markings.Checked, True, False)
            InstallConfigCountAdjust(chk_Taxiway_Markings.Checked)
        End If
    End Sub

    Private Sub chk_Airport_Signs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Airport_Signs.CheckedChanged
        If Not bLoading Then
            FSXE_Install_Props.InstallAirportSigns = IIf(chk_Airport_Signs.Checked, True, False)
            InstallConfigCountAdjust(chk_Airport_Signs.Checked)
        End If
    End Sub

    Private Sub chk_Ground_Bumpmap_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Ground_Bumpmap.CheckedChanged
        If Not bLoading Then
            ' chk_Ground_Bumpmap maps to InstallGroundBump. This mapping exists only in this
            ' assignment.
            FSXE_Install_Props.InstallGroundBump = IIf(chk_Ground_Bumpmap.Checked, True, False)
            InstallConfigCountAdjust(chk_Ground_Bumpmap.Checked)
        End If
    End Sub

    Private Sub chk_Airport_Clutter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Airport_Clutter.CheckedChanged
        If Not bLoading Then
            ' Airport clutter is the last airport option and uses the same three steps as the
            ' rest, so a new airport box needs the same guard, flag and count call.
            FSXE_Install_Props.InstallAirportClutter = IIf(chk_Airport_Clutter.Checked, True, False)
            InstallConfigCountAdjust(chk_Airport_Clutter.Checked)
        End If
    End Sub

#End Region

#Region "Special Effects"

    ''' <summary>
    ''' Lightning and Flare follow the same guard, flag and count order as every other enhancement
    ''' box.
    ''' </summary>
    Private Sub chk_Lightning_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Lightning.CheckedChanged
        If Not bLoading Then
            ' InstallLightning and InstallFlare are independent. Ticking both gives two count
            ' calls, each passing True.
            FSXE_Install_Props.InstallLightning = IIf(chk_Lightning.Checked, True, False)
            InstallConfigCountAdjust(chk_Lightning.Checked)
        End If
    End Sub

    Private Sub chk_Flare_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Flare.CheckedChanged
        If Not bLoading Then
            FSXE_Install_Props.InstallFlare = IIf(chk_Flare.Checked, True, False)
            InstallConfigCountAdjust(chk_Flare.Checked)
        End If
    End Sub

#End Region

#Region "Installer Options"

    ''' <summary>
    ''' These two handlers set installer behaviour, not an install item. They store straight to
    ''' FSXE_Data_Class and never call InstallConfigCountAdjust, so they leave the selected-item
    ''' count unchanged.
    ''' </summary>
    Private Sub chk_CloseOnFSXLaunch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_CloseOnFSXLaunch.CheckedChanged
        If Not bLoading Then
            ' Checked is already a Boolean and is assigned directly, with no IIf. This is the one
            ' kind of handler here that changes no install flag.
            FSXE_Data_Class.bCloseOnFSXLaunch = chk_CloseOnFSXLaunch.Checked
        End If
    End Sub

    ''' <summary>
    ''' The bLoading guard applies here too, so a value set from code while loading is not written
    ''' back.
    ''' </summary>
    Private Sub chk_LaunchFSXAfterThemeInstall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_LaunchFSXAfterThemeInstall.CheckedChanged
        If Not bLoading Then
            ' The launch-after-install setting goes to the same FSXE_Data_Class as the
            ' close-on-launch setting. The two boxes are stored separately and do not affect each
            ' other.
            FSXE_Data_Class.bLaunchFSXAfterThemeInstall = chk_LaunchFSXAfterThemeInstall.Checked
        End If
    End Sub

#End Region

End Class
