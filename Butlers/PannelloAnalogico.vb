' Shows readings from one analog input and lets the user choose how that input is read: a 0–10 V
' or 0–5 V voltage, a 0–20 mA or 4–20 mA current, or a PT100 or PT1000 temperature probe. Setting
' ADC_MODE, from code or from a radio button's CheckedChanged handler, records the mode in
' lastloaded, checks the matching button and shows the matching picture from resources. Setting
' ADC_VALUE stores the latest Butler.Sensors reading in sensors and writes it to the labels in the
' format chosen by lastloaded. In the probe modes a check box toggles AdvancedPanel1, and Button1
' computes a calibration offset from the stored reading into CalibPT100 or CalibPT1000.
Imports ButlerLibrary
Imports System.Threading.Thread
Partial Class PannelloAnalogico


    Private Showflag As Boolean

    ''' <summary>
    ''' Last reading passed to ADC_VALUE; Button1_Click computes its calibration from whatever
    ''' reading was stored here last.
    ''' </summary>
    Private sensors As Butler.Sensors
    ''' <summary>
    ''' The setter stores the reading, then updates each label by passing InvokeControl an action
    ''' that sets the label's text. Probe modes show temperature with one decimal on display and
    ''' resistance with two decimals on Label1; voltage and current modes update only display.
    ''' </summary>
    Public Property ADC_VALUE() As Butler.Sensors
        Get
            Return sensors
        End Get

        Set(ByVal value As Butler.Sensors)
            sensors = value
            ' The display format follows lastloaded, the mode last set through ADC_MODE, not the
            ' radio button currently checked.
            Select Case (lastloaded)
                Case adc_modes.PT100
                    ' When the reading is flagged out of range only display changes, so Label1
                    ' keeps the resistance from the last good reading.
                    If (value.OutOfRange = True) Then
                        InvokeControl(Of Label)(display,
                                                Sub(x)
                                                    x.Text = "Out Of Range"
                                                End Sub) '// call action
                    Else
                        InvokeControl(Of Label)(display,
                                                Sub(x)
                                                    x.Text = value.Temperature.ToString("0.0") + "°C"
                                                End Sub) '// call action

                        InvokeControl(Of Label)(Label1,
                                                Sub(x)
                                                    x.Text = value.Resistor_calibrated.ToString("0.00") + "Ω"
                                                End Sub) '// call action
                    End If
                Case adc_modes.PT1000
                    If (value.OutOfRange = True) Then
                        InvokeControl(Of Label)(display,
                                                Sub(x)
                                                    x.Text = "Out Of Range"
                                                End Sub) '// call action
                    Else
                        InvokeControl(Of Label)(display,
                                                Sub(x)
                                                    x.Text = value.Temperature.ToString("0.0") + "°C"
                                                End Sub) '// call action

                        ' PT1000 mode shows ten times the calibrated resistance, e.g. 108.5
                        ' becomes 1085.00 Ω; the temperature is shown as supplied.
                        Dim res = value.Resistor_calibrated * 10
                        InvokeControl(Of Label)(Label1,
                                                Sub(x)
                                                    x.Text = res.ToString("0.00") + "Ω"
                                                End Sub) '// call action
                    End If
                Case adc_modes.E0_05V
                    InvokeControl(Of Label)(display,
                                                Sub(x)
                                                    ' Voltage is joined with & and so uses its default
                                                    ' string form, not the fixed decimals used by the
                                                    ' probe modes.
                                                    x.Text = value.Voltage & "V"
                                                End Sub) '// call action
                Case adc_modes.E0_10V
                    InvokeControl(Of Label)(display,
                                                Sub(x)
                                                    x.Text = value.Voltage & "V"
                                                End Sub) '// call action
                ' Both current ranges share one format in mA.
                Case adc_modes.E0_20V, adc_modes.E4_20V
                    InvokeControl(Of Label)(display,
                                               Sub(x)
                                                   x.Text = value.Current & "mA"
                                               End Sub) '// call action
            End Select

        End Set
    End Property

    ''' <summary>
    ''' Mode as last passed to the ADC_MODE setter, held as the enum's Integer value. Before any set
    ''' it is 0, which matches E0_10V.
    ''' </summary>
    Private lastloaded As Integer

    ''' <summary>
    ''' The getter returns 32767 for values above 65536 and otherwise converts the control's Decimal
    ''' to UInt16, which rounds any fraction. The setter writes through InvokeControl.
    ''' </summary>
    Public Property CalibPT100() As UInt16
        Get
            If NumericUpDown1.Value > 65536 Then Return 32767
            Return Convert.ToUInt16(NumericUpDown1.Value)
        End Get
        Set(ByVal value As UInt16)
            InvokeControl(Of NumericUpDown)(NumericUpDown1,
                                          Sub(x)
                                              x.Value = value
                                          End Sub) '// call action
        End Set
    End Property

    ''' <summary>
    ''' Same scheme as CalibPT100, backed by NumericUpDown2.
    ''' </summary>
    Public Property CalibPT1000() As UInt16
        Get
            If NumericUpDown2.Value > 65536 Then Return 32767
            Return Convert.ToUInt16(NumericUpDown2.Value)
        End Get
        Set(ByVal value As UInt16)
            InvokeControl(Of NumericUpDown)(NumericUpDown2,
                                          Sub(x)
                                              x.Value = value
                                          End Sub) '// call action
        End Set
    End Property
    ''' <summary>
    ''' Converts the raw ADC count to volts by dividing by 8 and scaling by 0.000625 and 0.2048;
    ''' e.g. ADC 8000 gives 1000 * 0.000625 * 0.2048 = 0.128 V.
    ''' </summary>
    Private Function tensione(ByRef value As Butler.Sensors) As Single
        Return value.ADC / 8 * 0.000625 * 0.2048
    End Function
    ''' <summary>
    ''' Computed as (5 - voltage) / 3000; for 0.128 V that is (5 - 0.128) / 3000 ≈ 0.001624.
    ''' </summary>
    Private Function corrente(ByRef value As Butler.Sensors) As Single
        Return (5 - tensione(value)) / 3000
    End Function
    ''' <summary>
    ''' Voltage divided by current: for ADC 8000 this is 0.128 / 0.001624 ≈ 78.8. A voltage of
    ''' exactly 5 makes the current zero, and Single division then gives infinity.
    ''' </summary>
    Private Function resistenza(ByRef value As Butler.Sensors) As Single
        Return tensione(value) / corrente(value)
    End Function

    ''' <summary>
    ''' The numeric values matter because lastloaded stores them as Integer and ADC_VALUE compares
    ''' it back against these members.
    ''' </summary>
    Public Enum adc_modes
        E0_10V = 0
        E0_05V = 1
        E0_20V = 2
        E4_20V = 3
        PT100 = 4
        PT1000 = 5
    End Enum

    ''' <summary>
    ''' The getter reads the radio buttons, not lastloaded, testing them in the order shown; with
    ''' none checked it falls back to E0_10V.
    ''' </summary>
    Public Property ADC_MODE() As adc_modes
        Get
            If (RadioButton010.Checked = True) Then Return adc_modes.E0_10V
            If (RadioButton05.Checked = True) Then Return adc_modes.E0_05V
            If (RadioButton420.Checked = True) Then Return adc_modes.E4_20V
            If (RadioButton020.Checked = True) Then Return adc_modes.E0_20V
            If (RadioButtonPT100.Checked = True) Then Return adc_modes.PT100
            If (RadioButtonPT1000.Checked = True) Then Return adc_modes.PT1000
            Return adc_modes.E0_10V
        End Get
        Set(ByVal value As adc_modes)
            ' Stored first, so when checking a button below fires its handler and that handler
            ' calls this setter again with the same value, lastloaded already holds it. A value
            ' outside the six members changes lastloaded but no button or picture.
            lastloaded = value
            ' If a button already has the requested state, setting Checked again raises no
            ' CheckedChanged. This is why the call back from the CheckedChanged handlers does
            ' not loop.
            Select Case (value)
                Case adc_modes.E0_05V
                    RadioButton010.Checked = False
                    RadioButton05.Checked = True
                    RadioButton420.Checked = False
                    RadioButton020.Checked = False
                    RadioButtonPT100.Checked = False
                    RadioButtonPT1000.Checked = False
                    PictureBox1.Image = My.Resources._05v
                Case adc_modes.E0_10V
                    RadioButton010.Checked = True
                    RadioButton05.Checked = False
                    RadioButton420.Checked = False
                    RadioButton020.Checked = False
                    RadioButtonPT100.Checked = False
                    RadioButtonPT1000.Checked = False
                    PictureBox1.Image = My.Resources._010v
                Case adc_modes.E0_20V
                    RadioButton010.Checked = False
                    RadioButton05.Checked = False
                    RadioButton420.Checked = False
                    RadioButton020.Checked = True
                    RadioButtonPT100.Checked = False
                    RadioButtonPT1000.Checked = False
                    ' Both current modes show the same picture.
                    PictureBox1.Image = My.Resources._420ma
                Case adc_modes.E4_20V
                    RadioButton010.Checked = False
                    RadioButton05.Checked = False
                    RadioButton020.Checked = False
                    RadioButton420.Checked = True
                    RadioButtonPT100.Checked = False
                    RadioButtonPT1000.Checked = False
                    PictureBox1.Image = My.Resources._420ma

                Case adc_modes.PT100
                    RadioButton010.Checked = False
                    RadioButton05.Checked = False
                    RadioButton420.Checked = False
                    RadioButton020.Checked = False
                    RadioButtonPT100.Checked = True
                    RadioButtonPT1000.Checked = False
                    PictureBox1.Image = My.Resources.pt100

                Case adc_modes.PT1000
                    RadioButton010.Checked = False
                    RadioButton05.Checked = False
                    RadioButton420.Checked = False
                    RadioButton020.Checked = False
                    RadioButtonPT100.Checked = False
                    RadioButtonPT1000.Checked = True
                    PictureBox1.Image = My.Resources.pt1000
            End Select

        End Set
    End Property
    ''' <summary>
    ''' Applies localized texts looked up by key in the given resource manager, and resets the
    ''' display and Label1 fonts from application settings.
    ''' </summary>
    Public Sub Setlanguage(value As System.Resources.ResourceManager)
        Label1_temperatura.Text = value.GetString("String024")
        Label8_automatico.Text = value.GetString("String712")
        CheckBox1.Text = value.GetString("String215")
        display.Font = My.Settings.Digital48
        Label1.Font = My.Settings.Digita18
    End Sub

    ''' <summary>
    ''' Each handler acts only when its button becomes checked; the button that loses its check also
    ''' raises CheckedChanged and is ignored. Voltage and current modes hide and clear CheckBox1,
    ''' which through CheckBox1_CheckedChanged also hides AdvancedPanel1.
    ''' </summary>
    Private Sub RadioButton420_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton420.CheckedChanged
        If (RadioButton420.Checked = True) Then
            ' Each button's handler sets ADC_MODE, so a click updates lastloaded and the picture.
            ADC_MODE = adc_modes.E4_20V
            CheckBox1.Visible = False
            CheckBox1.Checked = False
        End If
    End Sub

    Private Sub RadioButton05_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton05.CheckedChanged
        If (RadioButton05.Checked = True) Then
            ADC_MODE = adc_modes.E0_05V
            CheckBox1.Visible = False
            CheckBox1.Checked = False
        End If
    End Sub


    Private Sub RadioButton010_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton010.CheckedChanged
        If (RadioButton010.Checked = True) Then
            ADC_MODE = adc_modes.E0_10V
            CheckBox1.Visible = False
            CheckBox1.Checked = False
        End If
    End Sub


    Private Sub RadioButton020_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton020.CheckedChanged
        If (RadioButton020.Checked = True) Then
            ADC_MODE = adc_modes.E0_20V
            CheckBox1.Visible = False
            CheckBox1.Checked = False
        End If
    End Sub


    ''' <summary>
    ''' Probe modes show CheckBox1 but leave its checked state as it is.
    ''' </summary>
    Private Sub RadioButtonPT100_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonPT100.CheckedChanged
        If (RadioButtonPT100.Checked = True) Then
            ADC_MODE = adc_modes.PT100
            CheckBox1.Visible = True
        End If
    End Sub


    Private Sub RadioButtonPT1000_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonPT1000.CheckedChanged
        If (RadioButtonPT1000.Checked = True) Then
            ADC_MODE = adc_modes.PT1000
            CheckBox1.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' An offset is computed only when the stored calibrated resistance lies strictly between 0 and
    ''' 6553, and only for the probe mode whose button is currently checked.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If (sensors.Resistor_calibrated > 0 And sensors.Resistor_calibrated < 6553) Then
            If (Me.ADC_MODE = adc_modes.PT100) Then
                ' The offset is 100 minus the uncalibrated resistance, in hundredths, rounded by
                ' CInt to the nearest integer with ties to even: an uncalibrated 99.5 gives 0.5 *
                ' 100 = 50.
                Dim calib As Single = 100 - sensors.Resistor_uncalibrated
                calib = CInt(calib * 100)
                If (calib >= 0) Then
                    Me.CalibPT100 = calib
                Else
                    ' A negative offset is stored as its 16-bit two's complement: an uncalibrated
                    ' 100.25 gives -25, stored as 65536 - 25 = 65511.
                    Dim res As Integer = 65536 + calib
                    Me.CalibPT100 = res
                End If

            End If

            If (Me.ADC_MODE = adc_modes.PT1000) Then
                ' The PT1000 branch uses the same reference of 100 and the same scaling as the
                ' PT100 branch, writing the result to CalibPT1000.
                Dim calib As Single = 100 - sensors.Resistor_uncalibrated
                calib = CInt(calib * 100)
                If (calib >= 0) Then
                    Me.CalibPT1000 = calib
                Else
                    Dim res As Integer = 65536 + calib
                    Me.CalibPT1000 = res
                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' Panel visibility follows the check box, including when a mode handler clears it.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        AdvancedPanel1.Visible = CheckBox1.Checked
    End Sub
End Class
