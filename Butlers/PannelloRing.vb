Public Class PannelloRing

    Public Property MyColor As Color = Color.DarkOrange

    ''' <summary>
    ''' What a ring from an authorized number does: 0 nothing, 1 switches the output over, 2 a
    ''' pulse of _PULSE_DELAY seconds on the output.
    ''' </summary>
    Public Property _RMODE As Integer
        Get
            If RadioButtonToggle.Checked Then Return 1
            If RadioButtonPulse.Checked Then Return 2
            Return 0
        End Get
        Set(ByVal value As Integer)
            Select Case value
                Case 1
                    RadioButtonToggle.Checked = True
                Case 2
                    RadioButtonPulse.Checked = True
                Case Else
                    RadioButtonOff.Checked = True
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Pulse length in seconds; a value outside the control's range falls back to 5.
    ''' </summary>
    Public Property _PULSE_DELAY As Integer
        Get
            Return CInt(NumericPulse.Value)
        End Get
        Set(ByVal value As Integer)
            If value >= NumericPulse.Minimum And value <= NumericPulse.Maximum Then
                NumericPulse.Value = value
            Else
                NumericPulse.Value = 5
            End If
        End Set
    End Property

    ''' <summary>
    ''' 1 when the box replies to a ring with an SMS, else 0.
    ''' </summary>
    Public Property _SMS_FEEDBACK As Integer
        Get
            If CheckBoxFeedback.Checked Then Return 1
            Return 0
        End Get
        Set(ByVal value As Integer)
            CheckBoxFeedback.Checked = (value = 1)
        End Set
    End Property

    Public Property _SMS_PULSE_TEXT As String
        Get
            Return SmsTextboxPulse.Text
        End Get
        Set(ByVal value As String)
            SmsTextboxPulse.Text = value
        End Set
    End Property

    ''' <summary>
    ''' The numbers allowed to ring, with their names; rows without a number are left out.
    ''' </summary>
    Public Property RingUsers As ButlerLibrary.ClassSettings.Users
        Get
            Dim users As New ButlerLibrary.ClassSettings.Users
            For Each row As DataGridViewRow In DataGridView1.Rows
                Dim number As String = CStr(row.Cells(0).Value)
                If Not row.IsNewRow AndAlso number IsNot Nothing AndAlso number.Trim() <> "" Then
                    users.Add(number.Trim(), If(CStr(row.Cells(1).Value), ""))
                End If
            Next
            Return users
        End Get
        Set(ByVal value As ButlerLibrary.ClassSettings.Users)
            DataGridView1.Rows.Clear()
            For Each user As ButlerLibrary.ClassSettings.Users.User In value
                DataGridView1.Rows.Add(user.Numero, user.Nome)
            Next
        End Set
    End Property

    Public Sub Setlanguage(ByVal value As System.Resources.ResourceManager)
        LabelMain.Text = value.GetString("String301")
        RadioButtonOff.Text = value.GetString("String302")
        RadioButtonToggle.Text = value.GetString("String303")
        RadioButtonPulse.Text = value.GetString("String304")
        LabelPulse.Text = value.GetString("String305")
        CheckBoxFeedback.Text = value.GetString("String306")
        LabelPulseText.Text = value.GetString("String307")
        Numero.HeaderText = value.GetString("String308")
        Nome.HeaderText = value.GetString("String309")
        LabelUsers.Text = value.GetString("String310")
    End Sub

    Private Sub PannelloRing_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        LabelMain.ForeColor = MyColor
        LabelUsers.ForeColor = MyColor
    End Sub

End Class
