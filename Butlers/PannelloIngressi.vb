''' <summary>
''' Holds the editable settings for two inputs: the text used when each input opens or closes, and a
''' delay value for each. Each setting is a property backed by the panel's controls. _Language must
''' be set before _TMODE, because it stores the model number in Modello, which _TMODE reads to
''' decide whether Panel1 is enabled, disabled or hidden. The load handler colours the captions with
''' MyColor, so MyColor has to be set before the panel loads to show up.
''' </summary>
Public Class PannelloIngressi
    ''' <summary>
    ''' Only _Language sets this, and it starts at 0, so calling _TMODE before _Language behaves as
    ''' model 0.
    ''' </summary>
    Dim Modello As Integer

    WriteOnly Property _Language(ByVal model As Integer) As System.Resources.ResourceManager

        Set(ByVal lg As System.Resources.ResourceManager)
            Modello = model

            If Not lg Is Nothing Then

                ' Panel3 is shown only for model 0; any other model hides it.
                If model = 0 Then
                    Me.Panel3.Visible = True
                Else
                    Me.Panel3.Visible = False
                End If

                ' Each caption is the resource string plus the input number, upper-cased; a
                ' resource text "abc" gives "ABC1" and "ABC2".
                boxInput1.Text = UCase(lg.GetString("String501") & "1")
                boxInput2.Text = UCase(lg.GetString("String501") & "2")

                Me.In1closed.Text = lg.GetString("String502")
                Me.In2closed.Text = lg.GetString("String502")
                Me.In1opened.Text = lg.GetString("String503")
                Me.In2opened.Text = lg.GetString("String503")
                Me.In1delay.Text = lg.GetString("String504")
                Me.In2delay.Text = lg.GetString("String504")
            End If
        End Set
    End Property

    WriteOnly Property _TMODE() As Integer

        Set(ByVal Value As Integer)

            If Modello = 0 Then


                ' Modes 0 and 1 enable Panel1. Any other mode disables it and empties only the
                ' input 1 open/close texts, leaving the input 2 texts as they were.
                Select Case Value
                    Case Is = 0
                        Me.Panel1.Enabled = True
                    Case Is = 1
                        Me.Panel1.Enabled = True
                    Case Else
                        Me.Panel1.Enabled = False
                        Me.Sms1close.Clear()
                        Me.Sms1open.Clear()
                End Select


            End If
            ' Model 1 hides Panel1 and clears the input 1 texts whatever Value is; models other
            ' than 0 and 1 change nothing here.
            If Modello = 1 Then

                Me.Panel1.Visible = False
                Me.Sms1close.Clear()
                Me.Sms1open.Clear()
            End If
        End Set

    End Property
    Public Property _INPUT1_SMS_DELAY() As Single
        Get
            Return Convert.ToSingle(Me.NumericIn1delay.Value)
        End Get
        Set(ByVal value As Single)


            ' A value outside Minimum..Maximum falls back to 2 instead of reaching the
            ' NumericUpDown, which would throw; 2 itself must lie inside that range.
            If value <= Convert.ToSingle(Me.NumericIn1delay.Maximum) And value >= Convert.ToSingle(Me.NumericIn1delay.Minimum) Then

                Me.NumericIn1delay.Value = value
            Else
                Me.NumericIn1delay.Value = 2

            End If


        End Set
    End Property
    Public Property _INPUT2_SMS_DELAY() As Single
        Get
            Return Convert.ToSingle(Me.NumericIn2delay.Value)
        End Get
        Set(ByVal value As Single)


            ' Same range check and fallback to 2 as input 1.
            If value <= Convert.ToSingle(Me.NumericIn2delay.Maximum) And value >= Convert.ToSingle(Me.NumericIn2delay.Minimum) Then
                Me.NumericIn2delay.Value = value
            Else
                Me.NumericIn2delay.Value = 2

            End If


        End Set
    End Property


    Public Property _INPUT1_TEXT_OPEN() As String
        Get
            Return Me.Sms1open.Text
        End Get
        Set(ByVal Value As String)
            Me.Sms1open.Text = Value
        End Set
    End Property
    Public Property _INPUT1_TEXT_CLOSE() As String
        Get
            Return Me.Sms1close.Text
        End Get
        Set(ByVal Value As String)
            Me.Sms1close.Text = Value
        End Set
    End Property


    Public Property _INPUT2_TEXT_OPEN() As String
        Get
            Return Me.Sms2open.Text
        End Get
        Set(ByVal Value As String)
            Me.Sms2open.Text = Value
        End Set
    End Property
    Public Property _INPUT2_TEXT_CLOSE() As String
        Get
            Return Me.Sms2close.Text
        End Get
        Set(ByVal Value As String)
            Me.Sms2close.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Read only in the Load handler, so later changes do not recolour the captions.
    ''' </summary>
    Public Property MyColor() As Color = Color.DarkOrange

    Private Sub PannelloIngressi_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.boxInput1.ForeColor = Me.MyColor
        Me.boxInput2.ForeColor = Me.MyColor
        Me.In1closed.ForeColor = Me.MyColor
        Me.In1opened.ForeColor = Me.MyColor
        Me.In2closed.ForeColor = Me.MyColor
        Me.In2opened.ForeColor = Me.MyColor
        Me.In1delay.ForeColor = Me.MyColor
        Me.In2delay.ForeColor = Me.MyColor
    End Sub
End Class
