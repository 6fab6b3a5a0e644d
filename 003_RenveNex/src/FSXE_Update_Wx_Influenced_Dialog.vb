''' <summary>
''' Collects six averaged weather values plus a header title, caps each value at 10, and reports
''' which button closed the form. A caller sets Title and the six value properties before showing
''' the form, and the Load handler copies them into the label and text boxes. Each box then keeps
''' its property in step. KeyPress lets only digits and backspace through. TextChanged parses the
''' text, turning empty text into 0 and clamping anything above 10 to 10. OK or Cancel records the
''' choice in ButtonDialogResult and closes the form, after which the caller reads that result and
''' the properties.
''' </summary>
Public Class FSXE_Update_Wx_Influenced_Dialog


    Private sTitle As String
    ''' <summary>
    ''' Starts at OK, the enum's first member, so a close that goes through neither button still
    ''' reports OK.
    ''' </summary>
    Private sResult As eResult
    ''' <summary>
    ''' Backing fields for the six value properties. The TextChanged handlers write them as the user
    ''' types, so they already hold edited values even if Cancel is pressed.
    ''' </summary>
    Private avgClouds As Integer
    Private avgVis As Integer
    Private avgSuWind As Integer
    Private avgAloftWind As Integer
    Private avgRainIntensity As Integer
    Private avgSnowIntensity As Integer
    ''' <summary>
    ''' Set only while a TextChanged handler writes the clamped value back into its own box, so the
    ''' TextChanged raised by that write is ignored instead of parsing the text again. One flag
    ''' serves all six boxes, which works because each write-back finishes before another event
    ''' runs.
    ''' </summary>
    Private bErrorTrapping As Boolean

    Public Enum eResult As Integer
        OK
        Cancel
    End Enum

#Region " Properties "

    Public Property CloudCover() As Integer
        Get
            Return avgClouds
        End Get
        Set(value As Integer)
            avgClouds = value
        End Set
    End Property

    Public Property Visibility() As Integer
        Get
            Return avgVis
        End Get
        Set(value As Integer)
            avgVis = value
        End Set
    End Property

    Public Property SurfaceWind() As Integer
        Get
            Return avgSuWind
        End Get
        Set(value As Integer)
            avgSuWind = value
        End Set
    End Property

    Public Property AloftWind() As Integer
        Get
            Return avgAloftWind
        End Get
        Set(value As Integer)
            avgAloftWind = value
        End Set
    End Property

    Public Property RainIntensity() As Integer
        Get
            Return avgRainIntensity
        End Get
        Set(value As Integer)
            avgRainIntensity = value
        End Set
    End Property

    Public Property SnowIntensity() As Integer
        Get
            Return avgSnowIntensity
        End Get
        Set(value As Integer)
            avgSnowIntensity = value
        End Set
    End Property


    Public Property Title() As String
        Get
            Return sTitle
        End Get
        Set(ByVal Value As String)
            sTitle = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept apart from the form's own DialogResult. The button handlers set it just before Close,
    ''' so read it after the form has closed.
    ''' </summary>
    Public ReadOnly Property ButtonDialogResult() As eResult
        Get
            Return sResult
        End Get
    End Property

#End Region

    Private Sub btn_OK_Click(sender As Object, e As System.EventArgs) Handles btn_OK.Click
        sResult = eResult.OK
        MyBase.Close()
    End Sub

    Private Sub btn_Cancel_Click(sender As Object, e As System.EventArgs) Handles btn_Cancel.Click
        ' Only the result differs from OK. Values typed so far stay in the properties, so callers
        ' must check the result before using them.
        sResult = eResult.Cancel
        MyBase.Close()
    End Sub

    Private Sub txt_AvgCloudCover_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_AvgCloudCover.KeyPress
        ' IsNumeric on a single character passes digits only, and backspace is let through so the
        ' text can still be erased. Replacing KeyChar with ChrW(0) drops the key before it reaches
        ' the box.
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = vbBack Then
            e.KeyChar = ChrW(0)
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Keeps CloudCover in step with the box. Empty or non-numeric text gives 0, and 10 or less is taken as typed.
    ''' Anything higher is written back as 10: typing 1 then 5 gives 1, then 15, which becomes 10.
    ''' </summary>
    Private Sub txt_AvgCloudCover_TextChanged(sender As Object, e As System.EventArgs) Handles txt_AvgCloudCover.TextChanged
        If Not bErrorTrapping Then
            If IsNumeric(txt_AvgCloudCover.Text) Then
                If CInt(txt_AvgCloudCover.Text.Trim) <= 10 Then
                    CloudCover = CInt(txt_AvgCloudCover.Text.Trim)
                Else
                    bErrorTrapping = True
                    txt_AvgCloudCover.Text = 10
                    bErrorTrapping = False
                    CloudCover = 10
                End If
            Else
                'if text field is empty, reset value
                CloudCover = 0
            End If
        End If
    End Sub

    Private Sub txt_AvgVisibility_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_AvgVisibility.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = vbBack Then
            e.KeyChar = ChrW(0)
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Follows the same rule as cloud cover. For example, text 12 is replaced by 10 and Visibility
    ''' is set to 10, while cleared text sets Visibility to 0.
    ''' </summary>
    Private Sub txt_AvgVisibility_TextChanged(sender As Object, e As System.EventArgs) Handles txt_AvgVisibility.TextChanged
        If Not bErrorTrapping Then
            If IsNumeric(txt_AvgVisibility.Text) Then
                If CInt(txt_AvgVisibility.Text.Trim) <= 10 Then
                    Visibility = CInt(txt_AvgVisibility.Text.Trim)
                Else
                    ' Raised before the write-back so the nested TextChanged exits at once, and
                    ' lowered right after so later typing is handled again.
                    bErrorTrapping = True
                    txt_AvgVisibility.Text = 10
                    bErrorTrapping = False
                    Visibility = 10
                End If
            Else
                'if text field is empty, reset value
                Visibility = 0
            End If
        End If
    End Sub

    Private Sub txt_AvgSurfaceWind_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_AvgSurfaceWind.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = vbBack Then
            e.KeyChar = ChrW(0)
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the visibility handler for SurfaceWind. Trim only matters for text that did not come
    ''' through the keypress filter, since that filter blocks spaces.
    ''' </summary>
    Private Sub txt_AvgSurfaceWind_TextChanged(sender As Object, e As System.EventArgs) Handles txt_AvgSurfaceWind.TextChanged
        If Not bErrorTrapping Then
            If IsNumeric(txt_AvgSurfaceWind.Text) Then
                If CInt(txt_AvgSurfaceWind.Text.Trim) <= 10 Then
                    SurfaceWind = CInt(txt_AvgSurfaceWind.Text.Trim)
                Else
                    bErrorTrapping = True
                    txt_AvgSurfaceWind.Text = 10
                    bErrorTrapping = False
                    SurfaceWind = 10
                End If
            Else
                'if text field is empty, reset value
                SurfaceWind = 0
            End If
        End If
    End Sub

    Private Sub txt_AvgAloftWind_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_AvgAloftWind.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = vbBack Then
            e.KeyChar = ChrW(0)
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Each change is parsed afresh. Typing 7 after 1 gives 17, which becomes 10, and deleting back
    ''' to 1 then gives AloftWind 1.
    ''' </summary>
    Private Sub txt_AvgAloftWind_TextChanged(sender As Object, e As System.EventArgs) Handles txt_AvgAloftWind.TextChanged
        If Not bErrorTrapping Then
            If IsNumeric(txt_AvgAloftWind.Text) Then
                If CInt(txt_AvgAloftWind.Text.Trim) <= 10 Then
                    AloftWind = CInt(txt_AvgAloftWind.Text.Trim)
                Else
                    bErrorTrapping = True
                    txt_AvgAloftWind.Text = 10
                    bErrorTrapping = False
                    AloftWind = 10
                End If
            Else
                'if text field is empty, reset value
                AloftWind = 0
            End If
        End If
    End Sub

    Private Sub txt_AvgRainIntensity_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_AvgRainIntensity.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = vbBack Then
            e.KeyChar = ChrW(0)
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Same parse and clamp for RainIntensity. Note that the write-back text 10 is an Integer
    ''' converted to the string "10".
    ''' </summary>
    Private Sub txt_AvgRainIntensity_TextChanged(sender As Object, e As System.EventArgs) Handles txt_AvgRainIntensity.TextChanged
        If Not bErrorTrapping Then
            If IsNumeric(txt_AvgRainIntensity.Text) Then
                If CInt(txt_AvgRainIntensity.Text.Trim) <= 10 Then
                    RainIntensity = CInt(txt_AvgRainIntensity.Text.Trim)
                Else
                    bErrorTrapping = True
                    txt_AvgRainIntensity.Text = 10
                    bErrorTrapping = False
                    RainIntensity = 10
                End If
            Else
                'if text field is empty, reset value
                RainIntensity = 0
            End If
        End If
    End Sub

    Private Sub txt_AvgSnowIntensity_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_AvgSnowIntensity.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = vbBack Then
            e.KeyChar = ChrW(0)
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Same parse and clamp for SnowIntensity, sharing the single guard flag with the other five
    ''' boxes.
    ''' </summary>
    Private Sub txt_AvgSnowIntensity_TextChanged(sender As Object, e As System.EventArgs) Handles txt_AvgSnowIntensity.TextChanged
        If Not bErrorTrapping Then
            If IsNumeric(txt_AvgSnowIntensity.Text) Then
                If CInt(txt_AvgSnowIntensity.Text.Trim) <= 10 Then
                    SnowIntensity = CInt(txt_AvgSnowIntensity.Text.Trim)
                Else
                    bErrorTrapping = True
                    txt_AvgSnowIntensity.Text = 10
                    bErrorTrapping = False
                    SnowIntensity = 10
                End If
            Else
                'if text field is empty, reset value
                SnowIntensity = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs once when the form is first shown, so the properties must be set before Show or
    ''' ShowDialog. Each text assignment below raises that box's TextChanged, which parses the value
    ''' straight back into its property. A value above 10 set by the caller is thus clamped to 10
    ''' before the user sees it.
    ''' </summary>
    Private Sub FSXE_Update_Wx_Influenced_Dialog_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'sets the form title and message

        Me.lbl_Header.Text = sTitle

        'set textboxes to properties set while instantiated defined userVariables

        txt_AvgCloudCover.Text = CloudCover
        txt_AvgVisibility.Text = Visibility
        txt_AvgSurfaceWind.Text = SurfaceWind
        txt_AvgAloftWind.Text = AloftWind
        ' Snow is filled before rain, which has no effect because each box updates only its own
        ' property.
        txt_AvgSnowIntensity.Text = SnowIntensity
        txt_AvgRainIntensity.Text = RainIntensity


    End Sub

End Class
