' Holds process-wide settings as shared properties: three texture strings and two parallel groups
' of six integer weather values, one plain and one prefixed ASX. Every property is a plain
' pass-through to a private shared field, with no validation, range check or change notification,
' so whatever one caller stores is read back unchanged by any other code. Because all state is
' shared, no instance is needed and the last writer wins. The strings start as Nothing and the
' integers as 0 until set.
Imports FSImaging

Public Class FSXE_Wx_influenced_Props
    Public Shared Property TextureCategory() As String
        Get
            Return mTextureCategory
        End Get
        Set(ByVal Value As String)
            mTextureCategory = Value
        End Set
    End Property

    ''' <summary>
    ''' Stays Nothing until TextureCategory is first assigned, so readers of the texture strings
    ''' must allow for a null value.
    ''' </summary>
    Private Shared mTextureCategory As String

    Public Shared Property TextureType() As String
        Get
            Return mTextureType
        End Get
        Set(ByVal Value As String)
            mTextureType = Value
        End Set
    End Property

    Private Shared mTextureType As String

    Public Shared Property TextureVariant() As String
        Get
            Return mTextureVariant
        End Get
        Set(ByVal Value As String)
            mTextureVariant = Value
        End Set
    End Property

    Private Shared mTextureVariant As String
    ''' <summary>
    ''' Reads and writes avgClouds directly; despite the avg prefix on the field, the setter stores
    ''' the given value as is and does no averaging.
    ''' </summary>
    Public Shared Property CloudCover() As Integer
        Get
            Return avgClouds
        End Get
        Set(ByVal Value As Integer)
            avgClouds = Value
        End Set
    End Property

    ''' <summary>
    ''' Any Integer is accepted, including negatives, since the property never checks the range.
    ''' </summary>
    Private Shared avgClouds As Integer
    Public Shared Property Visibility() As Integer
        Get
            Return avgVis
        End Get
        Set(ByVal Value As Integer)
            avgVis = Value
        End Set
    End Property

    Private Shared avgVis As Integer
    Public Shared Property SurfaceWind() As Integer
        Get
            Return avgSuWind
        End Get
        Set(ByVal Value As Integer)
            avgSuWind = Value
        End Set
    End Property

    Private Shared avgSuWind As Integer
    Public Shared Property AloftWind() As Integer
        Get
            Return avgAloftWind
        End Get
        Set(ByVal Value As Integer)
            avgAloftWind = Value
        End Set
    End Property

    Private Shared avgAloftWind As Integer
    Public Shared Property RainIntensity() As Integer
        Get
            Return avgRainIntensity
        End Get
        Set(ByVal Value As Integer)
            avgRainIntensity = Value
        End Set
    End Property

    Private Shared avgRainIntensity As Integer
    Public Shared Property SnowIntensity() As Integer
        Get
            Return avgSnowIntensity
        End Get
        Set(ByVal Value As Integer)
            avgSnowIntensity = Value
        End Set
    End Property

    Private Shared avgSnowIntensity As Integer
    ''' <summary>
    ''' Mirrors CloudCover but uses its own separate field, so setting CloudCover to 5 leaves
    ''' ASXCloudCover at its prior value, 0 if never set.
    ''' </summary>
    Public Shared Property ASXCloudCover() As Integer
        Get
            Return asxAvgClouds
        End Get
        Set(ByVal Value As Integer)
            asxAvgClouds = Value
        End Set
    End Property

    Private Shared asxAvgClouds As Integer
    Public Shared Property ASXVisibility() As Integer
        Get
            Return asxAvgVis
        End Get
        Set(ByVal Value As Integer)
            asxAvgVis = Value
        End Set
    End Property

    Private Shared asxAvgVis As Integer
    Public Shared Property ASXSurfaceWind() As Integer
        Get
            Return asxAvgSuWind
        End Get
        Set(ByVal Value As Integer)
            asxAvgSuWind = Value
        End Set
    End Property

    Private Shared asxAvgSuWind As Integer
    Public Shared Property ASXAloftWind() As Integer
        Get
            Return asxAvgAloftWind
        End Get
        Set(ByVal Value As Integer)
            asxAvgAloftWind = Value
        End Set
    End Property

    Private Shared asxAvgAloftWind As Integer
    Public Shared Property ASXRainIntensity() As Integer
        Get
            Return asxAvgRainIntensity
        End Get
        Set(ByVal Value As Integer)
            asxAvgRainIntensity = Value
        End Set
    End Property

    Private Shared asxAvgRainIntensity As Integer
    Public Shared Property ASXSnowIntensity() As Integer
        Get
            Return asxAvgSnowIntensity
        End Get
        Set(ByVal Value As Integer)
            asxAvgSnowIntensity = Value
        End Set
    End Property

    ''' <summary>
    ''' A new setting follows the same pattern: a shared property paired with its own private shared
    ''' field, not shared with any other property.
    ''' </summary>
    Private Shared asxAvgSnowIntensity As Integer
End Class
