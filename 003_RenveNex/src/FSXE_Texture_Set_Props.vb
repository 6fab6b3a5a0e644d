' Holds one program-wide copy of a large set of string settings, grouped by subject: airport
' ground, lights and weather effects, clouds, roads and rail, sun and moon, lightning and flare,
' sky by time of day, and water. Each value is paired with a second string whose name ends in
' Path. Every member is Shared, so code anywhere in the program reads and writes the same storage
' through the m-prefixed properties without creating an instance. The properties pass values
' straight through to their private fields, with no checks and no side effects. An IsDirty flag
' sits alongside, and no other setter touches it, so code that changes values must set and clear
' it itself.
Imports System

''' <summary>
''' Declares only Shared members. An instance made with New holds no state of its own, because every
''' property, even when reached through an instance, reads the same Shared fields.
''' </summary>
Public Class FSXE_Texture_Set_Props


  ''' <summary>
  ''' Ground values, twelve fields in all. These fields, like every String field in the class, start
  ''' as Nothing rather than an empty string until something assigns them. A caller that uses String
  ''' methods on a value before it is first set gets a NullReferenceException.
  ''' </summary>
  Shared myAirportClutter As String
  Shared myAptsign As String
  Shared myDetail1 As String
  Shared myRwyAsphalt As String
  Shared myRwyAsphaltHw As String
  Shared myRwyConcrete As String
  Shared myRwyConcreteHw As String
  Shared myRwyBump As String
  Shared myRwyMarks As String
  Shared myTwyConcrete As String
  Shared myTwyAsphalt As String
  Shared myTwyMarks As String

  ''' <summary>
  ''' Path twins of the twelve ground values, one for each field above with the same stem. The class
  ''' keeps no link between a value and its path, so setting one leaves the other unchanged, and
  ''' keeping each pair consistent is the caller's job.
  ''' </summary>
  Shared myAirportClutterPath As String
  Shared myAptsignPath As String
  Shared myDetail1Path As String
  Shared myRwyAsphaltPath As String
  Shared myRwyAsphaltHwPath As String
  Shared myRwyConcretePath As String
  Shared myRwyConcreteHwPath As String
  Shared myRwyBumpPath As String
  Shared myRwyMarksPath As String
  Shared myTwyConcretePath As String
  Shared myTwyAsphaltPath As String
  Shared myTwyMarksPath As String

  ''' <summary>
  ''' Light, precipitation and storm values, six fields. Each is mirrored by a Path field in the
  ''' next block.
  ''' </summary>
  Shared myHalo As String
  Shared myStrobe As String
  Shared mySpot As String
  Shared myCockpitPrecip As String
  Shared myExternalPrecip As String
  Shared myThunderstorm As String

  ''' <summary>
  ''' Same pairing rule as the ground paths: myHaloPath goes with myHalo, and so on down the list.
  ''' Nothing checks that both halves of a pair are set together.
  ''' </summary>
  Shared myHaloPath As String
  Shared myStrobePath As String
  Shared mySpotPath As String
  Shared myCockpitPrecipPath As String
  Shared myExternalPrecipPath As String
  Shared myThunderstormPath As String

  ''' <summary>
  ''' Cloud values, seven fields: four cirrus variants (Few, Sct, Bkn, Ovc) plus Stratus, Wispy and
  ''' Cumulus. Each has a Path twin below.
  ''' </summary>
  Shared myCirrusFew As String
  Shared myCirrusSct As String
  Shared myCirrusBkn As String
  Shared myCirrusOvc As String
  Shared myStratus As String
  Shared myWispy As String
  Shared myCumulus As String

  ''' <summary>
  ''' Path twins for the seven cloud values, declared in the same order as the fields above.
  ''' </summary>
  Shared myCirrusFewPath As String
  Shared myCirrusSctPath As String
  Shared myCirrusBknPath As String
  Shared myCirrusOvcPath As String
  Shared myStratusPath As String
  Shared myWispyPath As String
  Shared myCumulusPath As String

  ''' <summary>
  ''' Roads, highway roads and rail values. These three fields pair with the three Path fields that
  ''' follow.
  ''' </summary>
  Shared myRoads As String
  Shared myRoadsHw As String
  Shared myRail As String

  Shared myRoadsPath As String
  Shared myRoadsHwPath As String
  Shared myRailPath As String

  ''' <summary>
  ''' Sun and moon values, paired one to one with the two Path fields below.
  ''' </summary>
  Shared mySun As String
  Shared myMoon As String

  Shared mySunPath As String
  Shared myMoonPath As String


  ''' <summary>
  ''' Lightning and flare values. Each has its own property and its own Path twin, separate from the
  ''' thunderstorm field declared earlier.
  ''' </summary>
  Shared myLightning As String
  Shared myFlare As String

  Shared myLightningPath As String
  Shared myFlarePath As String

  ''' <summary>
  ''' Sky values by time of day (dawn, day, dusk and night). These four fields have four Path twins.
  ''' </summary>
  Shared mySkyDawn As String
  Shared mySkyDay As String
  Shared mySkyDusk As String
  Shared mySkyNight As String

  Shared mySkyDawnPath As String
  Shared mySkyDayPath As String
  Shared mySkyDuskPath As String
  Shared mySkyNightPath As String

  ''' <summary>
  ''' Water values, ten fields: one wave field, eight color fields and one reflection field. The
  ''' color fields are inland blue and brown, then ocean and tropical ocean, each at low, medium and
  ''' high. The ten Path fields below follow the same order.
  ''' </summary>
  Shared myWaterWave As String
  Shared myWaterColorInlandBlue As String
  Shared myWaterColorInlandBrown As String
  Shared myWaterColorOceanLow As String
  Shared myWaterColorOceanMed As String
  Shared myWaterColorOceanHigh As String
  Shared myWaterColorTropicalOceanLow As String
  Shared myWaterColorTropicalOceanMed As String
  Shared myWaterColorTropicalOceanHigh As String
  Shared myWaterReflection As String

  Shared myWaterWavePath As String
  Shared myWaterColorInlandBluePath As String
  Shared myWaterColorInlandBrownPath As String
  Shared myWaterColorOceanLowPath As String
  Shared myWaterColorOceanMedPath As String
  Shared myWaterColorOceanHighPath As String
  Shared myWaterColorTropicalOceanLowPath As String
  Shared myWaterColorTropicalOceanMedPath As String
  Shared myWaterColorTropicalOceanHighPath As String
  Shared myWaterReflectionPath As String


  ''' <summary>
  ''' Backing store for IsDirty. It starts False because Boolean fields default to False. Fields
  ''' declared with Shared alone are Private in Visual Basic, so only the IsDirty property can
  ''' change it.
  ''' </summary>
  Shared mIsDirty As Boolean

  ''' <summary>
  ''' Every property from here to the end of the water paths follows the same plain pattern. Get
  ''' returns the Shared field as stored, and Set overwrites it. Set accepts Nothing, an empty
  ''' string or any text, without trimming or checking, and it does not mark IsDirty.
  ''' </summary>
  Shared Property mAirportClutter() As String
    Get
      Return myAirportClutter
    End Get
    Set(ByVal Value As String)
      myAirportClutter = Value
    End Set
  End Property
  Shared Property mAptsign() As String
    Get
      Return myAptsign
    End Get
    Set(ByVal Value As String)
      myAptsign = Value
    End Set
  End Property
  Shared Property mDetail1() As String
    Get
      Return myDetail1
    End Get
    Set(ByVal Value As String)
      myDetail1 = Value
    End Set
  End Property
  Shared Property mRwyAsphalt() As String
    Get
      Return myRwyAsphalt
    End Get
    Set(ByVal Value As String)
      myRwyAsphalt = Value
    End Set
  End Property
  Shared Property mRwyAsphaltHw() As String
    Get
      Return myRwyAsphaltHw
    End Get
    Set(ByVal Value As String)
      myRwyAsphaltHw = Value
    End Set
  End Property
  ''' <summary>
  ''' These properties are not declared in the same order as their fields; mRwyBump comes before
  ''' mRwyConcrete here. Each still reads and writes only the field with its own stem, so the order
  ''' makes no difference.
  ''' </summary>
  Shared Property mRwyBump() As String
    Get
      Return myRwyBump
    End Get
    Set(ByVal Value As String)
      myRwyBump = Value
    End Set
  End Property
  Shared Property mRwyMarks() As String
    Get
      Return myRwyMarks
    End Get
    Set(ByVal Value As String)
      myRwyMarks = Value
    End Set
  End Property
  Shared Property mTwyAsphalt() As String
    Get
      Return myTwyAsphalt
    End Get
    Set(ByVal Value As String)
      myTwyAsphalt = Value
    End Set
  End Property
  Shared Property mRwyConcrete() As String
    Get
      Return myRwyConcrete
    End Get
    Set(ByVal Value As String)
      myRwyConcrete = Value
    End Set
  End Property
  Shared Property mRwyConcreteHw() As String
    Get
      Return myRwyConcreteHw
    End Get
    Set(ByVal Value As String)
      myRwyConcreteHw = Value
    End Set
  End Property
  Shared Property mTwyConcrete() As String
    Get
      Return myTwyConcrete
    End Get
    Set(ByVal Value As String)
      myTwyConcrete = Value
    End Set
  End Property
  Shared Property mTwyMarks() As String
    Get
      Return myTwyMarks
    End Get
    Set(ByVal Value As String)
      myTwyMarks = Value
    End Set
  End Property
  ''' <summary>
  ''' Path properties for the ground values. They share no storage with mAirportClutter and the
  ''' other ground properties, so setting a value never updates its path, and setting a path never
  ''' updates its value.
  ''' </summary>
  Shared Property mAirportClutterPath() As String
    Get
      Return myAirportClutterPath
    End Get
    Set(ByVal Value As String)
      myAirportClutterPath = Value
    End Set
  End Property
  Shared Property mAptsignPath() As String
    Get
      Return myAptsignPath
    End Get
    Set(ByVal Value As String)
      myAptsignPath = Value
    End Set
  End Property
  Shared Property mDetail1Path() As String
    Get
      Return myDetail1Path
    End Get
    Set(ByVal Value As String)
      myDetail1Path = Value
    End Set
  End Property
  Shared Property mRwyAsphaltPath() As String
    Get
      Return myRwyAsphaltPath
    End Get
    Set(ByVal Value As String)
      myRwyAsphaltPath = Value
    End Set
  End Property
  Shared Property mRwyAsphaltHwPath() As String
    Get
      Return myRwyAsphaltHwPath
    End Get
    Set(ByVal Value As String)
      myRwyAsphaltHwPath = Value
    End Set
  End Property
  Shared Property mRwyBumpPath() As String
    Get
      Return myRwyBumpPath
    End Get
    Set(ByVal Value As String)
      myRwyBumpPath = Value
    End Set
  End Property
  Shared Property mRwyMarksPath() As String
    Get
      Return myRwyMarksPath
    End Get
    Set(ByVal Value As String)
      myRwyMarksPath = Value
    End Set
  End Property
  Shared Property mTwyAsphaltPath() As String
    Get
      Return myTwyAsphaltPath
    End Get
    Set(ByVal Value As String)
      myTwyAsphaltPath = Value
    End Set
  End Property
  Shared Property mRwyConcretePath() As String
    Get
      Return myRwyConcretePath
    End Get
    Set(ByVal Value As String)
      myRwyConcretePath = Value
    End Set
  End Property
  Shared Property mRwyConcreteHwPath() As String
    Get
      Return myRwyConcreteHwPath
    End Get
    Set(ByVal Value As String)
      myRwyConcreteHwPath = Value
    End Set
  End Property
  Shared Property mTwyConcretePath() As String
    Get
      Return myTwyConcretePath
    End Get
    Set(ByVal Value As String)
      myTwyConcretePath = Value
    End Set
  End Property
  Shared Property mTwyMarksPath() As String
    Get
      Return myTwyMarksPath
    End Get
    Set(ByVal Value As String)
      myTwyMarksPath = Value
    End Set
  End Property
  ''' <summary>
  ''' mHalo through mThunderstorm each wrap exactly one of the six light and weather fields declared
  ''' together above. Reading one never falls back to another when it is Nothing.
  ''' </summary>
  Shared Property mHalo() As String
    Get
      Return myHalo
    End Get
    Set(ByVal Value As String)
      myHalo = Value
    End Set
  End Property
  Shared Property mStrobe() As String
    Get
      Return myStrobe
    End Get
    Set(ByVal Value As String)
      myStrobe = Value
    End Set
  End Property
  Shared Property mSpot() As String
    Get
      Return mySpot
    End Get
    Set(ByVal Value As String)
      mySpot = Value
    End Set
  End Property
  Shared Property mCockpitPrecip() As String
    Get
      Return myCockpitPrecip
    End Get
    Set(ByVal Value As String)
      myCockpitPrecip = Value
    End Set
  End Property
  Shared Property mExternalPrecip() As String
    Get
      Return myExternalPrecip
    End Get
    Set(ByVal Value As String)
      myExternalPrecip = Value
    End Set
  End Property
  Shared Property mThunderstorm() As String
    Get
      Return myThunderstorm
    End Get
    Set(ByVal Value As String)
      myThunderstorm = Value
    End Set
  End Property
  ''' <summary>
  ''' Six path properties for the light and weather values, in the same order as their value
  ''' properties. Like every Path property here, each returns whatever string was last assigned and
  ''' never builds or checks a path on its own.
  ''' </summary>
  Shared Property mHaloPath() As String
    Get
      Return myHaloPath
    End Get
    Set(ByVal Value As String)
      myHaloPath = Value
    End Set
  End Property
  Shared Property mStrobePath() As String
    Get
      Return myStrobePath
    End Get
    Set(ByVal Value As String)
      myStrobePath = Value
    End Set
  End Property
  Shared Property mSpotPath() As String
    Get
      Return mySpotPath
    End Get
    Set(ByVal Value As String)
      mySpotPath = Value
    End Set
  End Property
  Shared Property mCockpitPrecipPath() As String
    Get
      Return myCockpitPrecipPath
    End Get
    Set(ByVal Value As String)
      myCockpitPrecipPath = Value
    End Set
  End Property
  Shared Property mExternalPrecipPath() As String
    Get
      Return myExternalPrecipPath
    End Get
    Set(ByVal Value As String)
      myExternalPrecipPath = Value
    End Set
  End Property
  Shared Property mThunderstormPath() As String
    Get
      Return myThunderstormPath
    End Get
    Set(ByVal Value As String)
      myThunderstormPath = Value
    End Set
  End Property
  ''' <summary>
  ''' Cloud properties. mCirrusFew, mCirrusSct, mCirrusBkn and mCirrusOvc are four separate slots,
  ''' so setting one cirrus variant leaves the other three as they were.
  ''' </summary>
  Shared Property mCirrusFew() As String
    Get
      Return myCirrusFew
    End Get
    Set(ByVal Value As String)
      myCirrusFew = Value
    End Set
  End Property
  Shared Property mCirrusSct() As String
    Get
      Return myCirrusSct
    End Get
    Set(ByVal Value As String)
      myCirrusSct = Value
    End Set
  End Property
  Shared Property mCirrusBkn() As String
    Get
      Return myCirrusBkn
    End Get
    Set(ByVal Value As String)
      myCirrusBkn = Value
    End Set
  End Property
  Shared Property mCirrusOvc() As String
    Get
      Return myCirrusOvc
    End Get
    Set(ByVal Value As String)
      myCirrusOvc = Value
    End Set
  End Property
  Shared Property mStratus() As String
    Get
      Return myStratus
    End Get
    Set(ByVal Value As String)
      myStratus = Value
    End Set
  End Property
  Shared Property mWispy() As String
    Get
      Return myWispy
    End Get
    Set(ByVal Value As String)
      myWispy = Value
    End Set
  End Property
  Shared Property mCumulus() As String
    Get
      Return myCumulus
    End Get
    Set(ByVal Value As String)
      myCumulus = Value
    End Set
  End Property
  ''' <summary>
  ''' Cloud path properties. Each is stored separately, so two variants may hold the same path
  ''' string or different ones, and nothing compares them.
  ''' </summary>
  Shared Property mCirrusFewPath() As String
    Get
      Return myCirrusFewPath
    End Get
    Set(ByVal Value As String)
      myCirrusFewPath = Value
    End Set
  End Property
  Shared Property mCirrusSctPath() As String
    Get
      Return myCirrusSctPath
    End Get
    Set(ByVal Value As String)
      myCirrusSctPath = Value
    End Set
  End Property
  Shared Property mCirrusBknPath() As String
    Get
      Return myCirrusBknPath
    End Get
    Set(ByVal Value As String)
      myCirrusBknPath = Value
    End Set
  End Property
  Shared Property mCirrusOvcPath() As String
    Get
      Return myCirrusOvcPath
    End Get
    Set(ByVal Value As String)
      myCirrusOvcPath = Value
    End Set
  End Property
  Shared Property mStratusPath() As String
    Get
      Return myStratusPath
    End Get
    Set(ByVal Value As String)
      myStratusPath = Value
    End Set
  End Property
  Shared Property mWispyPath() As String
    Get
      Return myWispyPath
    End Get
    Set(ByVal Value As String)
      myWispyPath = Value
    End Set
  End Property
  Shared Property mCumulusPath() As String
    Get
      Return myCumulusPath
    End Get
    Set(ByVal Value As String)
      myCumulusPath = Value
    End Set
  End Property
  ''' <summary>
  ''' Roads and rail properties. mRoads and mRoadsHw are separate slots, and reading mRoadsHw while
  ''' it is Nothing returns Nothing rather than the value of mRoads.
  ''' </summary>
  Shared Property mRoads() As String
    Get
      Return myRoads
    End Get
    Set(ByVal Value As String)
      myRoads = Value
    End Set
  End Property
  Shared Property mRoadsHw() As String
    Get
      Return myRoadsHw
    End Get
    Set(ByVal Value As String)
      myRoadsHw = Value
    End Set
  End Property
  Shared Property mRail() As String
    Get
      Return myRail
    End Get
    Set(ByVal Value As String)
      myRail = Value
    End Set
  End Property
  ''' <summary>
  ''' Path properties for roads, highway roads and rail. They are written and read on their own,
  ''' with no link to the three value properties above.
  ''' </summary>
  Shared Property mRoadsPath() As String
    Get
      Return myRoadsPath
    End Get
    Set(ByVal Value As String)
      myRoadsPath = Value
    End Set
  End Property
  Shared Property mRoadsHwPath() As String
    Get
      Return myRoadsHwPath
    End Get
    Set(ByVal Value As String)
      myRoadsHwPath = Value
    End Set
  End Property
  Shared Property mRailPath() As String
    Get
      Return myRailPath
    End Get
    Set(ByVal Value As String)
      myRailPath = Value
    End Set
  End Property
  ''' <summary>
  ''' Sun and moon properties, each a direct view of one Shared field. Assigning Nothing clears the
  ''' stored value for every caller.
  ''' </summary>
  Shared Property mSun() As String
    Get
      Return mySun
    End Get
    Set(ByVal Value As String)
      mySun = Value
    End Set
  End Property
  Shared Property mMoon() As String
    Get
      Return myMoon
    End Get
    Set(ByVal Value As String)
      myMoon = Value
    End Set
  End Property
  ''' <summary>
  ''' Path properties for sun and moon. They follow the same rule: no link to the value properties,
  ''' and no check of what is stored.
  ''' </summary>
  Shared Property mSunPath() As String
    Get
      Return mySunPath
    End Get
    Set(ByVal Value As String)
      mySunPath = Value
    End Set
  End Property
  Shared Property mMoonPath() As String
    Get
      Return myMoonPath
    End Get
    Set(ByVal Value As String)
      myMoonPath = Value
    End Set
  End Property
  ''' <summary>
  ''' Lightning and flare properties. Each one is independent of mThunderstorm and of each other.
  ''' </summary>
  Shared Property mLightning() As String
    Get
      Return myLightning
    End Get
    Set(ByVal Value As String)
      myLightning = Value
    End Set
  End Property
  Shared Property mFlare() As String
    Get
      Return myFlare
    End Get
    Set(ByVal Value As String)
      myFlare = Value
    End Set
  End Property
  ''' <summary>
  ''' Path twins for lightning and flare, stored and returned unchanged.
  ''' </summary>
  Shared Property mLightningPath() As String
    Get
      Return myLightningPath
    End Get
    Set(ByVal Value As String)
      myLightningPath = Value
    End Set
  End Property
  Shared Property mFlarePath() As String
    Get
      Return myFlarePath
    End Get
    Set(ByVal Value As String)
      myFlarePath = Value
    End Set
  End Property
  ''' <summary>
  ''' Sky properties, one per time of day. Nothing in this class chooses between dawn, day, dusk and
  ''' night, so picking the one that applies is up to the caller.
  ''' </summary>
  Shared Property mSkyDawn() As String
    Get
      Return mySkyDawn
    End Get
    Set(ByVal Value As String)
      mySkyDawn = Value
    End Set
  End Property
  Shared Property mSkyDay() As String
    Get
      Return mySkyDay
    End Get
    Set(ByVal Value As String)
      mySkyDay = Value
    End Set
  End Property
  Shared Property mSkyDusk() As String
    Get
      Return mySkyDusk
    End Get
    Set(ByVal Value As String)
      mySkyDusk = Value
    End Set
  End Property
  Shared Property mSkyNight() As String
    Get
      Return mySkyNight
    End Get
    Set(ByVal Value As String)
      mySkyNight = Value
    End Set
  End Property
  ''' <summary>
  ''' Sky path properties, one per time of day, each held apart from its value property and from the
  ''' other three paths.
  ''' </summary>
  Shared Property mSkyDawnPath() As String
    Get
      Return mySkyDawnPath
    End Get
    Set(ByVal Value As String)
      mySkyDawnPath = Value
    End Set
  End Property
  Shared Property mSkyDayPath() As String
    Get
      Return mySkyDayPath
    End Get
    Set(ByVal Value As String)
      mySkyDayPath = Value
    End Set
  End Property
  Shared Property mSkyDuskPath() As String
    Get
      Return mySkyDuskPath
    End Get
    Set(ByVal Value As String)
      mySkyDuskPath = Value
    End Set
  End Property
  Shared Property mSkyNightPath() As String
    Get
      Return mySkyNightPath
    End Get
    Set(ByVal Value As String)
      mySkyNightPath = Value
    End Set
  End Property
  ''' <summary>
  ''' Water properties. The eight color slots are independent, so, for example, setting
  ''' mWaterColorOceanMed leaves the Low and High ocean slots and all three tropical slots
  ''' untouched.
  ''' </summary>
  Shared Property mWaterWave() As String
    Get
      Return myWaterWave
    End Get
    Set(ByVal Value As String)
      myWaterWave = Value
    End Set
  End Property
  Shared Property mWaterColorInlandBlue() As String
    Get
      Return myWaterColorInlandBlue
    End Get
    Set(ByVal Value As String)
      myWaterColorInlandBlue = Value
    End Set
  End Property
  Shared Property mWaterColorInlandBrown() As String
    Get
      Return myWaterColorInlandBrown
    End Get
    Set(ByVal Value As String)
      myWaterColorInlandBrown = Value
    End Set
  End Property
  Shared Property mWaterColorOceanLow() As String
    Get
      Return myWaterColorOceanLow
    End Get
    Set(ByVal Value As String)
      myWaterColorOceanLow = Value
    End Set
  End Property
  Shared Property mWaterColorOceanMed() As String
    Get
      Return myWaterColorOceanMed
    End Get
    Set(ByVal Value As String)
      myWaterColorOceanMed = Value
    End Set
  End Property
  Shared Property mWaterColorOceanHigh() As String
    Get
      Return myWaterColorOceanHigh
    End Get
    Set(ByVal Value As String)
      myWaterColorOceanHigh = Value
    End Set
  End Property
  Shared Property mWaterColorTropicalOceanLow() As String
    Get
      Return myWaterColorTropicalOceanLow
    End Get
    Set(ByVal Value As String)
      myWaterColorTropicalOceanLow = Value
    End Set
  End Property
  Shared Property mWaterColorTropicalOceanMed() As String
    Get
      Return myWaterColorTropicalOceanMed
    End Get
    Set(ByVal Value As String)
      myWaterColorTropicalOceanMed = Value
    End Set
  End Property
  Shared Property mWaterColorTropicalOceanHigh() As String
    Get
      Return myWaterColorTropicalOceanHigh
    End Get
    Set(ByVal Value As String)
      myWaterColorTropicalOceanHigh = Value
    End Set
  End Property
  Shared Property mWaterReflection() As String
    Get
      Return myWaterReflection
    End Get
    Set(ByVal Value As String)
      myWaterReflection = Value
    End Set
  End Property
  ''' <summary>
  ''' Water path properties, ten in all, in the same order as the water values. Setting them changes
  ''' nothing else in the class.
  ''' </summary>
  Shared Property mWaterWavePath() As String
    Get
      Return myWaterWavePath
    End Get
    Set(ByVal Value As String)
      myWaterWavePath = Value
    End Set
  End Property
  Shared Property mWaterColorInlandBluePath() As String
    Get
      Return myWaterColorInlandBluePath
    End Get
    Set(ByVal Value As String)
      myWaterColorInlandBluePath = Value
    End Set
  End Property
  Shared Property mWaterColorInlandBrownPath() As String
    Get
      Return myWaterColorInlandBrownPath
    End Get
    Set(ByVal Value As String)
      myWaterColorInlandBrownPath = Value
    End Set
  End Property
  Shared Property mWaterColorOceanLowPath() As String
    Get
      Return myWaterColorOceanLowPath
    End Get
    Set(ByVal Value As String)
      myWaterColorOceanLowPath = Value
    End Set
  End Property
  Shared Property mWaterColorOceanMedPath() As String
    Get
      Return myWaterColorOceanMedPath
    End Get
    Set(ByVal Value As String)
      myWaterColorOceanMedPath = Value
    End Set
  End Property
  Shared Property mWaterColorOceanHighPath() As String
    Get
      Return myWaterColorOceanHighPath
    End Get
    Set(ByVal Value As String)
      myWaterColorOceanHighPath = Value
    End Set
  End Property
  Shared Property mWaterColorTropicalOceanLowPath() As String
    Get
      Return myWaterColorTropicalOceanLowPath
    End Get
    Set(ByVal Value As String)
      myWaterColorTropicalOceanLowPath = Value
    End Set
  End Property
  Shared Property mWaterColorTropicalOceanMedPath() As String
    Get
      Return myWaterColorTropicalOceanMedPath
    End Get
    Set(ByVal Value As String)
      myWaterColorTropicalOceanMedPath = Value
    End Set
  End Property
  Shared Property mWaterColorTropicalOceanHighPath() As String
    Get
      Return myWaterColorTropicalOceanHighPath
    End Get
    Set(ByVal Value As String)
      myWaterColorTropicalOceanHighPath = Value
    End Set
  End Property
  Shared Property mWaterReflectionPath() As String
    Get
      Return myWaterReflectionPath
    End Get
    Set(ByVal Value As String)
      myWaterReflectionPath = Value
    End Set
  End Property

  ''' <summary>
  ''' Dirty flag shared by the whole program. None of the value or path setters above set it, so a
  ''' caller that changes a value and wants the change noticed must set IsDirty to True itself. It
  ''' must also set the flag back to False once the change no longer applies.
  ''' </summary>
  Shared Property IsDirty() As Boolean
    Get
      Return mIsDirty
    End Get
    Set(ByVal Value As Boolean)
      mIsDirty = Value
    End Set
  End Property

End Class
