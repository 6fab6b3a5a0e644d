' Picks one variant at random for every texture and sound slot of the current set and records each
' pick. RandomizeTextures seeds Rnd, clears RandomizeLog.txt and runs nine category routines in a
' fixed order, writing a header before each, and each routine calls one pop method per slot. A pop
' method loads the slot's variant folder names into the shared mTextureVarArray, asks Randomize
' for an index into it, logs the chosen name and stores that name and its folder path on
' FSXE_Texture_Set_Props. Randomize and writeToRandomizeLog read the shared array instead of
' taking it as an argument, so within each pop method the fill, pick, log and assign steps must
' stay in that order.
Imports System.IO
''' <summary>
''' All members are Shared, so the class keeps no per-instance state; mTextureVarArray is its only
''' state and every pop method reuses it in turn.
''' </summary>
Public Class FSXE_Randomize

    ''' <summary>
    ''' Holds the variant names of the slot being randomized right now. Each pop method overwrites
    ''' it, so after a full run it holds the list for the last slot handled, the thunderstorm
    ''' sounds.
    ''' </summary>
    Private Shared mTextureVarArray() As String

    'randomizes the current texture selection set for upgrade and testing
    Public Shared Sub RandomizeTextures()
        ' Seeds Rnd from the clock, so that each run makes other picks.
        VBMath.Randomize()

        ' Removes the previous run's randomize log before the first section header is written. The
        ' log lives under FSXEAppData, while the variant folders read below are built from
        ' AppPath.
        If File.Exists(FSXE_Data_Class.FSXEAppData & "\RandomizeLog.txt") Then Kill(FSXE_Data_Class.FSXEAppData & "\RandomizeLog.txt")

        ' Each header is logged just before its category routine runs, so the picks that routine
        ' logs fall under it. The headers follow the call order: airports, clouds, water, sky, sun
        ' and moon, lightning and flare, roads and rail, lights, sounds.
        FSXE_Logging.LogMessage("Airport Variants", "RandomizeLog.txt")
        selectRandomAirports()

        FSXE_Logging.LogMessage("--------------------------------------------------------", "RandomizeLog.txt")
        FSXE_Logging.LogMessage("Cloud Variants", "RandomizeLog.txt")

        selectRandomClouds()

        FSXE_Logging.LogMessage("--------------------------------------------------------", "RandomizeLog.txt")
        FSXE_Logging.LogMessage("Water Variants", "RandomizeLog.txt")

        selectRandomWater()

        FSXE_Logging.LogMessage("--------------------------------------------------------", "RandomizeLog.txt")
        FSXE_Logging.LogMessage("Sky Variants", "RandomizeLog.txt")

        selectRandomSky()

        FSXE_Logging.LogMessage("--------------------------------------------------------", "RandomizeLog.txt")
        FSXE_Logging.LogMessage("Sun And Moon Variants", "RandomizeLog.txt")

        selectRandomSunMoon()

        FSXE_Logging.LogMessage("--------------------------------------------------------", "RandomizeLog.txt")
        FSXE_Logging.LogMessage("Lightning And Flare Variants", "RandomizeLog.txt")

        selectRandomLightningFlare()

        FSXE_Logging.LogMessage("--------------------------------------------------------", "RandomizeLog.txt")
        FSXE_Logging.LogMessage("Road And Rail Variants", "RandomizeLog.txt")

        selectRandomRoadRail()

        FSXE_Logging.LogMessage("--------------------------------------------------------", "RandomizeLog.txt")
        FSXE_Logging.LogMessage("Lights Variants", "RandomizeLog.txt")

        selectRandomLights()

        FSXE_Logging.LogMessage("--------------------------------------------------------", "RandomizeLog.txt")
        FSXE_Logging.LogMessage("Sounds Variants", "RandomizeLog.txt")

        selectRandomSounds()

        ' Closes the sounds section, so every section, the last one included, ends with a
        ' separator line.
        FSXE_Logging.LogMessage("--------------------------------------------------------", "RandomizeLog.txt")

        ' Set last, once all nine categories have stored their picks, to mark the shared texture
        ' set as changed.
        FSXE_Texture_Set_Props.IsDirty = True

    End Sub

    ' Airports
    Private Shared Sub selectRandomAirports()

        ' Twelve airport slots are filled one after another. Each pop call replaces
        ' mTextureVarArray, so no slot depends on the list left by the one before, only on the Rnd
        ' values drawn before it.
        popRwyAsphalt()

        popRwyAsphaltHw()

        popRwyConcrete()

        popRwyConcreteHw()

        popRwyMarkings()

        popRwyBump()

        popTwyAsphalt()

        popTwyConcrete()

        popTwyMarks()

        popAptSigns()

        popAptClutter()

        popGroundBump()

    End Sub

    Private Shared Sub popRwyAsphalt()

        mTextureVarArray = Nothing
        ' getDirNames receives the slot folder and its category folder, the same two segments that
        ' the stored path joins below (Data\Airports\runway12\). When adding a slot, keep the two
        ' in step.
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("runway12", "Airports")

        ' The label passed here appears only in error_log.txt, and only if the pick fails; the
        ' RandomizeLog entry uses the separate text given to writeToRandomizeLog.
        Dim RandomInt = Randomize("Asphalt Runway")
        writeToRandomizeLog("Asphalt Runway Variant ", RandomInt)

        ' Stores only the chosen folder name. The folder that contains it is kept separately in
        ' the matching Path field, which ends with a backslash.
        FSXE_Texture_Set_Props.mRwyAsphalt = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mRwyAsphaltPath = FSXE_Data_Class.AppPath & "\Data\" & "Airports\runway12\"

    End Sub

    Private Shared Sub popRwyAsphaltHw()

        mTextureVarArray = Nothing
        ' Winter slots read the folder with the _hw suffix. The label says (Winter) and the log
        ' line says HW, and the pick is made separately from the runway12 slot.
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("runway12_hw", "Airports")

        Dim RandomInt = Randomize("Asphalt Runway (Winter)")
        writeToRandomizeLog("Asphalt Runway HW Variant ", RandomInt)

        FSXE_Texture_Set_Props.mRwyAsphaltHw = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mRwyAsphaltHwPath = FSXE_Data_Class.AppPath & "\Data\" & "Airports\runway12_hw\"

    End Sub

    Private Shared Sub popRwyConcrete()

        mTextureVarArray = Nothing
        ' Concrete runways read runway11 and asphalt runways read runway12; the folder name, not
        ' the label, decides which variants are offered.
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("runway11", "Airports")

        Dim RandomInt = Randomize("Concrete Runway")
        writeToRandomizeLog("Concrete Runway Variant ", RandomInt)

        FSXE_Texture_Set_Props.mRwyConcrete = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mRwyConcretePath = FSXE_Data_Class.AppPath & "\Data\" & "Airports\runway11\"

    End Sub

    Private Shared Sub popRwyConcreteHw()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("runway11_hw", "Airports")

        Dim RandomInt = Randomize("Concrete Runway (Winter)")
        writeToRandomizeLog("Concrete Runway HW Variant ", RandomInt)

        FSXE_Texture_Set_Props.mRwyConcreteHw = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mRwyConcreteHwPath = FSXE_Data_Class.AppPath & "\Data\" & "Airports\runway11_hw\"

    End Sub

    Private Shared Sub popRwyMarkings()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("runway_marks", "Airports")

        Dim RandomInt = Randomize("Runway Markings")
        writeToRandomizeLog("Runway Markings Variant ", RandomInt)

        FSXE_Texture_Set_Props.mRwyMarks = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mRwyMarksPath = FSXE_Data_Class.AppPath & "\Data\" & "Airports\runway_marks\"

    End Sub

    Private Shared Sub popRwyBump()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("runway_bump", "Airports")

        Dim RandomInt = Randomize("Runway Bump")
        writeToRandomizeLog("Runway Bump Variant ", RandomInt)

        FSXE_Texture_Set_Props.mRwyBump = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mRwyBumpPath = FSXE_Data_Class.AppPath & "\Data\" & "Airports\runway_bump\"

    End Sub

    Private Shared Sub popTwyAsphalt()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("taxi_asphalt", "Airports")

        Dim RandomInt = Randomize("Asphalt Taxiway")
        writeToRandomizeLog("Asphalt Taxiway Variant ", RandomInt)

        FSXE_Texture_Set_Props.mTwyAsphalt = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mTwyAsphaltPath = FSXE_Data_Class.AppPath & "\Data\" & "Airports\taxi_asphalt\"

    End Sub

    Private Shared Sub popTwyConcrete()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("taxi_concrete", "Airports")

        Dim RandomInt = Randomize("Concrete Taxiway")
        writeToRandomizeLog("Concrete Taxiway Variant ", RandomInt)

        FSXE_Texture_Set_Props.mTwyConcrete = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mTwyConcretePath = FSXE_Data_Class.AppPath & "\Data\" & "Airports\taxi_concrete\"

    End Sub

    Private Shared Sub popTwyMarks()

        mTextureVarArray = Nothing
        ' The taxiway marks folder is taxiway_marks, while the asphalt and concrete taxiway
        ' folders use the taxi_ prefix.
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("taxiway_marks", "Airports")

        Dim RandomInt = Randomize("Taxiway Markings")
        writeToRandomizeLog("Taxiway Marks Variant ", RandomInt)

        FSXE_Texture_Set_Props.mTwyMarks = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mTwyMarksPath = FSXE_Data_Class.AppPath & "\Data\" & "Airports\taxiway_marks\"

    End Sub

    Private Shared Sub popAptSigns()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("aptsign", "Airports")

        Dim RandomInt = Randomize("Airport Signs")
        writeToRandomizeLog("Airport Signs Variant ", RandomInt)

        FSXE_Texture_Set_Props.mAptsign = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mAptsignPath = FSXE_Data_Class.AppPath & "\Data\" & "Airports\aptsign\"

    End Sub

    Private Shared Sub popAptClutter()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("airport_clutter", "Airports")

        Dim RandomInt = Randomize("Airport Clutter")
        writeToRandomizeLog("Airport Clutter Variant ", RandomInt)

        FSXE_Texture_Set_Props.mAirportClutter = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mAirportClutterPath = FSXE_Data_Class.AppPath & "\Data\" & "Airports\airport_clutter\"

    End Sub

    Private Shared Sub popGroundBump()

        mTextureVarArray = Nothing
        ' The Ground Bump slot reads the detail1 folder and fills the mDetail1 fields. Its label
        ' and folder name differ, so trace it by folder.
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("detail1", "Airports")

        Dim RandomInt = Randomize("Ground Bump")
        writeToRandomizeLog("Ground Bump Variant ", RandomInt)

        FSXE_Texture_Set_Props.mDetail1 = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mDetail1Path = FSXE_Data_Class.AppPath & "\Data\" & "Airports\detail1\"

    End Sub

    ' Clouds
    Private Shared Sub selectRandomClouds()

        ' Seven cloud slots: the four cirrus cover levels first, then stratus, wispy and cumulus.
        popCirrusFew()

        popCirrusSct()

        popCirrusBkn()

        popCirrusOvc()

        popStratus()

        popWispy()

        popCumulus()

    End Sub

    Private Shared Sub popCirrusFew()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("cirrus_few", "Clouds")

        Dim RandomInt = Randomize("Cirrus Few")
        writeToRandomizeLog("Cirrus Few Variant ", RandomInt)

        FSXE_Texture_Set_Props.mCirrusFew = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mCirrusFewPath = FSXE_Data_Class.AppPath & "\Data\" & "Clouds\cirrus_few\"

    End Sub

    Private Shared Sub popCirrusSct()

        mTextureVarArray = Nothing
        ' The folder names spell out the cover (cirrus_scattered), while the labels and fields use
        ' the short form Sct.
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("cirrus_scattered", "Clouds")

        Dim RandomInt = Randomize("Cirrus Sct")
        writeToRandomizeLog("Cirrus Sct Variant ", RandomInt)

        FSXE_Texture_Set_Props.mCirrusSct = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mCirrusSctPath = FSXE_Data_Class.AppPath & "\Data\" & "Clouds\cirrus_scattered\"

    End Sub

    Private Shared Sub popCirrusBkn()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("cirrus_broken", "Clouds")

        Dim RandomInt = Randomize("Cirrus Bkn")
        writeToRandomizeLog("Cirrus Bkn Variant ", RandomInt)

        FSXE_Texture_Set_Props.mCirrusBkn = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mCirrusBknPath = FSXE_Data_Class.AppPath & "\Data\" & "Clouds\cirrus_broken\"

    End Sub

    Private Shared Sub popCirrusOvc()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("cirrus_overcast", "Clouds")

        Dim RandomInt = Randomize("Cirrus Ovc")
        writeToRandomizeLog("Cirrus Ovc Variant ", RandomInt)

        FSXE_Texture_Set_Props.mCirrusOvc = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mCirrusOvcPath = FSXE_Data_Class.AppPath & "\Data\" & "Clouds\cirrus_overcast\"

    End Sub

    Private Shared Sub popStratus()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("stratus", "Clouds")

        Dim RandomInt = Randomize("Stratus")
        writeToRandomizeLog("Stratus Variant ", RandomInt)

        FSXE_Texture_Set_Props.mStratus = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mStratusPath = FSXE_Data_Class.AppPath & "\Data\" & "Clouds\stratus\"

    End Sub

    Private Shared Sub popWispy()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("wispy", "Clouds")

        Dim RandomInt = Randomize("Wispy")
        writeToRandomizeLog("Wispy Variant ", RandomInt)

        FSXE_Texture_Set_Props.mWispy = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mWispyPath = FSXE_Data_Class.AppPath & "\Data\" & "Clouds\wispy\"

    End Sub

    Private Shared Sub popCumulus()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("cumulus", "Clouds")

        Dim RandomInt = Randomize("Cumulus")
        writeToRandomizeLog("Cumulus Variant ", RandomInt)

        FSXE_Texture_Set_Props.mCumulus = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mCumulusPath = FSXE_Data_Class.AppPath & "\Data\" & "Clouds\cumulus\"

    End Sub

    ' Sky
    Private Shared Sub selectRandomSky()

        ' Four sky slots, one per time of day, drawn in the order dawn, day, dusk, night.
        popSkyDawn()

        popSkyDay()

        popSkyDusk()

        popSkyNight()

    End Sub

    Private Shared Sub popSkyDawn()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("sky_dawn", "Sky")

        Dim RandomInt = Randomize("Sky Dawn")
        writeToRandomizeLog("Sky Dawn Variant ", RandomInt)

        FSXE_Texture_Set_Props.mSkyDawn = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mSkyDawnPath = FSXE_Data_Class.AppPath & "\Data\" & "Sky\sky_dawn\"

    End Sub

    Private Shared Sub popSkyDay()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("sky_day", "Sky")

        Dim RandomInt = Randomize("Sky Day")
        writeToRandomizeLog("Sky Day Variant ", RandomInt)

        FSXE_Texture_Set_Props.mSkyDay = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mSkyDayPath = FSXE_Data_Class.AppPath & "\Data\" & "Sky\sky_day\"

    End Sub

    Private Shared Sub popSkyDusk()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("sky_dusk", "Sky")

        Dim RandomInt = Randomize("Sky Dusk")
        writeToRandomizeLog("Sky Dusk Variant ", RandomInt)

        FSXE_Texture_Set_Props.mSkyDusk = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mSkyDuskPath = FSXE_Data_Class.AppPath & "\Data\" & "Sky\sky_dusk\"

    End Sub

    Private Shared Sub popSkyNight()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("sky_night", "Sky")

        Dim RandomInt = Randomize("Sky Night")
        writeToRandomizeLog("Sky Night Variant ", RandomInt)

        FSXE_Texture_Set_Props.mSkyNight = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mSkyNightPath = FSXE_Data_Class.AppPath & "\Data\" & "Sky\sky_night\"

    End Sub

    ' Sun And Moon
    Private Shared Sub selectRandomSunMoon()

        ' Sun is drawn before Moon. Swapping the calls would change which Rnd value each one
        ' receives for a given seed.
        popSun()

        popMoon()

    End Sub

    Private Shared Sub popSun()

        mTextureVarArray = Nothing
        ' The folder names here are capitalised (Sun, Moon) and the category is Sun_And_Moon,
        ' matching the path segments stored below.
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("Sun", "Sun_And_Moon")

        Dim RandomInt = Randomize("Sun")
        writeToRandomizeLog("Sun Variant ", RandomInt)

        FSXE_Texture_Set_Props.mSun = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mSunPath = FSXE_Data_Class.AppPath & "\Data\" & "Sun_And_Moon\Sun\"

    End Sub

    Private Shared Sub popMoon()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("Moon", "Sun_And_Moon")

        Dim RandomInt = Randomize("Moon")
        writeToRandomizeLog("Moon Variant ", RandomInt)

        FSXE_Texture_Set_Props.mMoon = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mMoonPath = FSXE_Data_Class.AppPath & "\Data\" & "Sun_And_Moon\Moon\"

    End Sub

    ' Lightning And Flare
    Private Shared Sub selectRandomLightningFlare()

        popLightning()

        popFlare()

    End Sub

    Private Shared Sub popLightning()

        mTextureVarArray = Nothing
        ' Lightning and flare share the Lightning_And_Flare category folder but draw separate
        ' picks, so their variants need not match.
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("Lightning", "Lightning_And_Flare")

        Dim RandomInt = Randomize("Lightning")
        writeToRandomizeLog("Lightning Variant ", RandomInt)

        FSXE_Texture_Set_Props.mLightning = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mLightningPath = FSXE_Data_Class.AppPath & "\Data\" & "Lightning_And_Flare\Lightning\"

    End Sub

    Private Shared Sub popFlare()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("Flare", "Lightning_And_Flare")

        Dim RandomInt = Randomize("Flare")
        writeToRandomizeLog("Flare Variant ", RandomInt)

        FSXE_Texture_Set_Props.mFlare = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mFlarePath = FSXE_Data_Class.AppPath & "\Data\" & "Lightning_And_Flare\Flare\"

    End Sub

    ' Water
    Private Shared Sub selectRandomWater()

        ' Ten water slots: waves and reflection, then colour sets for inland, ocean and tropical
        ' ocean water.
        popWaves()

        popReflection()

        popInlandBlue()

        popInlandBrown()

        popOceanLow()

        popOceanMed()

        popOceanHigh()

        popTropicalOceanLow()

        popTropicalOceanMed()

        popTropicalOceanHigh()

    End Sub

    Private Shared Sub popWaves()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("wave", "Water")

        Dim RandomInt = Randomize("Waves")
        writeToRandomizeLog("Waves Variant ", RandomInt)

        FSXE_Texture_Set_Props.mWaterWave = mTextureVarArray(RandomInt)
        ' The water slots write fields with the mWater prefix, while their folders under Water
        ' have no such prefix (wave, reflection).
        FSXE_Texture_Set_Props.mWaterWavePath = FSXE_Data_Class.AppPath & "\Data\" & "Water\wave\"

    End Sub

    Private Shared Sub popReflection()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("reflection", "Water")

        Dim RandomInt = Randomize("Reflection")
        writeToRandomizeLog("Reflection Variant ", RandomInt)

        FSXE_Texture_Set_Props.mWaterReflection = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mWaterReflectionPath = FSXE_Data_Class.AppPath & "\Data\" & "Water\reflection\"

    End Sub

    Private Shared Sub popInlandBlue()

        mTextureVarArray = Nothing
        ' The colour folders have a color prefix (colorInlandBlue), which also appears in the
        ' stored path and in the Props field names.
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("colorInlandBlue", "Water")

        Dim RandomInt = Randomize("Inland Blue")
        writeToRandomizeLog("Inland Blue Variant ", RandomInt)

        FSXE_Texture_Set_Props.mWaterColorInlandBlue = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mWaterColorInlandBluePath = FSXE_Data_Class.AppPath & "\Data\" & "Water\colorInlandBlue\"

    End Sub

    Private Shared Sub popInlandBrown()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("colorInlandBrown", "Water")

        Dim RandomInt = Randomize("Inland Brown")
        writeToRandomizeLog("Inland Brown Variant ", RandomInt)

        FSXE_Texture_Set_Props.mWaterColorInlandBrown = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mWaterColorInlandBrownPath = FSXE_Data_Class.AppPath & "\Data\" & "Water\colorInlandBrown\"

    End Sub

    Private Shared Sub popOceanLow()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("colorOceanLow", "Water")

        Dim RandomInt = Randomize("Ocean Low")
        writeToRandomizeLog("Ocean Low Variant ", RandomInt)

        FSXE_Texture_Set_Props.mWaterColorOceanLow = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mWaterColorOceanLowPath = FSXE_Data_Class.AppPath & "\Data\" & "Water\colorOceanLow\"

    End Sub

    Private Shared Sub popOceanMed()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("colorOceanMed", "Water")

        Dim RandomInt = Randomize("Ocean Med")
        writeToRandomizeLog("Ocean Med Variant ", RandomInt)

        FSXE_Texture_Set_Props.mWaterColorOceanMed = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mWaterColorOceanMedPath = FSXE_Data_Class.AppPath & "\Data\" & "Water\colorOceanMed\"

    End Sub

    Private Shared Sub popOceanHigh()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("colorOceanHigh", "Water")

        Dim RandomInt = Randomize("Ocean High")
        writeToRandomizeLog("Ocean High Variant ", RandomInt)

        FSXE_Texture_Set_Props.mWaterColorOceanHigh = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mWaterColorOceanHighPath = FSXE_Data_Class.AppPath & "\Data\" & "Water\colorOceanHigh\"

    End Sub

    Private Shared Sub popTropicalOceanLow()

        mTextureVarArray = Nothing

        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("colorTropicalOceanLow", "Water")

        Dim RandomInt = Randomize("Tropical Ocean Low")
        writeToRandomizeLog("Tropical Ocean Low Variant ", RandomInt)

        FSXE_Texture_Set_Props.mWaterColorTropicalOceanLow = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mWaterColorTropicalOceanLowPath = FSXE_Data_Class.AppPath & "\Data\" & "Water\colorTropicalOceanLow\"

    End Sub

    Private Shared Sub popTropicalOceanMed()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("colorTropicalOceanMed", "Water")

        Dim RandomInt = Randomize("Tropical Ocean Med")
        writeToRandomizeLog("Tropical Ocean Med Variant ", RandomInt)

        FSXE_Texture_Set_Props.mWaterColorTropicalOceanMed = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mWaterColorTropicalOceanMedPath = FSXE_Data_Class.AppPath & "\Data\" & "Water\colorTropicalOceanMed\"

    End Sub

    Private Shared Sub popTropicalOceanHigh()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("colorTropicalOceanHigh", "Water")

        Dim RandomInt = Randomize("Tropical Ocean High")
        writeToRandomizeLog("Tropical Ocean High Variant ", RandomInt)

        FSXE_Texture_Set_Props.mWaterColorTropicalOceanHigh = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mWaterColorTropicalOceanHighPath = FSXE_Data_Class.AppPath & "\Data\" & "Water\colorTropicalOceanHigh\"

    End Sub

    'Road/Rail
    Private Shared Sub selectRandomRoadRail()

        ' Roads, winter roads and railroads are drawn separately, so the normal and winter road
        ' slots can end up with different variants.
        popRoads()

        popRoadsHw()

        popRail()

    End Sub

    Private Shared Sub popRoads()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("Road", "Road_And_Rail")

        Dim RandomInt = Randomize("Roads")

        writeToRandomizeLog("Road Variant ", RandomInt)

        FSXE_Texture_Set_Props.mRoads = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mRoadsPath = FSXE_Data_Class.AppPath & "\Data\" & "Road_And_Rail\Road\"

    End Sub

    Private Shared Sub popRoadsHw()

        mTextureVarArray = Nothing
        ' Road_Hw is the winter road folder and follows the _hw pattern of the winter runway
        ' slots.
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("Road_Hw", "Road_And_Rail")

        Dim RandomInt = Randomize("Roads (Winter)")
        writeToRandomizeLog("Road HW Variant ", RandomInt)

        FSXE_Texture_Set_Props.mRoadsHw = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mRoadsHwPath = FSXE_Data_Class.AppPath & "\Data\" & "Road_And_Rail\Road_Hw\"

    End Sub

    Private Shared Sub popRail()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("Railroad", "Road_And_Rail")

        Dim RandomInt = Randomize("Railroads")
        writeToRandomizeLog("Railroad Variant ", RandomInt)

        FSXE_Texture_Set_Props.mRail = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mRailPath = FSXE_Data_Class.AppPath & "\Data\" & "Road_And_Rail\Railroad\"

    End Sub

    ' Lights
    Private Shared Sub selectRandomLights()

        ' The halo, strobe and spot light textures are each picked independently.
        popHalo()

        popStrobe()

        popSpot()

    End Sub

    Private Shared Sub popHalo()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("halo", "Lights")

        Dim RandomInt = Randomize("Halo")
        writeToRandomizeLog("Halo Variant ", RandomInt)

        FSXE_Texture_Set_Props.mHalo = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mHaloPath = FSXE_Data_Class.AppPath & "\Data\" & "Lights\halo\"

    End Sub

    Private Shared Sub popStrobe()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("strobe", "Lights")

        Dim RandomInt = Randomize("Strobe")
        writeToRandomizeLog("Strobe Variant ", RandomInt)

        FSXE_Texture_Set_Props.mStrobe = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mStrobePath = FSXE_Data_Class.AppPath & "\Data\" & "Lights\strobe\"
    End Sub

    Private Shared Sub popSpot()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("spot", "Lights")

        Dim RandomInt = Randomize("Spot")
        writeToRandomizeLog("Spot Variant ", RandomInt)

        FSXE_Texture_Set_Props.mSpot = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mSpotPath = FSXE_Data_Class.AppPath & "\Data\" & "Lights\spot\"
    End Sub

    ' Sounds
    Private Shared Sub selectRandomSounds()

        ' Sound slots use the same folder-name pick as the textures; only the category folder,
        ' Sounds, is different.
        popCockpitPrecip()

        popExternalPrecip()

        popThunderstorms()

    End Sub

    Private Shared Sub popCockpitPrecip()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("precip_cockpit", "Sounds")

        Dim RandomInt = Randomize("Cockpit Precip")
        writeToRandomizeLog("Cockpit Precip Variant ", RandomInt)

        FSXE_Texture_Set_Props.mCockpitPrecip = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mCockpitPrecipPath = FSXE_Data_Class.AppPath & "\Data\" & "Sounds\precip_cockpit\"

    End Sub

    Private Shared Sub popExternalPrecip()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("precip_external", "Sounds")

        Dim RandomInt = Randomize("External Precip")
        writeToRandomizeLog("External Precip Variant ", RandomInt)

        FSXE_Texture_Set_Props.mExternalPrecip = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mExternalPrecipPath = FSXE_Data_Class.AppPath & "\Data\" & "Sounds\precip_external\"

    End Sub

    Private Shared Sub popThunderstorms()

        mTextureVarArray = Nothing
        mTextureVarArray = FSXE_Texture_Set_Functions.getDirNames("thunderstorm", "Sounds")

        Dim RandomInt = Randomize("Thunderstorms")
        writeToRandomizeLog("Thunderstorm Variant ", RandomInt)

        FSXE_Texture_Set_Props.mThunderstorm = mTextureVarArray(RandomInt)
        FSXE_Texture_Set_Props.mThunderstormPath = FSXE_Data_Class.AppPath & "\Data\" & "Sounds\thunderstorm\"

    End Sub

    ''' <summary>
    ''' Returns an index into mTextureVarArray rather than a number in a range of its own. Because
    ''' this function is named Randomize, unqualified calls inside the class resolve to it, which is
    ''' why RandomizeTextures writes VBMath.Randomize in full to seed Rnd. Any exception is caught
    ''' and turned into index 0 after an entry in error_log.txt, so a failing slot does not stop the
    ''' rest of the run.
    ''' </summary>
    Private Shared Function Randomize(ByVal textureType As String) As Integer
        Dim RandomInt As Integer
        Dim arrayBound As Integer

        Try
            ' With no list loaded there is nothing to choose from, so index 0 is returned without
            ' drawing from Rnd.
            If mTextureVarArray Is Nothing Then
                RandomInt = 0
            Else
                arrayBound = mTextureVarArray.Length

                ' A list of one name needs no draw. Only lists of two or more use a Rnd value, so
                ' the number of values a run uses depends on how many slots have several variants.
                If arrayBound > 1 Then
                    ' Rnd gives a value in [0, 1), so Int(Rnd * n) + 1 lies in 1..n. For a list of
                    ' 3 and Rnd = 0.72: 0.72 * 3 = 2.16, Int gives 2, and adding 1 gives 3.
                    RandomInt = CInt(Int(Rnd() * arrayBound) + 1)

                    ' Shifts the 1-based draw to a 0-based index in 0..n-1, so the example above
                    ' becomes 2, the last of the three names.
                    RandomInt = RandomInt - 1
                Else
                    RandomInt = 0

                End If
            End If
        Catch ex As Exception
            ' Falls back to the first name in the list; the error entry names the slot by its
            ' label.
            RandomInt = 0
            'To continue logging for the common texture set randomize do not return false
            FSXE_Logging.LogMessage("There was a randomize error randomizing texture " & textureType & " X Graphics Default Variation will be used." & vbNewLine & ex.Message, "error_log.txt")
        End Try
        ' Callers index mTextureVarArray with this value right away, then pass it on to
        ' writeToRandomizeLog.
        Return RandomInt
    End Function

    ''' <summary>
    ''' Returns a whole number from 1 to maxVal inclusive. It uses the same draw as Randomize but
    ''' does not shift it to zero and does not read mTextureVarArray. It draws from the same Rnd
    ''' sequence, so its values differ between runs only once VBMath.Randomize has seeded Rnd.
    ''' </summary>
    Public Shared Function RandomizeSingleNumber(ByVal maxVal As Integer) As Integer
        Dim numberChosen As Integer
        ' With maxVal = 4 and Rnd = 0.5: Int(2.0) + 1 = 3. A maxVal of 0 always gives 1, since
        ' Int(Rnd * 0) is 0.
        numberChosen = CInt(Int(Rnd() * maxVal) + 1)

        Return numberChosen
    End Function

    ''' <summary>
    ''' Writes one line such as "Sky Day Variant (name) selected" to RandomizeLog.txt, where the
    ''' bracketed text is element i of the shared array. It must therefore run after the array is
    ''' filled and before the next pop method replaces it.
    ''' </summary>
    Private Shared Sub writeToRandomizeLog(ByVal varType As String, ByVal i As Integer)
        Try
            FSXE_Logging.LogMessage(varType & "(" & mTextureVarArray(i) & ") selected", "RandomizeLog.txt")
        Catch ex As Exception
            ' Logging failures, such as an index outside the array, go to error_log.txt and are
            ' swallowed, so the calling pop method still goes on to store its pick.
            FSXE_Logging.LogMessage("Error writing to RandomizeLog.txt: " & ex.Message, "error_log.txt")
        End Try


    End Sub

End Class
