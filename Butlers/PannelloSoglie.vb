' Edits one temperature SMS alarm: an enable checkbox, a threshold, two hysteresis offsets and the
' SMS texts sent on the high and low crossings. Whenever any numeric control changes,
' calcolosoglie recomputes the two trigger temperatures and writes them into the alarm labels
' using the format strings held in Text1 and Text2. Callers must set minimun and maximum before
' the panel loads, because Load copies them into the threshold range. The public sensor_alarm
' properties expose the values to callers in tenths of a degree.
Imports System.Resources
Imports ButlerLibrary

Public Class PannelloSoglie
    Dim Lng As ResourceManager
    ''' <summary>
    ''' Composite format strings whose {0} receives a computed trigger temperature; _Setlanguages
    ''' replaces them with localized text.
    ''' </summary>
    Dim Text1 As String = "Send this SMS when temperature exceeds {0}°C."
    Dim Text2 As String = "Send this SMS when temperature drop below {0}°C"
    Dim Text3 As String



#Region "Proprieta'"
    Public Property TitleText As String
    Public Property minimun As Single
    Public Property maximum As Single
#End Region

    Private Sub PannelloSoglie_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load reads these once, so changing minimun or maximum afterwards does not move the
        ' threshold limits.
        Me.NumericThreshold1.Minimum = minimun
        Me.NumericThreshold1.Maximum = maximum

        calcolosoglie()

        Me.LabelAlarmT1_max.ForeColor = Color.Black
        Me.LabelAlarmT1_min.ForeColor = Color.Black
        Me.NumericThreshold1.Font = My.Settings.Digita18
        Me.NumericHyst1.Font = My.Settings.Digita18
        Me.NumericHyst2.Font = My.Settings.Digita18

    End Sub
    ''' <summary>
    ''' sender is late-bound here, so this handler works only while it stays attached to a control
    ''' that has a Checked property.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        AdvancedPanel3.Enabled = sender.Checked
        AdvancedPanel4.Enabled = sender.Checked
        NumericThreshold1.Enabled = sender.Checked
        NumericHyst1.Enabled = sender.Checked
        NumericHyst2.Enabled = sender.Checked
        Label1.Enabled = sender.Checked
        Label2.Enabled = sender.Checked
        Label3.Enabled = sender.Checked


    End Sub

    Private Sub calcolosoglie()

        Try
            ' With the threshold at its lowest value, the low offset is forced to zero. Otherwise
            ' each offset's minimum becomes 0.5 while the other offset is zero, so at least one
            ' offset stays above zero. Raising Minimum above the current Value pushes the value
            ' up, which fires ValueChanged and runs this method again.
            If NumericThreshold1.Value = NumericThreshold1.Minimum Then
                NumericHyst2.Minimum = 0
                NumericHyst2.Value = 0
            Else
                If NumericHyst1.Value > 0 Then
                    NumericHyst2.Minimum = 0
                Else
                    NumericHyst2.Minimum = 0.5
                End If
                If NumericHyst2.Value > 0 Then
                    NumericHyst1.Minimum = 0
                Else
                    NumericHyst1.Minimum = 0.5
                End If
            End If

            ' Example: threshold 25, high offset 1.5 and low offset 0 give the labels 26.5 and 25.
            Dim calcoloa As Single = NumericThreshold1.Value + NumericHyst1.Value
            Dim calcolob As Single = NumericThreshold1.Value - NumericHyst2.Value
            LabelAlarmT1_max.Text = String.Format(Text1, calcoloa)
            LabelAlarmT1_min.Text = String.Format(Text2, calcolob)
        Catch ex As Exception
            Console.WriteLine("ERRORE IN CALCOLO SOGLIE")
        End Try
    End Sub
    ''' <summary>
    ''' Focus is passed straight to PictureBox3, so the threshold and high-offset controls never
    ''' keep keyboard focus.
    ''' </summary>
    Private Sub NumericHyst1_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles NumericHyst1.GotFocus, NumericThreshold1.GotFocus
        PictureBox3.Focus()
    End Sub
    Private Sub NumericThreshold1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericThreshold1.ValueChanged, NumericHyst1.ValueChanged, NumericHyst2.ValueChanged
        calcolosoglie()
    End Sub
    Private Sub SmsTextboxT1_max_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SmsTextboxT1_max.TextChanged, SmsTextboxT1_min.TextChanged
    End Sub
    Public Sub _Setlanguages(ByVal mana As ResourceManager)
        LabelTitle1.Text = mana.GetString("String706")
        CheckBox1.Text = mana.GetString("String109")
        Label1.Text = mana.GetString("String709")
        Label2.Text = mana.GetString("String710")
        Label3.Text = mana.GetString("String711")
        LabelAlarmT1_max.Text = mana.GetString("String701")
        ' The label text is overwritten straight away by the calcolosoglie call at the end of this
        ' method, once the new format strings are in place.
        Text1 = mana.GetString("String701")
        LabelAlarmT1_min.Text = mana.GetString("String702")
        Text2 = mana.GetString("String702")
        Text3 = mana.GetString("String704")

        calcolosoglie()
    End Sub
    '------------------Sms alarm 1---------------------
    Public Property sensor_alarm_smsbody_high As String
        Get
            Return Me.SmsTextboxT1_max.Text
        End Get
        Set(ByVal value As String)
            Me.SmsTextboxT1_max.Text = value
        End Set
    End Property
    Public Property sensor_alarm_smsbody_low As String
        Get
            Return Me.SmsTextboxT1_min.Text
        End Get
        Set(ByVal value As String)
            Me.SmsTextboxT1_min.Text = value
        End Set
    End Property
    Public Property sensor_alarm_threshold As Integer
        Get
            ' The threshold is scaled to tenths before conversion, so 23.5 is passed to
            ' SingleToWord as 235.
            Return ButlerLibrary.ByteConversion.SingleToWord(Me.NumericThreshold1.Value * 10)
        End Get
        Set(ByVal value As Integer)
            Try
                ' The word is converted back and divided by 10. A result outside the control's
                ' range throws, and the error is logged and the old value kept.
                Dim setta As Single = ButlerLibrary.ByteConversion.WordToSingle(value) / 10
                Me.NumericThreshold1.Value = setta
            Catch ex As Exception
                Console.WriteLine("SogliaSmsAlarm1: Fuori Range per NumericThreshold1: value= " & ex.Message)
            End Try
        End Set
    End Property
    Public Property sensor_alarm_trigger_high As Single
        Get
            ' Tenths of a degree: an offset of 1.5 is reported as 15.
            Return Me.NumericHyst1.Value * 10
        End Get
        Set(ByVal value As Single)
            ' The limits are scaled to tenths before comparing. A value outside them is logged and
            ' ignored, so the control keeps its previous offset.
            If value < (Me.NumericHyst1.Minimum * 10) Or value > (Me.NumericHyst1.Maximum * 10) Then
                Console.WriteLine("IsteresiSmsAlarm1: Fuori Range per NumericHyst1: value= " & value)
            Else
                Me.NumericHyst1.Value = value / 10
            End If

        End Set
    End Property
    Public Property sensor_alarm_trigger_low As Single
        Get
            Return Me.NumericHyst2.Value * 10
        End Get
        Set(ByVal value As Single)
            ' The same tenths check as the high offset, made against the low offset control's
            ' current Minimum, which calcolosoglie may have set to 0.5.
            If value < (Me.NumericHyst2.Minimum * 10) Or value > (Me.NumericHyst2.Maximum * 10) Then
                Console.WriteLine("sensor_alarm_trigger_low: Fuori Range per NumericHyst2: value= " & value)
            Else
                Me.NumericHyst2.Value = value / 10
            End If

        End Set
    End Property
    Public Property sensor_alarm_enabled As Boolean
        Get
            Return Me.CheckBox1.Checked
        End Get
        Set(ByVal value As Boolean)
            Me.CheckBox1.Checked = value

        End Set
    End Property

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.MouseHover, PictureBox3.MouseHover
        ' PictureBox4 is shown only while the pointer rests on PictureBox2 or PictureBox3, and the
        ' hovered box gets a border.
        If Not PictureBox4.Visible Then
            Me.SuspendLayout()
            PictureBox4.Visible = True
            Me.ResumeLayout()
            Me.Refresh()

        End If
        sender.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle

    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.MouseLeave, PictureBox3.MouseLeave
        ' Undoes the hover: the border is cleared and PictureBox4 hidden again.
        sender.BorderStyle = System.Windows.Forms.BorderStyle.None
        If PictureBox4.Visible Then
            Me.SuspendLayout()
            PictureBox4.Visible = False
            Me.ResumeLayout()
            Me.Refresh()

        End If
    End Sub

End Class
