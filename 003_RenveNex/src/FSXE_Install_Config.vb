' Saves a set of on/off install choices held in FSXE_Install_Props to installConfig.xml under
' FSXE_Data_Class.FSXEAppData, and loads them back. WriteInstallConfig opens the file, writes one
' InstallConfig root, and calls six group writers that each add File elements holding a Name and a
' value. ReadInstallConfig first writes the file from the current in-memory values if it is
' missing. It then pairs each Name with its value by position and hands the pair to
' PopInstallProperty, which sets the matching property. It also counts the entries whose value
' reads "True" in FSXE_Data_Class.installConfigTrueCount.
Imports System.Xml
Imports System.IO

''' <summary>
''' Every member is Shared and the class holds no fields, so all state it reads or changes lives in
''' FSXE_Install_Props and FSXE_Data_Class.
''' </summary>
Public Class FSXE_Install_Config

    ''' <summary>
    ''' Writes all 44 entries (8 sky, 5 clouds, 10 water, 12 airport, 6 lights, 3 roads) from
    ''' whatever values FSXE_Install_Props holds at the moment of the call. It catches nothing, so a
    ''' failure to create the file reaches the caller; when ReadInstallConfig is the caller, its Try
    ''' logs it.
    ''' </summary>
    Public Shared Sub WriteInstallConfig()
        ' This constructor creates the file or overwrites an existing one. Passing Nothing as the
        ' encoding makes the writer emit UTF-8.
        Dim installConfig As New XmlTextWriter(FSXE_Data_Class.FSXEAppData & "\installConfig.xml", Nothing)
        With installConfig
            ' Indentation only affects layout. The reader takes the InnerText of the leaf Name and
            ' value elements, so spacing does not change what is loaded.
            .Indentation = 4
            .IndentChar = " "c
            .Formatting = Formatting.Indented
            .WriteStartDocument()
            .WriteComment("This Is The List Of Install Properties")
            ' XML allows a single root, so every File element written by the group methods below
            ' must sit inside this element and be closed before it.
            .WriteStartElement("InstallConfig")
            ' The order of these calls only sets the order of File elements. PopInstallProperty
            ' matches by name, not position, so reordering groups is harmless as long as each File
            ' keeps exactly one Name and one value.
            WriteSky(installConfig)
            WriteClouds(installConfig)
            WriteWater(installConfig)
            WriteAirport(installConfig)
            WriteLights(installConfig)
            WriteRoads(installConfig)
            .WriteEndElement()
            ' WriteEndDocument also closes any element left open, but the explicit WriteEndElement
            ' above keeps the nesting visible.
            .WriteEndDocument()
        End With
        ' The file must be flushed and closed before ReadInstallConfig loads it straight after
        ' creating it. Otherwise the content may still be buffered and the handle held.
        installConfig.Flush()
        installConfig.Close()
    End Sub

    ''' <summary>
    ''' Each entry is a File element with Name first and value second. ReadInstallConfig relies on
    ''' that one-to-one shape when it pairs the two tag lists by index.
    ''' </summary>
    Private Shared Sub WriteSky(ByVal myWriter As XmlTextWriter)
        With myWriter
            'Textures
            .WriteStartElement("File")
            .WriteElementString("Name", "SkyDawn")
            ' The value text is later parsed with CBool and also compared against "True", so it
            ' must be the text form of a Boolean.
            .WriteElementString("value", FSXE_Install_Props.InstallSkyDawn)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "SkyDay")
            .WriteElementString("value", FSXE_Install_Props.InstallSkyDay)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "SkyDusk")
            .WriteElementString("value", FSXE_Install_Props.InstallSkyDusk)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "SkyNight")
            .WriteElementString("value", FSXE_Install_Props.InstallSkyNight)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "Sun")
            .WriteElementString("value", FSXE_Install_Props.InstallSun)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "Moon")
            .WriteElementString("value", FSXE_Install_Props.InstallMoon)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "Lightning")
            .WriteElementString("value", FSXE_Install_Props.InstallLightning)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "Flare")
            .WriteElementString("value", FSXE_Install_Props.InstallFlare)
            .WriteEndElement()
        End With
    End Sub

    ''' <summary>
    ''' Same File/Name/value shape as WriteSky, for the five cloud entries. Each Name string here
    ''' must match a Case label in PopInstallProperty.
    ''' </summary>
    Private Shared Sub WriteClouds(ByVal myWriter As XmlTextWriter)
        With myWriter
            'Textures
            .WriteStartElement("File")
            .WriteElementString("Name", "CirrusFew")
            .WriteElementString("value", FSXE_Install_Props.InstallCirrusFew)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "CirrusSct")
            .WriteElementString("value", FSXE_Install_Props.InstallCirrusSct)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "CirrusBkn")
            .WriteElementString("value", FSXE_Install_Props.InstallCirrusBkn)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "CirrusOvc")
            .WriteElementString("value", FSXE_Install_Props.InstallCirrusOvc)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "Clouds3D")
            .WriteElementString("value", FSXE_Install_Props.InstallClouds3D)
            .WriteEndElement()
        End With
    End Sub

    ''' <summary>
    ''' The Name strings here differ from the property names (for example "Waves" stands for
    ''' InstallWaterWaves, "oceanLow" for InstallWaterColorOceanLow). Renaming either side means
    ''' changing the matching Case label in PopInstallProperty as well.
    ''' </summary>
    Private Shared Sub WriteWater(ByVal myWriter As XmlTextWriter)
        With myWriter
            'Textures
            .WriteStartElement("File")
            .WriteElementString("Name", "Waves")
            .WriteElementString("value", FSXE_Install_Props.InstallWaterWaves)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "Reflection")
            .WriteElementString("value", FSXE_Install_Props.InstallWaterReflection)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "inlandBlue")
            .WriteElementString("value", FSXE_Install_Props.InstallWaterColorInlandBlue)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "inlandBrown")
            .WriteElementString("value", FSXE_Install_Props.InstallWaterColorInlandBrown)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "oceanLow")
            .WriteElementString("value", FSXE_Install_Props.InstallWaterColorOceanLow)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "oceanMed")
            .WriteElementString("value", FSXE_Install_Props.InstallWaterColorOceanMed)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "oceanHigh")
            .WriteElementString("value", FSXE_Install_Props.InstallWaterColorOceanHigh)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "tropicalOceanLow")
            .WriteElementString("value", FSXE_Install_Props.InstallWaterColorTropicalOceanLow)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "tropicalOceanMed")
            .WriteElementString("value", FSXE_Install_Props.InstallWaterColorTropicalOceanMed)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "tropicalOceanHigh")
            .WriteElementString("value", FSXE_Install_Props.InstallWaterColorTropicalOceanHigh)
            .WriteEndElement()
        End With
    End Sub

    ''' <summary>
    ''' Writes twelve entries that PopInstallProperty splits into its airport, taxiway and runway
    ''' groups. Here they are kept as one block.
    ''' </summary>
    Private Shared Sub WriteAirport(ByVal myWriter As XmlTextWriter)
        With myWriter
            'Textures
            .WriteStartElement("File")
            .WriteElementString("Name", "AptClutter")
            .WriteElementString("value", FSXE_Install_Props.InstallAirportClutter)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "GroundBump")
            .WriteElementString("value", FSXE_Install_Props.InstallGroundBump)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "AptSign")
            .WriteElementString("value", FSXE_Install_Props.InstallAirportSigns)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "TaxiwayMarks")
            .WriteElementString("value", FSXE_Install_Props.InstallTwyMarkings)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "TaxiConcrete")
            .WriteElementString("value", FSXE_Install_Props.InstallConcreteTwy)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "TaxiAsphalt")
            .WriteElementString("value", FSXE_Install_Props.InstallAsphaltTwy)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "RunwayBump")
            .WriteElementString("value", FSXE_Install_Props.InstallRwyBump)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "RunwayMarks")
            .WriteElementString("value", FSXE_Install_Props.InstallRwyMarkings)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "RwyAsphalt")
            .WriteElementString("value", FSXE_Install_Props.InstallAsphaltRwy)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "RwyAsphaltHw")
            .WriteElementString("value", FSXE_Install_Props.InstallAsphaltRwyHw)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "RwyConcrete")
            .WriteElementString("value", FSXE_Install_Props.InstallConcreteRwy)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "RwyConcreteHw")
            .WriteElementString("value", FSXE_Install_Props.InstallConcreteRwyHw)
            .WriteEndElement()

        End With
    End Sub

    ''' <summary>
    ''' Besides the light entries, this group also carries the cockpit and external precipitation
    ''' and thunderstorm entries.
    ''' </summary>
    Private Shared Sub WriteLights(ByVal myWriter As XmlTextWriter)
        With myWriter
            'Textures
            .WriteStartElement("File")
            .WriteElementString("Name", "Halo")
            .WriteElementString("value", FSXE_Install_Props.InstallHalo)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "Strobe")
            .WriteElementString("value", FSXE_Install_Props.InstallStrobe)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "Spot")
            .WriteElementString("value", FSXE_Install_Props.InstallSpot)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "CockpitPrecip")
            .WriteElementString("value", FSXE_Install_Props.InstallCockpitPrecip)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "ExternalPrecip")
            .WriteElementString("value", FSXE_Install_Props.InstallExternalPrecip)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "Thunderstorms")
            .WriteElementString("value", FSXE_Install_Props.InstallThunderstorm)
            .WriteEndElement()
        End With
    End Sub

    ''' <summary>
    ''' Last group written. It adds the three road and rail entries before WriteInstallConfig closes
    ''' the root.
    ''' </summary>
    Private Shared Sub WriteRoads(ByVal myWriter As XmlTextWriter)
        With myWriter
            .WriteStartElement("File")
            .WriteElementString("Name", "Roads")
            .WriteElementString("value", FSXE_Install_Props.InstallRoads)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "RoadsHw")
            .WriteElementString("value", FSXE_Install_Props.InstallRoadsHw)
            .WriteEndElement()
            .WriteStartElement("File")
            .WriteElementString("Name", "Rail")
            .WriteElementString("value", FSXE_Install_Props.InstallRail)
            .WriteEndElement()
        End With
    End Sub

    ''' <summary>
    ''' Loads the saved choices into FSXE_Install_Props and adds to
    ''' FSXE_Data_Class.installConfigTrueCount. Any exception, from writing, loading or parsing, is
    ''' logged rather than thrown.
    ''' </summary>
    Public Shared Sub ReadInstallConfig()
        Dim installConfig As New XmlDocument()
        Try
            ' On first run there is no file, so one is written from the current in-memory values.
            ' Loading it then sets each property to the value it already had, while still counting
            ' the true entries.
            If Not File.Exists(FSXE_Data_Class.FSXEAppData & "\installConfig.xml") Then
                WriteInstallConfig()
            End If
            installConfig.Load(FSXE_Data_Class.FSXEAppData & "\installConfig.xml")
            Dim X As Integer
            ' GetElementsByTagName returns elements in document order and is case-sensitive. The
            ' X-th Name and X-th value belong to the same File only while every File has exactly
            ' one of each. A hand-edited File missing its value would shift every later pair.
            Dim nodeName As XmlNodeList = installConfig.GetElementsByTagName("Name")
            Dim nodeValue As XmlNodeList = installConfig.GetElementsByTagName("value")
            ' With the 44 entries written by WriteInstallConfig, X runs from 0 to 43. If 30 of the
            ' values read "True", the counter rises by 30.
            For X = 0 To nodeName.Count - 1
                ' CBool throws on text that is not a Boolean, such as "yes". If there are fewer
                ' value elements than Name elements, nodeValue(X) returns Nothing and the
                ' InnerText access throws. Either way control jumps to the Catch, so entries after
                ' the bad one keep their previous in-memory values.
                PopInstallProperty(nodeName(X).InnerText, CBool(nodeValue(X).InnerText))
                ' This is an exact, case-sensitive string match, separate from the CBool parse. A
                ' value of "true" sets the property to True through CBool, but is not counted
                ' here.
                If nodeValue(X).InnerText = "True" Then
                    ' The counter is only added to and is not reset in this method, so each call
                    ' adds onto whatever it already holds. A name with no matching Case is still
                    ' counted if its value is "True".
                    FSXE_Data_Class.installConfigTrueCount += 1
                End If
            Next
        Catch ex As Exception
            ' Only the exception message goes to error_log.txt. Properties set before the failing
            ' entry keep their new values.
            FSXE_Logging.LogMessage(ex.Message, "error_log.txt")
        End Try
    End Sub

    ''' <summary>
    ''' Maps one saved Name to its property. A name matching no Case label falls through the Select
    ''' without effect, so unknown or misspelled entries in the file are ignored.
    ''' </summary>
    Private Shared Sub PopInstallProperty(ByVal propName As String, ByVal value As Boolean)
        Select Case propName
            'Sky
            Case "SkyDawn"
                FSXE_Install_Props.InstallSkyDawn = value
            Case "SkyDay"
                FSXE_Install_Props.InstallSkyDay = value
            Case "SkyDusk"
                FSXE_Install_Props.InstallSkyDusk = value
            Case "SkyNight"
                FSXE_Install_Props.InstallSkyNight = value
            Case "Sun"
                FSXE_Install_Props.InstallSun = value
            Case "Moon"
                FSXE_Install_Props.InstallMoon = value
            Case "Lightning"
                FSXE_Install_Props.InstallLightning = value
            Case "Flare"
                FSXE_Install_Props.InstallFlare = value
                'Clouds
            Case "CirrusFew"
                FSXE_Install_Props.InstallCirrusFew = value
            Case "CirrusSct"
                FSXE_Install_Props.InstallCirrusSct = value
            Case "CirrusBkn"
                FSXE_Install_Props.InstallCirrusBkn = value
            Case "CirrusOvc"
                FSXE_Install_Props.InstallCirrusOvc = value
            Case "Clouds3D"
                FSXE_Install_Props.InstallClouds3D = value
                'Water
            Case "Waves"
                FSXE_Install_Props.InstallWaterWaves = value
            Case "Reflection"
                FSXE_Install_Props.InstallWaterReflection = value
            Case "inlandBlue"
                FSXE_Install_Props.InstallWaterColorInlandBlue = value
            Case "inlandBrown"
                FSXE_Install_Props.InstallWaterColorInlandBrown = value
            Case "oceanLow"
                FSXE_Install_Props.InstallWaterColorOceanLow = value
            Case "oceanMed"
                FSXE_Install_Props.InstallWaterColorOceanMed = value
            Case "oceanHigh"
                FSXE_Install_Props.InstallWaterColorOceanHigh = value
            Case "tropicalOceanLow"
                FSXE_Install_Props.InstallWaterColorTropicalOceanLow = value
            Case "tropicalOceanMed"
                FSXE_Install_Props.InstallWaterColorTropicalOceanMed = value
            Case "tropicalOceanHigh"
                FSXE_Install_Props.InstallWaterColorTropicalOceanHigh = value
                'Airport
            Case "AptClutter"
                FSXE_Install_Props.InstallAirportClutter = value
            Case "GroundBump"
                FSXE_Install_Props.InstallGroundBump = value
            ' The saved name "AptSign" sets InstallAirportSigns. The label must match the string
            ' written by WriteAirport exactly.
            Case "AptSign"
                FSXE_Install_Props.InstallAirportSigns = value
                'Taxiway
            Case "TaxiwayMarks"
                FSXE_Install_Props.InstallTwyMarkings = value
            Case "TaxiConcrete"
                FSXE_Install_Props.InstallConcreteTwy = value
            Case "TaxiAsphalt"
                FSXE_Install_Props.InstallAsphaltTwy = value
                'Runway
            Case "RunwayBump"
                FSXE_Install_Props.InstallRwyBump = value
            Case "RunwayMarks"
                FSXE_Install_Props.InstallRwyMarkings = value
            Case "RwyAsphalt"
                FSXE_Install_Props.InstallAsphaltRwy = value
            Case "RwyAsphaltHw"
                FSXE_Install_Props.InstallAsphaltRwyHw = value
            Case "RwyConcrete"
                FSXE_Install_Props.InstallConcreteRwy = value
            Case "RwyConcreteHw"
                FSXE_Install_Props.InstallConcreteRwyHw = value
                'Lights
            Case "Halo"
                FSXE_Install_Props.InstallHalo = value
            Case "Strobe"
                FSXE_Install_Props.InstallStrobe = value
            Case "Spot"
                FSXE_Install_Props.InstallSpot = value
            Case "CockpitPrecip"
                FSXE_Install_Props.InstallCockpitPrecip = value
            Case "ExternalPrecip"
                FSXE_Install_Props.InstallExternalPrecip = value
            ' The saved name is "Thunderstorms", plural, while the property is
            ' InstallThunderstorm. Both this label and WriteLights must use the same spelling.
            Case "Thunderstorms"
                FSXE_Install_Props.InstallThunderstorm = value
                'Roads
            Case "Roads"
                FSXE_Install_Props.InstallRoads = value
            Case "RoadsHw"
                FSXE_Install_Props.InstallRoadsHw = value
            Case "Rail"
                FSXE_Install_Props.InstallRail = value
        End Select
    End Sub
End Class
