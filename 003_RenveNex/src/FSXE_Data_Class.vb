' Holds the program's shared state as Public Shared fields with no methods, so all code reads and
' writes one copy without creating an instance; nothing here sets a value, so each field starts at
' its type's default until assigned.
Imports System.Drawing.Bitmap
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Threading

Public Class FSXE_Data_Class
    Public Shared CurrName As String
    Public Shared CurrSelName As String
    Public Shared NewName As String
    ''' <summary>
    ''' setNames starts as Nothing, so reading its Length before an array is assigned throws.
    ''' </summary>
    Public Shared setNames() As String
    Public Shared FSXPath As String
    Public Shared FSXAppData As String
    Public Shared AppPath As String
    Public Shared FSXEAppData As String ' Folder to hold fsxe data helper files.
    Public Shared FSXEBackupAppData As String ' Backup folder
    Public Shared FSXE_ShuttingDown As Boolean
    Public Shared bMainLoading As Boolean
    Public Shared installedSetChanged As Boolean
    Public Shared ignoreSave As Boolean
    Public Shared bCloseOnFSXLaunch As Boolean
    Public Shared bLaunchFSXAfterThemeInstall As Boolean
    Public Shared bFSXNonLocal As Boolean
    Public Shared fResult As String
    Public Shared bASXSkyScapeMode As Boolean
    Public Shared bASXAutoInstall As Boolean
    Public Shared bASXFileValid As Boolean
    Public Shared bFromASX As Boolean
    ''' <summary>
    ''' DateTime fields default to DateTime.MinValue, so an unset date compares earlier than any
    ''' real date.
    ''' </summary>
    Public Shared ASXFileDate As DateTime
    Public Shared currFiledate As DateTime
    Public Shared lastFileUpdate As Integer
    Public Shared transType As Hifisim.ImageTransitionControl.TransitionTypes
    Public Shared timerInterval As Integer
    Public Shared currControl As String
    Public Shared mTooltip As ToolTip
    Public Shared installConfigTrueCount As Integer
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can touch controls
    ''' directly.
    ''' </summary>
    Public Shared mTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Both image arrays start as Nothing, so indexing them before assignment raises a
    ''' NullReferenceException.
    ''' </summary>
    Public Shared mImageArray() As Image
    Public Shared mThumbsArray() As Image
    Public Shared currImageArrayPosn As Integer
    Public Shared mSoundArray() As String
    Public Shared currSoundArrayPosn As Integer
    Public Shared bSlideShowRunning As Boolean
    Public Shared currSoundType As Integer
    Public Shared mSoundPlay As FSXE_Sound
    Public Shared cloudSize As Integer
    Public Shared cloudOutput As Integer
    Public Shared WxTextureCat As String
    Public Shared WxTextureName As String
    Public Shared WxTextureVariation As String
    Public Shared autoScaleSize As Single
    Public Shared currDPIValue As Single
End Class
