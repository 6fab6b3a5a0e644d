''' <summary>
''' Keeps one process-wide set of Boolean switches, one per named item. Each switch lives in a
''' Shared backing field and is exposed through a matching Shared read-write property whose getter
''' returns the field and whose setter overwrites it. Because everything is Shared, no instance is
''' needed, and a value written by any caller is what every later caller reads until it is written
''' again or the process ends. Every switch starts as True, so an item counts as selected unless
''' some code clears it. No call order is required, and the class neither checks nor links values,
''' nor saves them anywhere.
''' </summary>
Public Class FSXE_Install_Props

    ''' <summary>
    ''' The four cirrus switches are independent fields, so clearing one, for example bCirrusFew,
    ''' leaves the other three at True because nothing here ties them together.
    ''' </summary>
    Shared bCirrusFew As Boolean = True
    Shared bCirrusSct As Boolean = True
    Shared bCirrusBkn As Boolean = True
    Shared bCirrusOvc As Boolean = True

    ''' <summary>
    ''' Declared with an initializer, so the value is already True on the first touch of the class,
    ''' before any setter has run.
    ''' </summary>
    Shared bClouds3D As Boolean = True

    ''' <summary>
    ''' Four separate time-of-day sky switches; having none of them selected is allowed, since no
    ''' setter checks that at least one stays True.
    ''' </summary>
    Shared bSkyDawn As Boolean = True
    Shared bSkyDay As Boolean = True
    Shared bSkyDusk As Boolean = True
    Shared bSkyNight As Boolean = True

    Shared bWaterWaves As Boolean = True

    ''' <summary>
    ''' The eight water colour switches share no state, so setting them all False is accepted and
    ''' leaves each getter returning False.
    ''' </summary>
    Shared bWaterColorInlandBlue As Boolean = True
    Shared bWaterColorInlandBrown As Boolean = True
    Shared bWaterColorOceanLow As Boolean = True
    Shared bWaterColorOceanMed As Boolean = True
    Shared bWaterColorOceanHigh As Boolean = True
    Shared bWaterColorTropicalOceanLow As Boolean = True
    Shared bWaterColorTropicalOceanMed As Boolean = True
    Shared bWaterColorTropicalOceanHigh As Boolean = True

    Shared bWaterReflection As Boolean = True

    ''' <summary>
    ''' bSun, bMoon, bLightning and bFlare have no link to one another here, so any subset of them
    ''' may be True.
    ''' </summary>
    Shared bSun As Boolean = True
    Shared bMoon As Boolean = True
    Shared bLightning As Boolean = True
    Shared bFlare As Boolean = True

    ''' <summary>
    ''' bRoadsHw and bRail are not derived from bRoads, so setting InstallRoads to False still
    ''' leaves InstallRoadsHw reading True until it is cleared on its own.
    ''' </summary>
    Shared bRoads As Boolean = True
    Shared bRoadsHw As Boolean = True
    Shared bRail As Boolean = True

    ''' <summary>
    ''' The Hw variants are also stored apart from their base flags, so any mix of the four values
    ''' is possible, such as bAsphaltRwy False with bAsphaltRwyHw True.
    ''' </summary>
    Shared bAsphaltRwy As Boolean = True
    Shared bAsphaltRwyHw As Boolean = True

    Shared bConcreteRwy As Boolean = True
    Shared bConcreteRwyHw As Boolean = True

    ''' <summary>
    ''' bRwyMarkings and bRwyBump do not depend on the surface switches, so markings can stay True
    ''' while every Rwy surface switch is False.
    ''' </summary>
    Shared bRwyMarkings As Boolean = True
    Shared bRwyBump As Boolean = True

    Shared bAsphaltTwy As Boolean = True
    Shared bConcreteTwy As Boolean = True
    Shared bTwyMarkings As Boolean = True

    ''' <summary>
    ''' The order of the fields in this block differs from the order of their properties further
    ''' down, which has no effect because each property reads only its own field by name.
    ''' </summary>
    Shared bAirportSigns As Boolean = True

    Shared bGroundBump As Boolean = True
    Shared bAirportClutter As Boolean = True

    Shared bHalo As Boolean = True
    Shared bStrobe As Boolean = True
    Shared bSpot As Boolean = True

    ''' <summary>
    ''' bCockpitPrecip and bExternalPrecip are separate, so either one can be cleared without the
    ''' other.
    ''' </summary>
    Shared bCockpitPrecip As Boolean = True
    Shared bExternalPrecip As Boolean = True

    ''' <summary>
    ''' A Shared Boolean with no initializer would start False, so the True initializers on every
    ''' field above are what make each switch begin selected.
    ''' </summary>
    Shared bThunderstorm As Boolean = True

    ''' <summary>
    ''' Each Install property below follows this pattern: Get returns the backing field as it is,
    ''' and Set stores the passed Value with no check, event or side effect. Reading right after
    ''' setting False therefore returns False.
    ''' </summary>
    Public Shared Property InstallCirrusFew() As Boolean

        Get
            Return bCirrusFew
        End Get
        Set(ByVal Value As Boolean)
            ' Plain assignment with no locking, so if two threads set the same switch, the last
            ' write is the value every reader then sees.
            bCirrusFew = Value
        End Set
    End Property

    Public Shared Property InstallCirrusSct() As Boolean
        Get
            Return bCirrusSct
        End Get
        Set(ByVal Value As Boolean)
            bCirrusSct = Value
        End Set
    End Property

    Public Shared Property InstallCirrusBkn() As Boolean
        Get
            Return bCirrusBkn
        End Get
        Set(ByVal Value As Boolean)
            bCirrusBkn = Value
        End Set
    End Property

    Public Shared Property InstallCirrusOvc() As Boolean
        Get
            Return bCirrusOvc
        End Get
        Set(ByVal Value As Boolean)
            bCirrusOvc = Value
        End Set
    End Property

    ''' <summary>
    ''' This setter does not look at the cirrus switches, so InstallClouds3D may be True while all
    ''' four cirrus values are False.
    ''' </summary>
    Public Shared Property InstallClouds3D() As Boolean
        Get
            Return bClouds3D
        End Get
        Set(ByVal Value As Boolean)
            bClouds3D = Value
        End Set
    End Property

    Public Shared Property InstallSkyDawn() As Boolean
        Get
            Return bSkyDawn
        End Get
        Set(ByVal Value As Boolean)
            bSkyDawn = Value
        End Set
    End Property

    Public Shared Property InstallSkyDay() As Boolean
        Get
            Return bSkyDay
        End Get
        Set(ByVal Value As Boolean)
            bSkyDay = Value
        End Set
    End Property

    Public Shared Property InstallSkyDusk() As Boolean
        Get
            Return bSkyDusk
        End Get
        Set(ByVal Value As Boolean)
            bSkyDusk = Value
        End Set
    End Property

    Public Shared Property InstallSkyNight() As Boolean
        Get
            Return bSkyNight
        End Get
        Set(ByVal Value As Boolean)
            bSkyNight = Value
        End Set
    End Property

    Public Shared Property InstallWaterWaves() As Boolean
        Get
            Return bWaterWaves
        End Get
        Set(ByVal Value As Boolean)
            bWaterWaves = Value
        End Set
    End Property

    ''' <summary>
    ''' The water colour properties map one to one onto the fields with the same suffix, for example
    ''' InstallWaterColorOceanMed onto bWaterColorOceanMed.
    ''' </summary>
    Public Shared Property InstallWaterColorInlandBlue() As Boolean
        Get
            Return bWaterColorInlandBlue
        End Get
        Set(ByVal Value As Boolean)
            bWaterColorInlandBlue = Value
        End Set
    End Property

    Public Shared Property InstallWaterColorInlandBrown() As Boolean
        Get
            Return bWaterColorInlandBrown
        End Get
        Set(ByVal Value As Boolean)
            bWaterColorInlandBrown = Value
        End Set
    End Property

    Public Shared Property InstallWaterColorOceanLow() As Boolean
        Get
            Return bWaterColorOceanLow
        End Get
        Set(ByVal Value As Boolean)
            bWaterColorOceanLow = Value
        End Set
    End Property
    Public Shared Property InstallWaterColorOceanMed() As Boolean
        Get
            Return bWaterColorOceanMed
        End Get
        Set(ByVal Value As Boolean)
            bWaterColorOceanMed = Value
        End Set
    End Property
    Public Shared Property InstallWaterColorOceanHigh() As Boolean
        Get
            Return bWaterColorOceanHigh
        End Get
        Set(ByVal Value As Boolean)
            bWaterColorOceanHigh = Value
        End Set
    End Property

    Public Shared Property InstallWaterColorTropicalOceanLow() As Boolean
        Get
            Return bWaterColorTropicalOceanLow
        End Get
        Set(ByVal Value As Boolean)
            bWaterColorTropicalOceanLow = Value
        End Set
    End Property

    Public Shared Property InstallWaterColorTropicalOceanMed() As Boolean
        Get
            Return bWaterColorTropicalOceanMed
        End Get
        Set(ByVal Value As Boolean)
            bWaterColorTropicalOceanMed = Value
        End Set
    End Property

    Public Shared Property InstallWaterColorTropicalOceanHigh() As Boolean
        Get
            Return bWaterColorTropicalOceanHigh
        End Get
        Set(ByVal Value As Boolean)
            bWaterColorTropicalOceanHigh = Value
        End Set
    End Property

    Public Shared Property InstallWaterReflection() As Boolean
        Get
            Return bWaterReflection
        End Get
        Set(ByVal Value As Boolean)
            bWaterReflection = Value
        End Set
    End Property

    Public Shared Property InstallSun() As Boolean
        Get
            Return bSun
        End Get
        Set(ByVal Value As Boolean)
            bSun = Value
        End Set
    End Property

    Public Shared Property InstallMoon() As Boolean
        Get
            Return bMoon
        End Get
        Set(ByVal Value As Boolean)
            bMoon = Value
        End Set
    End Property

    Public Shared Property InstallLightning() As Boolean
        Get
            Return bLightning
        End Get
        Set(ByVal Value As Boolean)
            bLightning = Value
        End Set
    End Property

    Public Shared Property InstallFlare() As Boolean
        Get
            Return bFlare
        End Get
        Set(ByVal Value As Boolean)
            bFlare = Value
        End Set
    End Property

    Public Shared Property InstallRoads() As Boolean
        Get
            Return bRoads
        End Get
        Set(ByVal Value As Boolean)
            bRoads = Value
        End Set
    End Property

    ''' <summary>
    ''' Independent of InstallRoads, so a caller that needs both cleared must set each one.
    ''' </summary>
    Public Shared Property InstallRoadsHw() As Boolean
        Get
            Return bRoadsHw
        End Get
        Set(ByVal Value As Boolean)
            bRoadsHw = Value
        End Set
    End Property

    Public Shared Property InstallRail() As Boolean
        Get
            Return bRail
        End Get
        Set(ByVal Value As Boolean)
            bRail = Value
        End Set
    End Property

    Public Shared Property InstallAsphaltRwy() As Boolean
        Get
            Return bAsphaltRwy
        End Get
        Set(ByVal Value As Boolean)
            bAsphaltRwy = Value
        End Set
    End Property

    ''' <summary>
    ''' Separate from InstallAsphaltRwy, so the two values can disagree.
    ''' </summary>
    Public Shared Property InstallAsphaltRwyHw() As Boolean
        Get
            Return bAsphaltRwyHw
        End Get
        Set(ByVal Value As Boolean)
            bAsphaltRwyHw = Value
        End Set
    End Property

    Public Shared Property InstallConcreteRwy() As Boolean
        Get
            Return bConcreteRwy
        End Get
        Set(ByVal Value As Boolean)
            bConcreteRwy = Value
        End Set
    End Property

    ''' <summary>
    ''' Separate from InstallConcreteRwy, so clearing one leaves the other unchanged.
    ''' </summary>
    Public Shared Property InstallConcreteRwyHw() As Boolean
        Get
            Return bConcreteRwyHw
        End Get
        Set(ByVal Value As Boolean)
            bConcreteRwyHw = Value
        End Set
    End Property

    Public Shared Property InstallRwyMarkings() As Boolean
        Get
            Return bRwyMarkings
        End Get
        Set(ByVal Value As Boolean)
            bRwyMarkings = Value
        End Set
    End Property

    Public Shared Property InstallRwyBump() As Boolean
        Get
            Return bRwyBump
        End Get
        Set(ByVal Value As Boolean)
            bRwyBump = Value
        End Set
    End Property

    Public Shared Property InstallAsphaltTwy() As Boolean
        Get
            Return bAsphaltTwy
        End Get
        Set(ByVal Value As Boolean)
            bAsphaltTwy = Value
        End Set
    End Property

    Public Shared Property InstallConcreteTwy() As Boolean
        Get
            Return bConcreteTwy
        End Get
        Set(ByVal Value As Boolean)
            bConcreteTwy = Value
        End Set
    End Property
    Public Shared Property InstallTwyMarkings() As Boolean
        Get
            Return bTwyMarkings
        End Get
        Set(ByVal Value As Boolean)
            bTwyMarkings = Value
        End Set
    End Property

    Public Shared Property InstallGroundBump() As Boolean
        Get
            Return bGroundBump
        End Get
        Set(ByVal Value As Boolean)
            bGroundBump = Value
        End Set
    End Property

    Public Shared Property InstallAirportClutter() As Boolean
        Get
            Return bAirportClutter
        End Get
        Set(ByVal Value As Boolean)
            bAirportClutter = Value
        End Set
    End Property

    ''' <summary>
    ''' Placed after InstallAirportClutter even though its field is declared earlier; the getter
    ''' still returns bAirportSigns.
    ''' </summary>
    Public Shared Property InstallAirportSigns() As Boolean
        Get
            Return bAirportSigns
        End Get
        Set(ByVal Value As Boolean)
            bAirportSigns = Value
        End Set
    End Property

    Public Shared Property InstallHalo() As Boolean
        Get
            Return bHalo
        End Get
        Set(ByVal Value As Boolean)
            bHalo = Value
        End Set
    End Property

    Public Shared Property InstallStrobe() As Boolean
        Get
            Return bStrobe
        End Get
        Set(ByVal Value As Boolean)
            bStrobe = Value
        End Set
    End Property
    Public Shared Property InstallSpot() As Boolean
        Get
            Return bSpot
        End Get
        Set(ByVal Value As Boolean)
            bSpot = Value
        End Set
    End Property

    Public Shared Property InstallCockpitPrecip() As Boolean
        Get
            Return bCockpitPrecip
        End Get
        Set(ByVal Value As Boolean)
            bCockpitPrecip = Value
        End Set
    End Property

    Public Shared Property InstallExternalPrecip() As Boolean
        Get
            Return bExternalPrecip
        End Get
        Set(ByVal Value As Boolean)
            bExternalPrecip = Value
        End Set
    End Property

    Public Shared Property InstallThunderstorm() As Boolean
        Get
            Return bThunderstorm
        End Get
        Set(ByVal Value As Boolean)
            bThunderstorm = Value
        End Set
    End Property


End Class
