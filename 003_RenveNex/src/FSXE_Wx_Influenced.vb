' Picks one variant for each texture and sound slot, favouring variants whose six stored weather
' values lie close to averages read from a weather data file. GetWeatherData reads those averages
' into FSXE_Wx_influenced_Props. InstallWxInfluenced then runs the category selectors, which
' handle one slot at a time. For each slot, the slot's variants are loaded from WxVariants.xml
' into shared parallel arrays and scored against the averages. A list is then built that holds
' more copies of the closer matches, and it is shuffled before one entry is drawn at random. The
' chosen name and its folder go into FSXE_Texture_Set_Props, and each pick is logged; because the
' arrays are shared, one slot's load, score and draw must finish before the next slot starts.
Imports System.IO
Imports System.Xml

Public Class FSXE_Wx_Influenced
    ''' <summary>
    ''' mTextureVarArray and the six value arrays after it are parallel: index i in each holds the
    ''' name and values of the same variant of the slot being processed, and getTextureVals
    ''' reallocates all seven together for each new slot.
    ''' </summary>
    Private Shared mTextureVarArray() As String
    Private Shared mTextureVisArray() As Integer
    Private Shared mTextureSuWindArray() As Integer
    Private Shared mTextureCloudCoverArray() As Integer
    Private Shared mTextureSnowIntensityArray() As Integer
    Private Shared mTextureRainIntensityArray() As Integer
    Private Shared mTextureAloftWindArray() As Integer
    ''' <summary>
    ''' Holds variant names repeated in proportion to their score, then shuffled; popWeightingArray
    ''' draws the slot's pick from it.
    ''' </summary>
    Private Shared mTextureVarWeightedArray() As String

    ''' <summary>
    ''' Entry point for a weighted pick of every slot. The weights use whatever ASX averages
    ''' FSXE_Wx_influenced_Props holds at call time, which LoadASXConfig sets when GetWeatherData
    ''' has run.
    ''' </summary>
    Public Shared Sub InstallWxInfluenced()
        ' Seeds Rnd from the clock, so that each run makes other picks.
        VBMath.Randomize()
        ' Removing the old log gives the per-variant value dump written during this run a fresh
        ' file.
        If IO.File.Exists((FSXE_Data_Class.FSXEAppData + "\WxInfluencedLog.txt")) = True Then
            Kill(FSXE_Data_Class.FSXEAppData + "\WxInfluencedLog.txt")
        End If
        ' Every exception raised anywhere in the selection chain ends up in this handler, because
        ' no method below catches. Examples are a missing XML file or section, a missing value
        ' element and a non-numeric value. The slots after the failing one then keep their earlier
        ' values, and IsDirty is not set.
        Try
            GetWxRelatedTextures()
        Catch ex As Exception
            FSXE_Error_Logging.LogError(ex.Message, "Install Wx Influenced Error!") 'oops
        End Try
    End Sub

    ''' <summary>
    ''' FSXAppData is joined to the file name with no separator, so it is expected to end with one.
    ''' Without the file, the averages and both dates keep their previous values.
    ''' </summary>
    Public Shared Sub GetWeatherData()
        If File.Exists(((FSXE_Data_Class.FSXAppData + "asx-wx-info.dat"))) = True Then
            ' The data age check in the options screen compares these with the current time.
            FSXE_Data_Class.ASXFileDate = File.GetLastWriteTime(FSXE_Data_Class.FSXAppData + "asx-wx-info.dat")
            ' Both dates are set to the same write time of the data file.
            FSXE_Data_Class.currFiledate = FSXE_Data_Class.ASXFileDate
            LoadASXConfig()
        End If
    End Sub

    ''' <summary>
    ''' Reads key=value lines into the ASX averages and flags; keys are matched without regard to
    ''' case, and unknown keys are ignored.
    ''' </summary>
    Private Shared Sub LoadASXConfig()
        Dim strFilename As String = FSXE_Data_Class.FSXAppData + "asx-wx-info.dat"
        If (strFilename Is Nothing) Then Exit Sub
        ' Dir returns an empty string when no file matches, so a missing file leaves every setting
        ' unchanged.
        If (Dir(strFilename) = "") Then
            Return
        End If
        Dim FSXEIniVal As Integer = 0
        Try
            ' FreeFile supplies an unused file number; it stays 0 until then, which the cleanup in
            ' the handler relies on.
            FSXEIniVal = FreeFile()
            FileOpen(FSXEIniVal, strFilename, OpenMode.Input, OpenAccess.Read, OpenShare.Shared)

            Dim strLine As String = Nothing
            Do Until EOF(FSXEIniVal)
                strLine = LineInput(FSXEIniVal)
                ' Lines of zero or one character, comment lines starting with "//" and section
                ' headers starting with "[" are skipped.
                If strLine.Length > 1 And strLine.StartsWith("//") = False And strLine.StartsWith("[") = False Then
                    If InStr(strLine, "=") Then
                        Dim strTemp() As String = Nothing
                        Dim strKey As String = Nothing
                        Dim strVal As String = Nothing
                        strTemp = Split(strLine, "=")

                        If strTemp IsNot Nothing Then
                            ' Only lines with exactly one "=" are used. For example,
                            ' "AVGCLOUDCOVER = 4" splits into "AVGCLOUDCOVER" and "4", while
                            ' "A=B=C" gives an upper bound of 2 and is ignored.
                            If UBound(strTemp) = 1 Then
                                strKey = Trim(strTemp(0))
                                strVal = Trim(strTemp(1))
                                ' Trim returns a string here, so both checks pass for any split
                                ' line; an empty value instead reaches CBool or CInt.
                                If (strKey Is Nothing) = False And (strVal Is Nothing) = False Then
                                    Select Case UCase(strKey)
                                        Case "AUTOINSTALL"
                                            ' A value that CBool or CInt cannot convert throws,
                                            ' which stops the read at that line. Keys read before
                                            ' it keep their new values, and keys after it keep
                                            ' their old ones.
                                            FSXE_Data_Class.bASXAutoInstall = CBool(strVal)
                                        Case "AVGCLOUDCOVER"
                                            FSXE_Wx_influenced_Props.ASXCloudCover = CInt(strVal)
                                        Case "AVGALOFTWINDSPEED"
                                            FSXE_Wx_influenced_Props.ASXAloftWind = CInt(strVal)
                                        Case "AVGSURFACEWINDSPEED"
                                            FSXE_Wx_influenced_Props.ASXSurfaceWind = CInt(strVal)
                                        Case "AVGSNOWINTENSITY"
                                            FSXE_Wx_influenced_Props.ASXSnowIntensity = CInt(strVal)
                                        Case "AVGRAININTENSITY"
                                            FSXE_Wx_influenced_Props.ASXRainIntensity = CInt(strVal)
                                        Case "AVGSURFACEVIS"
                                            FSXE_Wx_influenced_Props.ASXVisibility = CInt(strVal)
                                        Case "SKYSCAPEMODE"
                                            FSXE_Data_Class.bASXSkyScapeMode = CBool(strVal)
                                        Case Else
                                            'Do Nothing
                                    End Select
                                End If
                            End If
                        End If
                    End If
                End If
            Loop
            FileClose(FSXEIniVal)
        Catch ex As Exception
            ' Closes the file on error so the file number is released even when the read stops
            ' early.
            If FSXEIniVal <> 0 Then FileClose(FSXEIniVal)
            FSXE_Error_Logging.LogError(ex.Message, "ASX Load Wx Values Error!") 'oops
        End Try
    End Sub

    Private Shared Sub GetWxRelatedTextures()
        Call RandomizeWxTextures()
    End Sub

    ''' <summary>
    ''' Runs the nine category selectors in a fixed order, writing a header before each and a
    ''' separator between them into a freshly started RandomizeLog.txt.
    ''' </summary>
    Private Shared Sub RandomizeWxTextures()
        If IO.File.Exists((FSXE_Data_Class.FSXEAppData + "\RandomizeLog.txt")) = True Then
            Kill(FSXE_Data_Class.FSXEAppData + "\RandomizeLog.txt")
        End If
        FSXE_Logging.LogMessage("Airport Variants", "RandomizeLog.txt")
        selectRandomAirports()
        FSXE_Logging.LogMessage("-------------------------------------------------------------------", "RandomizeLog.txt")
        FSXE_Logging.LogMessage("Cloud Variants", "RandomizeLog.txt")
        selectRandomClouds()
        FSXE_Logging.LogMessage("-------------------------------------------------------------------", "RandomizeLog.txt")
        FSXE_Logging.LogMessage("Water Variants", "RandomizeLog.txt")
        selectRandomWater()
        FSXE_Logging.LogMessage("-------------------------------------------------------------------", "RandomizeLog.txt")
        FSXE_Logging.LogMessage("Sky Variants", "RandomizeLog.txt")
        selectRandomSky()
        FSXE_Logging.LogMessage("-------------------------------------------------------------------", "RandomizeLog.txt")
        FSXE_Logging.LogMessage("Sun And Moon Variants", "RandomizeLog.txt")
        selectRandomSunMoon()
        FSXE_Logging.LogMessage("-------------------------------------------------------------------", "RandomizeLog.txt")
        FSXE_Logging.LogMessage("Lightning And Flare Variants", "RandomizeLog.txt")
        selectRandomLightningFlare()
        FSXE_Logging.LogMessage("-------------------------------------------------------------------", "RandomizeLog.txt")
        FSXE_Logging.LogMessage("Road And Rail Variants", "RandomizeLog.txt")
        selectRandomRoadRail()
        FSXE_Logging.LogMessage("-------------------------------------------------------------------", "RandomizeLog.txt")
        FSXE_Logging.LogMessage("Lights Variants", "RandomizeLog.txt")
        selectRandomLights()
        FSXE_Logging.LogMessage("-------------------------------------------------------------------", "RandomizeLog.txt")
        FSXE_Logging.LogMessage("Sounds Variants", "RandomizeLog.txt")
        selectRandomSounds()
        ' Reached only when every category finished without an exception, so the texture set is
        ' flagged as changed only after a full pass.
        FSXE_Texture_Set_Props.IsDirty = True
    End Sub

    ''' <summary>
    ''' Each slot follows the same three steps. A variant name is picked from the Airports section
    ''' of WxVariants.xml under the slot's key and logged. That name is then stored with the folder
    ''' under AppPath\Data\Airports that holds the slot's variants.
    ''' </summary>
    Private Shared Sub selectRandomAirports()
        Dim strItem As String
        ' When no variant is listed or kept for the key, the stored name is "X Graphics Default"
        ' while the path is still set to the slot folder.
        strItem = popTextureProp("Airports", "runway12")
        writeToRandomizeLog("Asphalt Runway Variant ", strItem)
        FSXE_Texture_Set_Props.mRwyAsphalt = strItem
        FSXE_Texture_Set_Props.mRwyAsphaltPath = FSXE_Data_Class.AppPath + "\Data\Airports\runway12\"

        strItem = popTextureProp("Airports", "runway12_hw")
        writeToRandomizeLog("Asphalt Runway HW Variant ", strItem)
        FSXE_Texture_Set_Props.mRwyAsphaltHw = strItem
        FSXE_Texture_Set_Props.mRwyAsphaltHwPath = FSXE_Data_Class.AppPath + "\Data\Airports\runway12_hw\"

        strItem = popTextureProp("Airports", "runway11")
        writeToRandomizeLog("Concrete Runway Variant ", strItem)
        FSXE_Texture_Set_Props.mRwyConcrete = strItem
        FSXE_Texture_Set_Props.mRwyConcretePath = FSXE_Data_Class.AppPath + "\Data\Airports\runway11\"

        strItem = popTextureProp("Airports", "runway11_hw")
        writeToRandomizeLog("Concrete Runway HW Variant ", strItem)
        FSXE_Texture_Set_Props.mRwyConcreteHw = strItem
        FSXE_Texture_Set_Props.mRwyConcreteHwPath = FSXE_Data_Class.AppPath + "\Data\Airports\runway11_hw\"

        strItem = popTextureProp("Airports", "runway_marks")
        writeToRandomizeLog("Runway Markings Variant ", strItem)
        FSXE_Texture_Set_Props.mRwyMarks = strItem
        FSXE_Texture_Set_Props.mRwyMarksPath = FSXE_Data_Class.AppPath + "\Data\Airports\runway_marks\"

        strItem = popTextureProp("Airports", "runway_bump")
        writeToRandomizeLog("Runway Bump Variant ", strItem)
        FSXE_Texture_Set_Props.mRwyBump = strItem
        FSXE_Texture_Set_Props.mRwyBumpPath = FSXE_Data_Class.AppPath + "\Data\Airports\runway_bump\"

        strItem = popTextureProp("Airports", "taxi_asphalt")
        writeToRandomizeLog("Asphalt Taxiway Variant ", strItem)
        FSXE_Texture_Set_Props.mTwyAsphalt = strItem
        FSXE_Texture_Set_Props.mTwyAsphaltPath = FSXE_Data_Class.AppPath + "\Data\Airports\taxi_asphalt\"

        strItem = popTextureProp("Airports", "taxi_concrete")
        writeToRandomizeLog("Concrete Taxiway Variant ", strItem)
        FSXE_Texture_Set_Props.mTwyConcrete = strItem
        FSXE_Texture_Set_Props.mTwyConcretePath = FSXE_Data_Class.AppPath + "\Data\Airports\taxi_concrete\"

        strItem = popTextureProp("Airports", "taxiway_marks")
        writeToRandomizeLog("Taxiway Markings Variant ", strItem)
        FSXE_Texture_Set_Props.mTwyMarks = strItem
        FSXE_Texture_Set_Props.mTwyMarksPath = FSXE_Data_Class.AppPath + "\Data\Airports\taxiway_marks\"

        strItem = popTextureProp("Airports", "aptsign")
        writeToRandomizeLog("Airport Signs Variant ", strItem)
        FSXE_Texture_Set_Props.mAptsign = strItem
        FSXE_Texture_Set_Props.mAptsignPath = FSXE_Data_Class.AppPath + "\Data\Airports\aptsign\"

        strItem = popTextureProp("Airports", "detail1")
        writeToRandomizeLog("Ground Bump Variant ", strItem)
        FSXE_Texture_Set_Props.mDetail1 = strItem
        FSXE_Texture_Set_Props.mDetail1Path = FSXE_Data_Class.AppPath + "\Data\Airports\detail1\"

        strItem = popTextureProp("Airports", "airport_clutter")
        writeToRandomizeLog("Airport Clutter Variant ", strItem)
        FSXE_Texture_Set_Props.mAirportClutter = strItem
        FSXE_Texture_Set_Props.mAirportClutterPath = FSXE_Data_Class.AppPath + "\Data\Airports\airport_clutter\"
    End Sub

    ''' <summary>
    ''' Picks the water slots from the Water section. Each XML key here matches the name of the
    ''' folder stored for it.
    ''' </summary>
    Private Shared Sub selectRandomWater()
        Dim strItem As String
        strItem = popTextureProp("Water", "wave")
        writeToRandomizeLog("Waves Variant ", strItem)
        FSXE_Texture_Set_Props.mWaterWave = strItem
        FSXE_Texture_Set_Props.mWaterWavePath = FSXE_Data_Class.AppPath + "\Data\Water\wave\"

        strItem = popTextureProp("Water", "reflection")
        writeToRandomizeLog("Reflection Variant ", strItem)
        FSXE_Texture_Set_Props.mWaterReflection = strItem
        FSXE_Texture_Set_Props.mWaterReflectionPath = FSXE_Data_Class.AppPath + "\Data\Water\reflection\"

        strItem = popTextureProp("Water", "colorInlandBlue")
        writeToRandomizeLog("Inland Blue Variant ", strItem)
        FSXE_Texture_Set_Props.mWaterColorInlandBlue = strItem
        FSXE_Texture_Set_Props.mWaterColorInlandBluePath = FSXE_Data_Class.AppPath + "\Data\Water\colorInlandBlue\"

        strItem = popTextureProp("Water", "colorInlandBrown")
        writeToRandomizeLog("Inland Brown Variant ", strItem)
        FSXE_Texture_Set_Props.mWaterColorInlandBrown = strItem
        FSXE_Texture_Set_Props.mWaterColorInlandBrownPath = FSXE_Data_Class.AppPath + "\Data\Water\colorInlandBrown\"

        strItem = popTextureProp("Water", "colorOceanLow")
        writeToRandomizeLog("Ocean Low Variant ", strItem)
        FSXE_Texture_Set_Props.mWaterColorOceanLow = strItem
        FSXE_Texture_Set_Props.mWaterColorOceanLowPath = FSXE_Data_Class.AppPath + "\Data\Water\colorOceanLow\"

        strItem = popTextureProp("Water", "colorOceanMed")
        writeToRandomizeLog("Ocean Med Variant ", strItem)
        FSXE_Texture_Set_Props.mWaterColorOceanMed = strItem
        FSXE_Texture_Set_Props.mWaterColorOceanMedPath = FSXE_Data_Class.AppPath + "\Data\Water\colorOceanMed\"

        strItem = popTextureProp("Water", "colorOceanHigh")
        writeToRandomizeLog("Ocean High Variant ", strItem)
        FSXE_Texture_Set_Props.mWaterColorOceanHigh = strItem
        FSXE_Texture_Set_Props.mWaterColorOceanHighPath = FSXE_Data_Class.AppPath + "\Data\Water\colorOceanHigh\"

        strItem = popTextureProp("Water", "colorTropicalOceanLow")
        writeToRandomizeLog("Tropical Ocean Low Variant ", strItem)
        FSXE_Texture_Set_Props.mWaterColorTropicalOceanLow = strItem
        FSXE_Texture_Set_Props.mWaterColorTropicalOceanLowPath = FSXE_Data_Class.AppPath + "\Data\Water\colorTropicalOceanLow\"

        strItem = popTextureProp("Water", "colorTropicalOceanMed")
        writeToRandomizeLog("Tropical Ocean Med Variant ", strItem)
        FSXE_Texture_Set_Props.mWaterColorTropicalOceanMed = strItem
        FSXE_Texture_Set_Props.mWaterColorTropicalOceanMedPath = FSXE_Data_Class.AppPath + "\Data\Water\colorTropicalOceanMed\"

        strItem = popTextureProp("Water", "colorTropicalOceanHigh")
        writeToRandomizeLog("Tropical Ocean High Variant ", strItem)
        FSXE_Texture_Set_Props.mWaterColorTropicalOceanHigh = strItem
        FSXE_Texture_Set_Props.mWaterColorTropicalOceanHighPath = FSXE_Data_Class.AppPath + "\Data\Water\colorTropicalOceanHigh\"
    End Sub

    ''' <summary>
    ''' Cirrus slots come from the Cirrus_Clouds section and the three solid cloud slots from
    ''' Solid_Clouds, though all seven folders sit under Data\Clouds.
    ''' </summary>
    Private Shared Sub selectRandomClouds()
        Dim strItem As String
        ' In skyscape mode, getTextureVals keeps only variants whose name contains "skyscape" for
        ' this slot and the next two, but not for cirrus_ovc.
        strItem = popTextureProp("Cirrus_Clouds", "cirrus_few")
        writeToRandomizeLog("Cirrus Few Variant ", strItem)
        FSXE_Texture_Set_Props.mCirrusFew = strItem
        FSXE_Texture_Set_Props.mCirrusFewPath = FSXE_Data_Class.AppPath + "\Data\Clouds\cirrus_few\"

        ' The XML key cirrus_sct and the folder name cirrus_scattered differ, as do the keys and
        ' folder names of the broken and overcast slots below.
        strItem = popTextureProp("Cirrus_Clouds", "cirrus_sct")
        writeToRandomizeLog("Cirrus Scattered Variant ", strItem)
        FSXE_Texture_Set_Props.mCirrusSct = strItem
        FSXE_Texture_Set_Props.mCirrusSctPath = FSXE_Data_Class.AppPath + "\Data\Clouds\cirrus_scattered\"

        strItem = popTextureProp("Cirrus_Clouds", "cirrus_bkn")
        writeToRandomizeLog("Cirrus Broken Variant ", strItem)
        FSXE_Texture_Set_Props.mCirrusBkn = strItem
        FSXE_Texture_Set_Props.mCirrusBknPath = FSXE_Data_Class.AppPath + "\Data\Clouds\cirrus_broken\"

        strItem = popTextureProp("Cirrus_Clouds", "cirrus_ovc")
        writeToRandomizeLog("Cirrus Overcast Variant ", strItem)
        FSXE_Texture_Set_Props.mCirrusOvc = strItem
        FSXE_Texture_Set_Props.mCirrusOvcPath = FSXE_Data_Class.AppPath + "\Data\Clouds\cirrus_overcast\"


        strItem = popTextureProp("Solid_Clouds", "stratus")
        writeToRandomizeLog("Stratus Variant ", strItem)
        FSXE_Texture_Set_Props.mStratus = strItem
        FSXE_Texture_Set_Props.mStratusPath = FSXE_Data_Class.AppPath + "\Data\Clouds\stratus\"

        strItem = popTextureProp("Solid_Clouds", "wispy")
        writeToRandomizeLog("Wispy Variant ", strItem)
        FSXE_Texture_Set_Props.mWispy = strItem
        FSXE_Texture_Set_Props.mWispyPath = FSXE_Data_Class.AppPath + "\Data\Clouds\wispy\"

        strItem = popTextureProp("Solid_Clouds", "cumulus")
        writeToRandomizeLog("Cumulus Variant ", strItem)
        FSXE_Texture_Set_Props.mCumulus = strItem
        FSXE_Texture_Set_Props.mCumulusPath = FSXE_Data_Class.AppPath + "\Data\Clouds\cumulus\"
    End Sub

    ''' <summary>
    ''' Picks the four time-of-day sky slots from the Sky section.
    ''' </summary>
    Private Shared Sub selectRandomSky()
        Dim strItem As String
        strItem = popTextureProp("Sky", "sky_dawn")
        writeToRandomizeLog("Sky Dawn Variant ", strItem)
        FSXE_Texture_Set_Props.mSkyDawn = strItem
        FSXE_Texture_Set_Props.mSkyDawnPath = FSXE_Data_Class.AppPath + "\Data\Sky\sky_dawn\"

        strItem = popTextureProp("Sky", "sky_day")
        writeToRandomizeLog("Sky Day Variant ", strItem)
        FSXE_Texture_Set_Props.mSkyDay = strItem
        FSXE_Texture_Set_Props.mSkyDayPath = FSXE_Data_Class.AppPath + "\Data\Sky\sky_day\"

        strItem = popTextureProp("Sky", "sky_dusk")
        writeToRandomizeLog("Sky Dusk Variant ", strItem)
        FSXE_Texture_Set_Props.mSkyDusk = strItem
        FSXE_Texture_Set_Props.mSkyDuskPath = FSXE_Data_Class.AppPath + "\Data\Sky\sky_dusk\"

        strItem = popTextureProp("Sky", "sky_night")
        writeToRandomizeLog("Sky Night Variant ", strItem)
        FSXE_Texture_Set_Props.mSkyNight = strItem
        FSXE_Texture_Set_Props.mSkyNightPath = FSXE_Data_Class.AppPath + "\Data\Sky\sky_night\"
    End Sub

    ''' <summary>
    ''' The XML keys Sun and Moon match the folder names under Data\Sun_And_Moon.
    ''' </summary>
    Private Shared Sub selectRandomSunMoon()
        Dim strItem As String
        strItem = popTextureProp("Sun_And_Moon", "Sun")
        writeToRandomizeLog("Sun Variant ", strItem)
        FSXE_Texture_Set_Props.mSun = strItem
        FSXE_Texture_Set_Props.mSunPath = FSXE_Data_Class.AppPath + "\Data\Sun_And_Moon\Sun\"

        strItem = popTextureProp("Sun_And_Moon", "Moon")
        writeToRandomizeLog("Moon Variant ", strItem)
        FSXE_Texture_Set_Props.mMoon = strItem
        FSXE_Texture_Set_Props.mMoonPath = FSXE_Data_Class.AppPath + "\Data\Sun_And_Moon\Moon\"
    End Sub

    ''' <summary>
    ''' Picks the lightning and flare slots from the Lightning_And_Flare section.
    ''' </summary>
    Private Shared Sub selectRandomLightningFlare()
        Dim strItem As String
        strItem = popTextureProp("Lightning_And_Flare", "Lightning")
        writeToRandomizeLog("Lightning Variant ", strItem)
        FSXE_Texture_Set_Props.mLightning = strItem
        FSXE_Texture_Set_Props.mLightningPath = FSXE_Data_Class.AppPath + "\Data\Lightning_And_Flare\Lightning\"

        strItem = popTextureProp("Lightning_And_Flare", "Flare")
        writeToRandomizeLog("Flare Variant ", strItem)
        FSXE_Texture_Set_Props.mFlare = strItem
        FSXE_Texture_Set_Props.mFlarePath = FSXE_Data_Class.AppPath + "\Data\Lightning_And_Flare\Flare\"
    End Sub

    ''' <summary>
    ''' The Railroad key is stored in the mRail fields, while Road and Road_Hw go to the mRoads
    ''' fields.
    ''' </summary>
    Private Shared Sub selectRandomRoadRail()
        Dim strItem As String
        strItem = popTextureProp("Road_And_Rail", "Road")
        writeToRandomizeLog("Road Variant ", strItem)
        FSXE_Texture_Set_Props.mRoads = strItem
        FSXE_Texture_Set_Props.mRoadsPath = FSXE_Data_Class.AppPath + "\Data\Road_And_Rail\Road\"

        strItem = popTextureProp("Road_And_Rail", "Road_Hw")
        writeToRandomizeLog("Road Hw Variant ", strItem)
        FSXE_Texture_Set_Props.mRoadsHw = strItem
        FSXE_Texture_Set_Props.mRoadsHwPath = FSXE_Data_Class.AppPath + "\Data\Road_And_Rail\Road_Hw\"

        strItem = popTextureProp("Road_And_Rail", "Railroad")
        writeToRandomizeLog("Railroad Variant ", strItem)
        FSXE_Texture_Set_Props.mRail = strItem
        FSXE_Texture_Set_Props.mRailPath = FSXE_Data_Class.AppPath + "\Data\Road_And_Rail\Railroad\"
    End Sub

    ''' <summary>
    ''' The log labels name what each light slot shows, while the keys and folders use halo, strobe
    ''' and spot.
    ''' </summary>
    Private Shared Sub selectRandomLights()
        Dim strItem As String
        strItem = popTextureProp("Lights", "halo")
        writeToRandomizeLog("Runway Lights Variant ", strItem)
        FSXE_Texture_Set_Props.mHalo = strItem
        FSXE_Texture_Set_Props.mHaloPath = FSXE_Data_Class.AppPath + "\Data\Lights\halo\"

        strItem = popTextureProp("Lights", "strobe")
        writeToRandomizeLog("Aircraft Strobe Variant ", strItem)
        FSXE_Texture_Set_Props.mStrobe = strItem
        FSXE_Texture_Set_Props.mStrobePath = FSXE_Data_Class.AppPath + "\Data\Lights\strobe\"

        strItem = popTextureProp("Lights", "spot")
        writeToRandomizeLog("Landing Lights Variant ", strItem)
        FSXE_Texture_Set_Props.mSpot = strItem
        FSXE_Texture_Set_Props.mSpotPath = FSXE_Data_Class.AppPath + "\Data\Lights\spot\"
    End Sub

    ''' <summary>
    ''' Sound slots use the same weather weighting as textures, with their variants listed in the
    ''' Sounds section.
    ''' </summary>
    Private Shared Sub selectRandomSounds()
        Dim strItem As String
        strItem = popTextureProp("Sounds", "precip_cockpit")
        writeToRandomizeLog("Cockpit Precipitation Variant ", strItem)
        FSXE_Texture_Set_Props.mCockpitPrecip = strItem
        FSXE_Texture_Set_Props.mCockpitPrecipPath = FSXE_Data_Class.AppPath + "\Data\Sounds\precip_cockpit\"

        strItem = popTextureProp("Sounds", "precip_external")
        writeToRandomizeLog("External Precipitation Variant ", strItem)
        FSXE_Texture_Set_Props.mExternalPrecip = strItem
        FSXE_Texture_Set_Props.mExternalPrecipPath = FSXE_Data_Class.AppPath + "\Data\Sounds\precip_external\"

        strItem = popTextureProp("Sounds", "thunderstorm")
        writeToRandomizeLog("Thunderstorms Variant ", strItem)
        FSXE_Texture_Set_Props.mThunderstorm = strItem
        FSXE_Texture_Set_Props.mThunderstormPath = FSXE_Data_Class.AppPath + "\Data\Sounds\thunderstorm\"
    End Sub

    ''' <summary>
    ''' The order matters, because popWeightingArray reads the shared arrays that popWxTextureArray
    ''' has just refilled for this slot.
    ''' </summary>
    Private Shared Function popTextureProp(ByVal parentNode As String, ByVal textureName As String) As String
        popWxTextureArray(parentNode, textureName)
        Dim mInstallType As String = popWeightingArray()
        Return mInstallType
    End Function

    ''' <summary>
    ''' Scores each variant of the current slot, then draws one name from the weighted list. It
    ''' returns "X Graphics Default" when the slot has no variants or none scores above 0.
    ''' </summary>
    Private Shared Function popWeightingArray() As String
        Dim visWeighting As Integer, cloudWeighting As Integer
        Dim suWindWeighting As Integer, aloftWindWeighting As Integer
        Dim rainIntensWeighting As Integer, snowIntensWeighting As Integer
        Dim i As Integer
        Dim percArray() As Integer
        Dim pickIndex As Integer
        Dim perc As Integer, variantName As String

        ' Each of the six stored values is compared with the matching ASX average to give a score
        ' from 0 to 100.
        If (mTextureVarArray Is Nothing) = False Then
            'calculate weighting
            For i = 0 To mTextureVarArray.Length - 1
                'visibility
                visWeighting = returnWeightingVal(mTextureVisArray(i), FSXE_Wx_influenced_Props.ASXVisibility)

                'surface wind speed
                suWindWeighting = returnWeightingVal(mTextureSuWindArray(i), FSXE_Wx_influenced_Props.ASXSurfaceWind)

                'cloud cover
                cloudWeighting = returnWeightingVal(mTextureCloudCoverArray(i), FSXE_Wx_influenced_Props.ASXCloudCover)

                'rain intensity
                rainIntensWeighting = returnWeightingVal(mTextureRainIntensityArray(i), FSXE_Wx_influenced_Props.ASXRainIntensity)

                'snow intensity
                snowIntensWeighting = returnWeightingVal(mTextureSnowIntensityArray(i), FSXE_Wx_influenced_Props.ASXSnowIntensity)

                'aloft wind speed
                aloftWindWeighting = returnWeightingVal(mTextureAloftWindArray(i), FSXE_Wx_influenced_Props.ASXAloftWind)

                ' The score is the rounded mean of the six. For example, 100+50+100+80+100+70 =
                ' 500, and 500/6 is 83.33, which CInt makes 83.
                perc = CInt((visWeighting + suWindWeighting + cloudWeighting + snowIntensWeighting + rainIntensWeighting + aloftWindWeighting) / 6)
                ' percArray grows by one slot per variant, so percArray(i) is the score of
                ' mTextureVarArray(i).
                If i = 0 Then
                    ReDim percArray(0)
                Else
                    ReDim Preserve percArray(i)
                End If
                percArray(i) = perc
            Next
            popVarWeightedArray(percArray)
            If mTextureVarWeightedArray Is Nothing = False Then
                ' The minus one turns RandomizeSingleNumber's result, used here and in the shuffle
                ' as a 1-based position, into a 0-based index. Each copy is equally likely, so a
                ' variant's chance is its copy count over the list length.
                pickIndex = FSXE_Randomize.RandomizeSingleNumber(mTextureVarWeightedArray.Length) - 1
                variantName = mTextureVarWeightedArray(pickIndex)
            Else
                variantName = "X Graphics Default"
            End If
        Else
            variantName = "X Graphics Default"
        End If

        Return variantName
    End Function

    ''' <summary>
    ''' Adds CInt(score/10)+1 copies of each variant with a score above 0. The inner loop runs from
    ''' 0 to weightVal inclusive, which gives the extra copy. Scores must line up index by index
    ''' with mTextureVarArray.
    ''' </summary>
    Private Shared Sub popVarWeightedArray(ByVal percArray() As Integer)
        Dim i As Integer, weightVal As Integer, copy As Integer
        Dim weightIdx As Integer
        ' With every score at 0 nothing is added, and the pick falls back to the default.
        mTextureVarWeightedArray = Nothing
        If (mTextureVarArray Is Nothing) = False Then
            For i = 0 To mTextureVarArray.Length - 1
                If percArray Is Nothing = False Then
                    If percArray(i) > 0 Then
                        ' CInt rounds halves to even. So a score of 83 gives 8 and 9 copies, a
                        ' score of 45 gives 4 and 5 copies, and a score of 4 gives 0 and still 1
                        ' copy.
                        weightVal = CInt(percArray(i) / 10)
                        For copy = 0 To weightVal
                            ' weightIdx is local and starts at 0 on each call, so the array is
                            ' built afresh for each texture.
                            If weightIdx = 0 Then
                                ReDim mTextureVarWeightedArray(0)
                            Else
                                ReDim Preserve mTextureVarWeightedArray(weightIdx)
                            End If
                            mTextureVarWeightedArray(weightIdx) = mTextureVarArray(i)
                            weightIdx += 1
                        Next
                    End If
                End If
            Next
        End If
        ' Shuffles only when the list is non-empty; the shuffle itself exits on Nothing.
        shuffleWeightedArray()
    End Sub

    ''' <summary>
    ''' Reorders mTextureVarWeightedArray by drawing indices without replacement. undrawnIndices
    ''' holds the indices not yet drawn and drawOrder the drawing order. Each index appears exactly
    ''' once in drawOrder, so the reordered array keeps the same number of copies of each variant.
    ''' </summary>
    Private Shared Sub shuffleWeightedArray()
        Dim lastIndex As Integer
        Dim j As Integer, position As Integer
        Dim undrawnIndices() As Integer, undrawnCount As Integer, drawnPosition As Integer
        Dim remainingCount As Integer, drawOrder() As Integer
        Dim remainingArray() As Integer
        Dim newStringArray() As String
        If mTextureVarWeightedArray Is Nothing Then
            Exit Sub
        End If
        For position = 0 To mTextureVarWeightedArray.Length - 1
            If position = 0 Then
                ReDim undrawnIndices(0)
            Else
                ReDim Preserve undrawnIndices(position)
            End If
            undrawnIndices(position) = position
        Next
        ' For example, with three entries: undrawn {0,1,2}, and a draw of position 2 takes index
        ' 1. Then undrawn {0,2}, and a draw of 1 takes 0. Then undrawn {2}, which is taken last.
        ' The result is [a(1), a(0), a(2)].
        lastIndex = mTextureVarWeightedArray.Length - 1
        For position = 0 To lastIndex
            If position = 0 Then
                ReDim drawOrder(0)
            Else
                ReDim Preserve drawOrder(position)
            End If
            undrawnCount = undrawnIndices.Length
            ' Draws a 1-based position among the indices still undrawn, so each remaining index
            ' has the same chance.
            drawnPosition = FSXE_Randomize.RandomizeSingleNumber(undrawnCount)
            drawOrder(position) = undrawnIndices(drawnPosition - 1)
            ' On the last draw no index would remain, so remainingArray would stay Nothing and
            ' reading its Length would fail. Skipping the rebuild avoids that.
            If Not undrawnCount = 1 Then
                For j = 0 To undrawnIndices.Length - 1
                    ' Removal is by value, which is exact because every index occurs only once in
                    ' undrawnIndices.
                    If Not undrawnIndices(j) = drawOrder(position) Then
                        If remainingCount = 0 Then
                            ReDim remainingArray(remainingCount)
                        Else
                            ReDim Preserve remainingArray(remainingCount)
                        End If
                        remainingArray(remainingCount) = undrawnIndices(j)
                        remainingCount += 1
                    End If
                Next
                ' Resetting remainingCount makes the next pass rebuild remainingArray from the start.
                remainingCount = 0
                undrawnIndices = Nothing
                ReDim undrawnIndices(remainingArray.Length)
                ' undrawnIndices now refers to the shorter array, one element smaller than before
                ' this draw.
                undrawnIndices = remainingArray
                remainingArray = Nothing
            End If
        Next
        ' Builds the reordered list so that position k holds the entry originally at drawOrder(k).
        For position = 0 To drawOrder.Length - 1
            If position = 0 Then
                ReDim newStringArray(0)
            Else
                ReDim Preserve newStringArray(position)
            End If
            newStringArray(position) = mTextureVarWeightedArray(drawOrder(position))
        Next
        mTextureVarWeightedArray = Nothing
        mTextureVarWeightedArray = newStringArray
    End Sub

    ''' <summary>
    ''' Returns the smaller of the two values as a percentage of the larger. For example, 3 against
    ''' 6 (either way round) gives 50. Equal values, including both 0, give 100, and 0 against any
    ''' positive value gives 0.
    ''' </summary>
    Private Shared Function returnWeightingVal(ByVal fsxeVal As Integer, ByVal asxVal As Integer) As Integer
        Dim weightVal As Integer
        If fsxeVal < asxVal Then
            weightVal = CInt(fsxeVal / asxVal * 100)
        ElseIf asxVal < fsxeVal Then
            weightVal = CInt(asxVal / fsxeVal * 100)
        Else
            weightVal = 100
        End If
        Return weightVal
    End Function

    ''' <summary>
    ''' Refills the shared arrays for one slot. WxVariants.xml is loaded afresh on every call, so
    ''' once per slot, and edits to it between slots are picked up.
    ''' </summary>
    Private Shared Sub popWxTextureArray(ByVal parentNode As String, ByVal textureName As String)
        Dim isFound As Boolean, i As Integer, childIndex As Integer
        Dim mName As String, mXmlNode As XmlNode
        Dim mappingsDoc As XmlDocument = New XmlDocument()
        mappingsDoc.Load(FSXE_Data_Class.FSXEAppData + "\WxVariants.xml")
        ' A missing root or section node makes SelectSingleNode return Nothing, and the ChildNodes
        ' access then throws. That error reaches the handler in InstallWxInfluenced.
        Dim parentNodes As XmlNodeList = mappingsDoc.SelectSingleNode("Wx_Related_Variations").SelectSingleNode(parentNode).ChildNodes
        ' A texture with no entry or no kept variant leaves no list, and the pick falls back to the default.
        mTextureVarArray = Nothing

        For i = 0 To parentNodes.Count - 1
            For childIndex = 0 To parentNodes(i).ChildNodes.Count - 1
                mName = parentNodes(i).ChildNodes(childIndex).InnerText
                ' Each entry's second child is taken as its variant list, so an entry must hold
                ' its name first and its variants second. An entry with fewer than two children
                ' throws here.
                mXmlNode = parentNodes(i).ChildNodes(1)
                ' The key is compared with every child's text, trimmed on both sides and with case
                ' counting.
                If mName.Trim = textureName.Trim Then
                    FSXE_Logging.LogMessage("Wx Influenced Vals For " + mName, "WxInfluencedLog.txt")
                    FSXE_Logging.LogMessage("--------------------------------------------------------", "WxInfluencedLog.txt")
                    ' mName is passed untrimmed, so the cirrus names checked in getTextureVals
                    ' must match the XML text exactly.
                    getTextureVals(mXmlNode, mName, FSXE_Data_Class.bASXSkyScapeMode) 'get values
                    isFound = True
                    Exit For
                End If
            Next
            ' The first matching entry wins, and later entries with the same key are ignored.
            If isFound Then
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns six values in the order cloud, visibility, surface wind, snow, rain, aloft wind.
    ''' Returns Nothing when no entry matches textureName. If the entry matches but variationName
    ''' does not, all six are 5.
    ''' </summary>
    Public Shared Function popWxTextureArray(ByVal parentNode As String, ByVal textureName As String, ByVal variationName As String, ByVal fileName As String) As Integer()
        Dim isFound As Boolean, i As Integer, childIndex As Integer
        Dim mName As String, mXmlNode As XmlNode
        Dim mappingsDoc As XmlDocument = New XmlDocument()
        ' fileName is taken relative to FSXEAppData, which lets callers read a variants file other
        ' than WxVariants.xml.
        mappingsDoc.Load(FSXE_Data_Class.FSXEAppData + "\" + fileName)
        Dim parentNodes As XmlNodeList = mappingsDoc.SelectSingleNode("Wx_Related_Variations").SelectSingleNode(parentNode).ChildNodes
        ' Clearing the array makes a search with no matching entry return Nothing.
        Dim intArray(0) As Integer
        intArray = Nothing
        For i = 0 To parentNodes.Count - 1
            For childIndex = 0 To parentNodes(i).ChildNodes.Count - 1
                mName = parentNodes(i).ChildNodes(childIndex).InnerText
                mXmlNode = parentNodes(i).ChildNodes(1)
                If mName.Trim = textureName.Trim Then
                    FSXE_Logging.LogMessage("Wx Influenced Vals For " + mName, "WxInfluencedLog.txt")
                    FSXE_Logging.LogMessage("--------------------------------------------------------", "WxInfluencedLog.txt")
                    ' The array is a new one filled by the other getTextureVals overload, in
                    ' cloud, visibility, surface wind, snow, rain and aloft wind order. The shared
                    ' arrays are not touched.
                    intArray = getTextureVals(mXmlNode, variationName) 'get values
                    isFound = True
                    Exit For
                End If
            Next
            If isFound Then
                Exit For
            End If
        Next
        isFound = False
        mappingsDoc = Nothing
        Return intArray
    End Function

    ''' <summary>
    ''' Appends each kept variant's name and six values to the shared parallel arrays, logging each
    ''' value. varCount starts at 0 on every call, so the first kept variant reallocates all seven
    ''' arrays and drops the previous slot's data.
    ''' </summary>
    Private Shared Sub getTextureVals(ByVal mXmlNode As XmlNode, ByVal texture As String, ByVal skyscape As Boolean)
        Dim varName As String, bResults As Boolean
        Dim cloudVal As Integer, visibilityVal As Integer
        Dim surfaceWindVal As Integer, snowIntensityVal As Integer
        Dim rainIntensityVal As Integer, aloftWindVal As Integer
        Dim i As Integer
        Dim varCount As Integer

        For i = 0 To mXmlNode.ChildNodes.Count - 1
            bResults = True
            Dim mVariantNode As XmlNode = mXmlNode.ChildNodes(i)
            ' The filter applies only in skyscape mode and only to the first three cirrus slots.
            ' The name test ignores case through ToLower, so "SkyScape" also passes.
            If skyscape Then
                If texture = "cirrus_few" Or texture = "cirrus_sct" Or texture = "cirrus_bkn" Then
                    If InStr(mVariantNode("varName").InnerText.ToLower, "skyscape") > 0 Then
                        bResults = True
                    Else
                        bResults = False
                    End If
                End If
            End If
            If bResults Then
                ' All seven arrays are resized in step so that they keep the same length.
                If varCount = 0 Then
                    ReDim mTextureVarArray(0)
                    ReDim mTextureVisArray(0)
                    ReDim mTextureSuWindArray(0)
                    ReDim mTextureCloudCoverArray(0)
                    ReDim mTextureSnowIntensityArray(0)
                    ReDim mTextureRainIntensityArray(0)
                    ReDim mTextureAloftWindArray(0)
                Else
                    ReDim Preserve mTextureVarArray(varCount)
                    ReDim Preserve mTextureVisArray(varCount)
                    ReDim Preserve mTextureSuWindArray(varCount)
                    ReDim Preserve mTextureCloudCoverArray(varCount)
                    ReDim Preserve mTextureSnowIntensityArray(varCount)
                    ReDim Preserve mTextureRainIntensityArray(varCount)
                    ReDim Preserve mTextureAloftWindArray(varCount)
                End If
                ' A variant missing varName or any value element makes the indexer return Nothing
                ' and throws. A non-numeric value makes CInt throw. Either way the arrays are
                ' already one element longer.
                varName = mVariantNode("varName").InnerText
                mTextureVarArray(varCount) = varName
                FSXE_Logging.LogMessage("Variant Name: " + varName, "WxInfluencedLog.txt")

                cloudVal = CInt(mVariantNode("cloudVal").InnerText)
                mTextureCloudCoverArray(varCount) = cloudVal
                FSXE_Logging.LogMessage("Cloud Val: " + CStr(cloudVal), "WxInfluencedLog.txt")

                visibilityVal = CInt(mVariantNode("visibilityVal").InnerText)
                mTextureVisArray(varCount) = visibilityVal
                FSXE_Logging.LogMessage("Visibility Val: " + CStr(visibilityVal), "WxInfluencedLog.txt")

                surfaceWindVal = CInt(mVariantNode("surfaceWindVal").InnerText)
                mTextureSuWindArray(varCount) = surfaceWindVal
                FSXE_Logging.LogMessage("Surface Wind Val: " + CStr(surfaceWindVal), "WxInfluencedLog.txt")

                snowIntensityVal = CInt(mVariantNode("snowIntensityVal").InnerText)
                mTextureSnowIntensityArray(varCount) = snowIntensityVal
                FSXE_Logging.LogMessage("Snow Intensity Val: " + CStr(snowIntensityVal), "WxInfluencedLog.txt")

                rainIntensityVal = CInt(mVariantNode("rainIntensityVal").InnerText)
                mTextureRainIntensityArray(varCount) = rainIntensityVal
                FSXE_Logging.LogMessage("Rain Intensity Val: " + CStr(rainIntensityVal), "WxInfluencedLog.txt")

                aloftWindVal = CInt(mVariantNode("aloftWindVal").InnerText)
                mTextureAloftWindArray(varCount) = aloftWindVal
                FSXE_Logging.LogMessage("Aloft Wind Val: " + CStr(aloftWindVal), "WxInfluencedLog.txt")

                FSXE_Logging.LogMessage("--------------------------------------------------------", "WxInfluencedLog.txt")
                varCount += 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the first variant whose varName equals variationName exactly, with case counting.
    ''' With no match every value is the 5 that a new variant gets in WxVariants.xml.
    ''' </summary>
    Private Shared Function getTextureVals(ByVal mXmlNode As XmlNode, ByVal variationName As String) As Integer()
        Dim varName As String
        Dim cloudVal As Integer, visibilityVal As Integer
        Dim surfaceWindVal As Integer, snowIntensityVal As Integer
        Dim rainIntensityVal As Integer, aloftWindVal As Integer
        Dim i As Integer
        ' The defaults are returned unchanged when no variant name matches.
        Dim intArray() As Integer = {5, 5, 5, 5, 5, 5}
        For i = 0 To mXmlNode.ChildNodes.Count - 1
            Dim mVariantNode As XmlNode = mXmlNode.ChildNodes(i)
            varName = mVariantNode("varName").InnerText

            ' The comparison counts case and whitespace, and the first match stops the search.
            If variationName = varName Then
                FSXE_Logging.LogMessage("Variant Name: " + varName, "WxInfluencedLog.txt")

                cloudVal = CInt(mVariantNode("cloudVal").InnerText)
                intArray(0) = cloudVal
                FSXE_Logging.LogMessage("Cloud Val: " + CStr(cloudVal), "WxInfluencedLog.txt")

                visibilityVal = CInt(mVariantNode("visibilityVal").InnerText)
                intArray(1) = visibilityVal
                FSXE_Logging.LogMessage("Visibility Val: " + CStr(visibilityVal), "WxInfluencedLog.txt")

                surfaceWindVal = CInt(mVariantNode("surfaceWindVal").InnerText)
                intArray(2) = surfaceWindVal
                FSXE_Logging.LogMessage("Surface Wind Val: " + CStr(surfaceWindVal), "WxInfluencedLog.txt")

                snowIntensityVal = CInt(mVariantNode("snowIntensityVal").InnerText)
                intArray(3) = snowIntensityVal
                FSXE_Logging.LogMessage("Snow Intensity Val: " + CStr(snowIntensityVal), "WxInfluencedLog.txt")

                rainIntensityVal = CInt(mVariantNode("rainIntensityVal").InnerText)
                intArray(4) = rainIntensityVal
                FSXE_Logging.LogMessage("Rain Intensity Val: " + CStr(rainIntensityVal), "WxInfluencedLog.txt")

                aloftWindVal = CInt(mVariantNode("aloftWindVal").InnerText)
                intArray(5) = aloftWindVal
                FSXE_Logging.LogMessage("Aloft Wind Val: " + CStr(aloftWindVal), "WxInfluencedLog.txt")

                Exit For
            End If
        Next
        Return intArray
    End Function

    ''' <summary>
    ''' Logs one pick. A failure while writing RandomizeLog.txt is recorded in error_log.txt instead
    ''' of stopping the selection.
    ''' </summary>
    Private Shared Sub writeToRandomizeLog(ByVal varType As String, ByVal value As String)
        Try
            FSXE_Logging.LogMessage(varType + "(" + value + ") selected", "RandomizeLog.txt")
        Catch ex As Exception
            FSXE_Logging.LogMessage("Error writing to RandomizeLog.txt: " + ex.Message, "error_log.txt")
        End Try
    End Sub
End Class
