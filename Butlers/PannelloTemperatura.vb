Public Class PannelloTemperatura

    Public Property MyColor As Color = Color.DarkOrange

    ''' <summary>
    ''' Thermostat mode: 0 off, 1 automatic on the internal sensor, 2 automatic on the external
    ''' probe (which takes input 1, see PannelloIngressi._TMODE).
    ''' </summary>
    Public Property _TMODE As Integer
        Get
            If RadioButtonInt.Checked Then Return 1
            If RadioButtonExt.Checked Then Return 2
            Return 0
        End Get
        Set(ByVal value As Integer)
            Select Case value
                Case 1
                    RadioButtonInt.Checked = True
                Case 2
                    RadioButtonExt.Checked = True
                Case Else
                    RadioButtonOff.Checked = True
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Threshold in whole degrees; a value outside the control's range falls back to 21.
    ''' </summary>
    Public Property _SOGLIA_AUTOMATICO As Integer
        Get
            Return CInt(NumericSoglia.Value)
        End Get
        Set(ByVal value As Integer)
            If value >= NumericSoglia.Minimum And value <= NumericSoglia.Maximum Then
                NumericSoglia.Value = value
            Else
                NumericSoglia.Value = 21
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hysteresis exchanged in tenths of a degree: 15 is shown as 1.5.
    ''' </summary>
    Public Property _ISTERESI_AUTOMATICO As Single
        Get
            Return NumericIsteresi.Value * 10
        End Get
        Set(ByVal value As Single)
            NumericIsteresi.Value = value / 10
        End Set
    End Property

    Public Property _TARATURA_SENSORE_INTERNO As Integer
        Get
            Return CInt(NumericTaratura.Value)
        End Get
        Set(ByVal value As Integer)
            NumericTaratura.Value = value
        End Set
    End Property

    ''' <summary>
    ''' Shows the temperatures of the internal and the external probe.
    ''' </summary>
    Public WriteOnly Property _PROBE As ButlerLibrary.ClassStatus.NtcSensors
        Set(ByVal value As ButlerLibrary.ClassStatus.NtcSensors)
            LabelTempInt.Text = value.NTCinternal.ToString("0.0") & "°C"
            LabelTempExt.Text = value.NTCexternal.ToString("0.0") & "°C"
        End Set
    End Property

    Public Sub Setlanguage(ByVal value As System.Resources.ResourceManager)
        LabelMain.Text = value.GetString("String601")
        RadioButtonOff.Text = value.GetString("String602")
        RadioButtonInt.Text = value.GetString("String603")
        RadioButtonExt.Text = value.GetString("String604")
        LabelSoglia.Text = value.GetString("String605")
        LabelIsteresi.Text = value.GetString("String606")
        LabelTaratura.Text = value.GetString("String607")
        LabelInt.Text = value.GetString("String608")
        LabelExt.Text = value.GetString("String609")
    End Sub

    Private Sub PannelloTemperatura_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        LabelMain.ForeColor = MyColor
        LabelTempInt.ForeColor = MyColor
        LabelTempExt.ForeColor = MyColor
    End Sub

End Class
