<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PannelloSoglieExt As Butlers.PannelloSoglie
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Like Timer2, this raises Elapsed on a thread-pool thread unless a synchronizing object is
    ''' assigned.
    ''' </summary>
    Friend WithEvents Timer3 As System.Timers.Timer
    ''' <summary>
    ''' ReadDevice and LoadFromFile replace this with settings built from a whole EEPROM image;
    ''' PanelsToSettings writes the panels into it, SaveToDevice and SaveToFile then send or store
    ''' its Eeprom, and GetSensors reads its adc_mode on every poll.
    ''' </summary>
    Private CurrentSettingsStatus As ButlerLibrary.ClassSettings = New ButlerLibrary.ClassSettings(Nothing)
    ''' <summary>
    ''' Created in the field initializer, so the instance exists before InitializeComponent runs.
    ''' Being WithEvents, its Handles clauses are wired as soon as it is assigned.
    ''' </summary>
    Public WithEvents Butler As ButlerLibrary.Butler = New ButlerLibrary.Butler
    ''' <summary>
    ''' True while a poll runs, so a tick that arrives before the previous one has finished returns
    ''' at once instead of talking to the box a second time.
    ''' </summary>
    Private ButlerBusy As Boolean
    ''' <summary>
    ''' Set only by ReadDevice and cleared by LinkLost; while False the poll reads the EEPROM before
    ''' the status, and LinkLost logs a lost link only when it was True.
    ''' </summary>
    Private ButlerLoaded As Boolean
    ''' <summary>
    ''' The form owns this collection and releases it in Dispose, next to the designer components.
    ''' </summary>
    Private FontCollection As New System.Drawing.Text.PrivateFontCollection
    ''' <summary>
    ''' The status of the last poll; Nothing after a poll in which GetStatus lost the link.
    ''' </summary>
    Private curstat As ButlerLibrary.ClassStatus
    ''' <summary>
    ''' There is one manager per interface language. Each base name must match an embedded resource
    ''' in this assembly. Otherwise the first string lookup throws MissingManifestResourceException,
    ''' not construction.
    ''' </summary>
    Private it As System.Resources.ResourceManager = New System.Resources.ResourceManager("Butlers.it", System.Reflection.Assembly.GetExecutingAssembly)
    Private En As System.Resources.ResourceManager = New System.Resources.ResourceManager("Butlers.en", System.Reflection.Assembly.GetExecutingAssembly)
    Private Fr As System.Resources.ResourceManager = New System.Resources.ResourceManager("Butlers.fr", System.Reflection.Assembly.GetExecutingAssembly)
    Private De As System.Resources.ResourceManager = New System.Resources.ResourceManager("Butlers.de", System.Reflection.Assembly.GetExecutingAssembly)
    ''' <summary>
    ''' Localized in SelectLanguage: error1 is the lost link (also shown when a save fails), error2
    ''' a missing SIM, error3 and error4 a searching and a denied network, error5 no signal, error6
    ''' a battery reading of zero.
    ''' </summary>
    Private error1 As String
    Private error2 As String
    Private error3 As String
    Private error4 As String
    Private error5 As String
    Private error6 As String
    ''' <summary>
    ''' The English text is used until SelectLanguage loads String032 of the chosen language.
    ''' </summary>
    Private savedstr As String = "Configuration saved!"
    ''' <summary>
    ''' Nothing until SelectLanguage first runs, which is why PannelloTemperatura1_Load checks it.
    ''' </summary>
    Private CurrentLocalize As System.Resources.ResourceManager
    ''' <summary>
    ''' Counts Timer3 ticks and is never reset; odd counts blank the label, even counts show the
    ''' next error.
    ''' </summary>
    Private timerblink As Integer
    Private Timeout As Integer
    ''' <summary>
    ''' Set for the whole firmware update so Timer2 leaves the link alone.
    ''' </summary>
    Private Busy As Boolean
    ''' <summary>
    ''' Position in errors_pool of the error Timer3 last showed; ShowErrors sets it back to 0 for a
    ''' new set.
    ''' </summary>
    Dim errors_index As Integer
    Dim errors_pool As New List(Of String) 'errors list
    Dim ecount As Integer = 0

    ''' <summary>
    ''' The field initializers above have already run at this point. Controls exist only after
    ''' InitializeComponent, so nothing may use them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form dispose even if releasing the components or fonts
        ' throws.
        Try
            ' When disposing is False, the call comes from the finalizer. In that case other
            ' managed objects must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
                FontCollection.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' The checked language (Italian at start), the page buttons' pictures, the status page.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Applies the language whose item the designer left checked; if none is checked, none is
        ' applied here and CurrentLocalize stays Nothing.
        For Each item As ToolStripMenuItem In {ToolStripMenuItemIt, ToolStripMenuItemEn, ToolStripMenuItemFr, ToolStripMenuItemDe}
            If item.Checked Then SelectLanguage(item)
        Next
        ImageButton1.Image = My.Resources.device
        ImageButton2.Image = My.Resources.chipset
        ImageButton3.Image = My.Resources.pt100
        ImageButton4.Image = My.Resources._010v
        ImageButton5.Image = My.Resources.transmit_blue
        ImageButton6.Image = My.Resources.opened
        ImageButton7.Image = My.Resources.card_chip_gold
        ' ImageButton_CheckedChanged handles this button's CheckedChanged, so checking it here
        ' selects TabPage1.
        ImageButton1.Checked = True
    End Sub

    Private Sub ImageButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImageButton1.CheckedChanged, ImageButton2.CheckedChanged, ImageButton3.CheckedChanged, ImageButton4.CheckedChanged, ImageButton5.CheckedChanged, ImageButton6.CheckedChanged, ImageButton7.CheckedChanged
        ' The two arrays are parallel, so the nth button shows the nth page: ImageButton4 is found
        ' at index 3 and selects TabPage4.
        Dim buttons As ImageButton() = {ImageButton1, ImageButton2, ImageButton3, ImageButton4, ImageButton5, ImageButton6, ImageButton7}
        Dim pages As TabPage() = {TabPage1, TabPage2, TabPage3, TabPage4, TabPage5, TabPage6, TabPage7}
        ' Only a button that became checked moves the tab; a change to unchecked does nothing.
        If CType(sender, ImageButton).Checked Then TabControl1.SelectedTab = pages(Array.IndexOf(buttons, sender))
    End Sub

#Region "Device link"

    ''' <summary>
    ''' Every second on the UI thread: connects when there is no link, otherwise shows the status.
    ''' A long operation (Busy) or a poll still running skips the tick.
    ''' </summary>
    Private Sub Timer2_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer2.Elapsed
        ' Either flag skips this tick, and the next tick tries again a second later.
        If Busy Or ButlerBusy Then Return
        ButlerBusy = True
        ' The flag is cleared in Finally so an exception in PollDevice cannot leave every later
        ' tick skipped.
        Try
            PollDevice()
        Finally
            ButlerBusy = False
        End Try
    End Sub

    Friend Sub PollDevice()
        ' Connect is tried only when there is no link; a failed attempt calls LinkLost, so while
        ' the box is unreachable every tick tries once more.
        If Not Butler.IsConnected AndAlso Not Butler.Connect(My.Settings.ButlerHost, My.Settings.ButlerPort) Then
            LinkLost()
            Return
        End If
        ' The EEPROM is read once per link: on the first poll after connecting, and again after
        ' LinkLost clears ButlerLoaded.
        If Not ButlerLoaded Then
            If Not ReadDevice() Then
                LinkLost()
                Return
            End If
            ToolStripMenuItem6_FWUPD.Enabled = True
            PannelloStato1.AddLinedebug(CurrentLocalize.GetString("String033"))
        End If
        ' Butler has already closed the link when this is Nothing, so LinkLost only resets the
        ' form.
        curstat = Butler.GetStatus()
        If curstat Is Nothing Then
            LinkLost()
            Return
        End If
        PannelloStato1.ButlerStatus(curstat, Butler, CurrentSettingsStatus)
        PannelloTemperatura1._PROBE = curstat.GetProbe()
        ' If the link is lost during this read, GetSensors returns readings of zero and the next
        ' tick finds IsConnected False.
        PannelloAnalogico1.ADC_VALUE = Butler.GetSensors(CurrentSettingsStatus)
        ' The errors are added in a fixed order, so two polls with the same faults build equal
        ' lists and ShowErrors leaves the blinking cycle running.
        Dim errors As New List(Of String)
        If Not curstat.SimPresent Then errors.Add(error2)
        ' The network byte holds the modem's registration state: 1 registered (the only state in
        ' which the signal is reported), 2 searching, 3 denied.
        If curstat.ServiceAvailable = 2 Then errors.Add(error3)
        If curstat.ServiceAvailable = 3 Then errors.Add(error4)
        If curstat.Signal <= 0 Then errors.Add(error5)
        If curstat.Battery = 0 Then errors.Add(error6)
        ShowErrors(errors)
    End Sub

    ''' <summary>
    ''' Called after any failure and at every failed connect, so repeated calls do no more than the
    ''' first: ButlerLoaded is tested before it is cleared, and the lost-link line is logged only on
    ''' the first call after a load.
    ''' </summary>
    Private Sub LinkLost()
        Butler.Disconnect()
        PannelloStato1.ClearStatus()
        ToolStripMenuItem6_FWUPD.Enabled = False
        If ButlerLoaded Then PannelloStato1.AddLinedebug(CurrentLocalize.GetString("String034"))
        ButlerLoaded = False
        ' Shows the single lost-link error in place of the status errors.
        ShowErrors(New List(Of String) From {error1})
    End Sub

    ''' <summary>
    ''' The errors Timer3 shows in turn; a new set is shown from its first error at once.
    ''' </summary>
    Private Sub ShowErrors(ByVal errors As List(Of String))
        ' SequenceEqual compares the texts in order: a poll giving {error2, error5} again keeps
        ' the index and the label as they are, while {error5} alone restarts from error5.
        If Not errors.SequenceEqual(errors_pool) Then
            ' The pool keeps the caller's list itself; PollDevice and LinkLost build a new list on
            ' every call.
            errors_pool = errors
            errors_index = 0
            ' FirstOrDefault gives Nothing for an empty set, and the next line hides the label in
            ' that case.
            ToolStripStatusLabel1.Text = errors.FirstOrDefault()
        End If
        ToolStripStatusLabel1.Visible = errors.Count > 0
    End Sub

    ''' <summary>
    ''' Blinks the current error, then moves on to the next one.
    ''' </summary>
    Private Sub Timer3_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer3.Elapsed
        ' With no errors there is nothing to blink, and ShowErrors has already hidden the label.
        If errors_pool.Count = 0 Then Return
        timerblink += 1
        ' With three errors and the first shown, the next odd count blanks the label, the even
        ' count after it shows index 1, then 2, then 0 again; with one error the modulo keeps
        ' index 0, so it just blinks.
        If timerblink Mod 2 = 0 Then
            errors_index = (errors_index + 1) Mod errors_pool.Count
            ToolStripStatusLabel1.Text = errors_pool(errors_index)
        Else
            ToolStripStatusLabel1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Reads the settings pages from the box and fills the panels; False when the link is lost.
    ''' </summary>
    Friend Function ReadDevice() As Boolean
        ' A new image starts with every page zero, so pages not in ReadEepromPages are zero in the
        ' settings built from it.
        Dim eeprom As New ButlerLibrary.ClassEeprom
        ' CurrentSettingsStatus is replaced only after every listed page has arrived, so a link
        ' lost midway leaves the previous settings and panels as they were.
        If Not Butler.ReadEeprom(eeprom, ButlerLibrary.PagesIndex.ReadEepromPages) Then Return False
        CurrentSettingsStatus = New ButlerLibrary.ClassSettings(eeprom)
        FillPanels()
        ButlerLoaded = True
        Return True
    End Function

#End Region

#Region "Settings and panels"

    ''' <summary>
    ''' The reverse of PanelsToSettings; a setting added to one of the two has to be added to the
    ''' other so it makes the round trip.
    ''' </summary>
    Private Sub FillPanels()
        With CurrentSettingsStatus
            PannelloAmministratori.Password = .Password
            PannelloAmministratori.Administrators = .Administrators
            PannelloRing1._RMODE = .ModeRelay
            PannelloRing1._PULSE_DELAY = .ModePulseRelay
            PannelloRing1._SMS_FEEDBACK = .ReplyFunction
            PannelloRing1._SMS_PULSE_TEXT = .PulseTextSms
            PannelloRing1.RingUsers = .RingUsers
            PannelloTemperatura1._TMODE = .AutomaticFunction
            ' AutomaticFunction goes to both the temperature and the inputs panel, but
            ' PanelsToSettings takes it back only from the temperature panel.
            PannelloIngressi1._TMODE = .AutomaticFunction
            PannelloTemperatura1._SOGLIA_AUTOMATICO = .AutomaticTreshold
            PannelloTemperatura1._ISTERESI_AUTOMATICO = .AutomaticHysteresis
            PannelloTemperatura1._TARATURA_SENSORE_INTERNO = .IntSensorCalibration
            FillSoglie(PannelloSoglieINT, .internal_sensor_alarm_enabled, .internal_sensor_alarm_threshold, .internal_sensor_alarm_trigger_high, .internal_sensor_alarm_trigger_low, .internal_sensor_alarm_smsbody_high, .internal_sensor_alarm_smsbody_low)
            FillSoglie(PannelloSoglieExt, .external_sensor_alarm_enabled, .external_sensor_alarm_threshold, .external_sensor_alarm_trigger_high, .external_sensor_alarm_trigger_low, .external_sensor_alarm_smsbody_high, .external_sensor_alarm_smsbody_low)
            PannelloSim1._PIN_ENABLED = .PinCodeEnabled
            PannelloSim1._PIN_CODE = .PincodeText
            PannelloSim1._OPERATOR_MODE = .OperatorMode
            PannelloSim1._OPERATOR_CODE = .OperatorCode
            ' The trigger is stored at ten times the panel's value: a stored 50 shows as 5, and
            ' PanelsToSettings turns 5 back into 50.
            PannelloIngressi1._INPUT1_SMS_DELAY = .Input1Trigger / 10
            PannelloIngressi1._INPUT2_SMS_DELAY = .Input2Trigger / 10
            PannelloIngressi1._INPUT1_TEXT_OPEN = .Inpu1SmsOpen
            PannelloIngressi1._INPUT1_TEXT_CLOSE = .Inpu1SmsClose
            PannelloIngressi1._INPUT2_TEXT_OPEN = .Inpu2SmsOpen
            PannelloIngressi1._INPUT2_TEXT_CLOSE = .Inpu2SmsClose
            PannelloAnalogico1.ADC_MODE = .adc_mode
            PannelloAnalogico1.CalibPT100 = .calib_pt100
            PannelloAnalogico1.CalibPT1000 = .calib_pt1000
            PannelloCredito1._CMODE = .CreditMode
            PannelloCredito1._TEXT_NUMBER = .CreditNumberPhone
            PannelloCredito1._TEXT_SMS = .CreditSmsBody
        End With
    End Sub

    ''' <summary>
    ''' The threshold first, then a non-zero margin before a zero one (see PannelloSoglie).
    ''' </summary>
    Private Sub FillSoglie(ByVal panel As PannelloSoglie, ByVal enabled As Boolean, ByVal threshold As Integer, ByVal high As Byte, ByVal low As Byte, ByVal smsHigh As String, ByVal smsLow As String)
        panel.sensor_alarm_enabled = enabled
        panel.sensor_alarm_threshold = threshold
        ' Both branches set the same two values; only their order differs.
        If high = 0 Then
            panel.sensor_alarm_trigger_low = low
            panel.sensor_alarm_trigger_high = high
        Else
            panel.sensor_alarm_trigger_high = high
            panel.sensor_alarm_trigger_low = low
        End If
        panel.sensor_alarm_smsbody_high = smsHigh
        panel.sensor_alarm_smsbody_low = smsLow
    End Sub

    ''' <summary>
    ''' SaveToDevice and SaveToFile call this first, so the panels' values are in
    ''' CurrentSettingsStatus before its Eeprom is sent or written.
    ''' </summary>
    Private Sub PanelsToSettings()
        With CurrentSettingsStatus
            .Password = PannelloAmministratori.Password
            .Administrators = PannelloAmministratori.Administrators
            .ModeRelay = PannelloRing1._RMODE
            .ModePulseRelay = PannelloRing1._PULSE_DELAY
            .ReplyFunction = PannelloRing1._SMS_FEEDBACK
            .PulseTextSms = PannelloRing1._SMS_PULSE_TEXT
            .RingUsers = PannelloRing1.RingUsers
            .AutomaticFunction = PannelloTemperatura1._TMODE
            .AutomaticTreshold = PannelloTemperatura1._SOGLIA_AUTOMATICO
            .AutomaticHysteresis = PannelloTemperatura1._ISTERESI_AUTOMATICO
            .IntSensorCalibration = PannelloTemperatura1._TARATURA_SENSORE_INTERNO
            .internal_sensor_alarm_enabled = PannelloSoglieINT.sensor_alarm_enabled
            .internal_sensor_alarm_threshold = PannelloSoglieINT.sensor_alarm_threshold
            .internal_sensor_alarm_trigger_high = PannelloSoglieINT.sensor_alarm_trigger_high
            .internal_sensor_alarm_trigger_low = PannelloSoglieINT.sensor_alarm_trigger_low
            .internal_sensor_alarm_smsbody_high = PannelloSoglieINT.sensor_alarm_smsbody_high
            .internal_sensor_alarm_smsbody_low = PannelloSoglieINT.sensor_alarm_smsbody_low
            .external_sensor_alarm_enabled = PannelloSoglieExt.sensor_alarm_enabled
            .external_sensor_alarm_threshold = PannelloSoglieExt.sensor_alarm_threshold
            .external_sensor_alarm_trigger_high = PannelloSoglieExt.sensor_alarm_trigger_high
            .external_sensor_alarm_trigger_low = PannelloSoglieExt.sensor_alarm_trigger_low
            .external_sensor_alarm_smsbody_high = PannelloSoglieExt.sensor_alarm_smsbody_high
            .external_sensor_alarm_smsbody_low = PannelloSoglieExt.sensor_alarm_smsbody_low
            .PinCodeEnabled = PannelloSim1._PIN_ENABLED
            .PincodeText = PannelloSim1._PIN_CODE
            .OperatorMode = PannelloSim1._OPERATOR_MODE
            .OperatorCode = PannelloSim1._OPERATOR_CODE
            ' The inverse of the division by 10 in FillPanels.
            .Input1Trigger = PannelloIngressi1._INPUT1_SMS_DELAY * 10
            .Input2Trigger = PannelloIngressi1._INPUT2_SMS_DELAY * 10
            .Inpu1SmsOpen = PannelloIngressi1._INPUT1_TEXT_OPEN
            .Inpu1SmsClose = PannelloIngressi1._INPUT1_TEXT_CLOSE
            .Inpu2SmsOpen = PannelloIngressi1._INPUT2_TEXT_OPEN
            .Inpu2SmsClose = PannelloIngressi1._INPUT2_TEXT_CLOSE
            .adc_mode = PannelloAnalogico1.ADC_MODE
            .calib_pt100 = PannelloAnalogico1.CalibPT100
            .calib_pt1000 = PannelloAnalogico1.CalibPT1000
            .CreditMode = PannelloCredito1._CMODE
            .CreditNumberPhone = PannelloCredito1._TEXT_NUMBER
            .CreditSmsBody = PannelloCredito1._TEXT_SMS
        End With
    End Sub

    Private Sub ImageButton8_Aggiorna_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImageButton8_Aggiorna.Click
        ' The result is not checked: after a failed read the panels keep what they showed, Butler
        ' has closed the link, and the next poll calls LinkLost.
        ReadDevice()
    End Sub

    Private Sub ImageButton9_Salva_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImageButton9_Salva.Click
        ' error1, the lost-link text, also reports a failed save.
        If SaveToDevice() Then MsgBox(savedstr, MsgBoxStyle.Information) Else MsgBox(error1, MsgBoxStyle.Exclamation)
    End Sub

    ''' <summary>
    ''' The panels into the settings, then the settings pages (not page 8) to the box.
    ''' </summary>
    Friend Function SaveToDevice() As Boolean
        PanelsToSettings()
        ' WriteEeprom stops at the first page that fails, so the pages before it are already
        ' written on the box.
        If Not Butler.WriteEeprom(CurrentSettingsStatus.Eeprom, ButlerLibrary.PagesIndex.WriteHalfEepromPages) Then Return False
        PannelloStato1.AddLinedebug(savedstr)
        Return True
    End Function

    Private Sub ButtonSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Using dialog As New SaveFileDialog With {.Filter = EepromFileFilter}
            If dialog.ShowDialog(Me) = DialogResult.OK Then SaveToFile(dialog.FileName)
        End Using
    End Sub

    Private Sub ButtonLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonLoad.Click
        Using dialog As New OpenFileDialog With {.Filter = EepromFileFilter}
            If dialog.ShowDialog(Me) = DialogResult.OK Then LoadFromFile(dialog.FileName)
        End Using
    End Sub

    ''' <summary>
    ''' Pairs of description and pattern separated by |, as the file dialogs expect.
    ''' </summary>
    Private Const EepromFileFilter As String = "EEPROM image (*.eep)|*.eep|All files (*.*)|*.*"

    ''' <summary>
    ''' The panels' settings as the whole EEPROM image, 305 pages of 64 bytes.
    ''' </summary>
    Friend Sub SaveToFile(ByVal fileName As String)
        PanelsToSettings()
        ' FileMode.Create truncates an existing file, so a completed save is exactly 305 × 64 =
        ' 19520 bytes.
        Using file As New IO.FileStream(fileName, IO.FileMode.Create)
            For page As Integer = 0 To ButlerLibrary.ClassEeprom.PageCount - 1
                file.Write(CurrentSettingsStatus.Eeprom.ReadPage(page).TOARRAY, 0, ButlerLibrary.ClassEeprom.PageSize)
            Next
        End Using
    End Sub

    Friend Sub LoadFromFile(ByVal fileName As String)
        ' Page n takes bytes n × 64 to n × 64 + 63 of the file; Page pads what is short, so a
        ' 100-byte file gives a full page 0, 36 bytes and 28 zeros in page 1, and zero pages from
        ' 2 to 304. Bytes past 19520 are ignored.
        Dim data As Byte() = IO.File.ReadAllBytes(fileName)
        Dim eeprom As New ButlerLibrary.ClassEeprom
        For page As Integer = 0 To ButlerLibrary.ClassEeprom.PageCount - 1
            eeprom.WritePage(page, New ButlerLibrary.ClassEeprom.Page(data.Skip(page * ButlerLibrary.ClassEeprom.PageSize).Take(ButlerLibrary.ClassEeprom.PageSize).ToArray()))
        Next
        ' Only the form changes here; the box keeps its settings until they are saved to it.
        CurrentSettingsStatus = New ButlerLibrary.ClassSettings(eeprom)
        FillPanels()
    End Sub

    Private Sub ButtonFactory_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFactory.Click
        If MsgBox(CurrentLocalize.GetString("String035"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then FactoryReset()
    End Sub

    Friend Sub FactoryReset()
        ' After an acknowledged reset the pages are read again so the panels show what the box now
        ' holds; otherwise they stay as they were.
        If Butler.FactoryReset() Then ReadDevice()
    End Sub

    Private Sub ButtonReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        If MsgBox(CurrentLocalize.GetString("String036"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then RestartDevice()
    End Sub

    ''' <summary>
    ''' The box closes the link as it restarts; the next poll connects again and reads it.
    ''' </summary>
    Friend Sub RestartDevice()
        ' Its result is ignored: Restart closes the link either way, and LinkLost clears
        ' ButlerLoaded so the next successful poll reads the EEPROM again.
        Butler.Restart()
        LinkLost()
    End Sub

#End Region

#Region "Languages"

    Private Sub ToolStripMenuItemLanguage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemIt.Click, ToolStripMenuItemEn.Click, ToolStripMenuItemFr.Click, ToolStripMenuItemDe.Click
        SelectLanguage(CType(sender, ToolStripMenuItem))
    End Sub

    ''' <summary>
    ''' Checks only this language's item and applies it to the form and to every panel.
    ''' </summary>
    Friend Sub SelectLanguage(ByVal item As ToolStripMenuItem)
        ' Items and managers are parallel arrays, so the It item selects the it manager, and the
        ' loop unchecks every other item.
        Dim items As ToolStripMenuItem() = {ToolStripMenuItemIt, ToolStripMenuItemEn, ToolStripMenuItemFr, ToolStripMenuItemDe}
        Dim managers As System.Resources.ResourceManager() = {it, En, Fr, De}
        For index As Integer = 0 To items.Length - 1
            items(index).Checked = items(index) Is item
            If items(index) Is item Then CurrentLocalize = managers(index)
        Next
        ' The array is of Object, so Text is resolved at run time for menu items and controls
        ' alike; the keys follow this order: texts(0) takes String001 and ImageButton8_Aggiorna,
        ' the 23rd, String023, so inserting a control shifts the key of every control after it.
        Dim texts As Object() = {ToolStripMenuItem1_FILE, ToolStripMenuItem2_STAMPA, ToolStripMenuItem3_ESCI, ToolStripMenuItem4_TOOLS, ToolStripMenuItem5_LINGUA, ToolStripMenuItem6_FWUPD, ToolStripMenuItem7_HELP, ToolStripMenuItem8_MANUALE, ToolStripMenuItem9_UPDATE, ToolStripMenuItemA_ABOUT,
                                 ImageButton1, ImageButton2, ImageButton3, ImageButton4, ImageButton5, ImageButton6, ImageButton7, labelsave, labeload, labelfactory, labelreset, boxTools, ImageButton8_Aggiorna}
        For index As Integer = 0 To texts.Length - 1
            texts(index).Text = CurrentLocalize.GetString("String" & (index + 1).ToString("000"))
        Next
        ImageButton9_Salva.Text = CurrentLocalize.GetString("String025")
        error1 = CurrentLocalize.GetString("String026")
        error2 = CurrentLocalize.GetString("String027")
        error3 = CurrentLocalize.GetString("String028")
        error4 = CurrentLocalize.GetString("String029")
        error5 = CurrentLocalize.GetString("String030")
        error6 = CurrentLocalize.GetString("String031")
        savedstr = CurrentLocalize.GetString("String032")
        ' Each panel receives the manager through its own member name.
        PannelloStato1.Setlanguage(CurrentLocalize)
        PannelloAmministratori.Setlanguage(CurrentLocalize)
        PannelloTemperatura1.Setlanguage(CurrentLocalize)
        PannelloSoglieINT._Setlanguages(CurrentLocalize)
        PannelloSoglieExt._Setlanguages(CurrentLocalize)
        PannelloAnalogico1.Setlanguage(CurrentLocalize)
        PannelloRing1.Setlanguage(CurrentLocalize)
        PannelloIngressi1._Language(0) = CurrentLocalize
        PannelloCredito1.LINGUA(CurrentLocalize)
        PannelloSim1.Lingua(CurrentLocalize)
    End Sub

    ''' <summary>
    ''' The panel loads when its page is first shown.
    ''' </summary>
    Private Sub PannelloTemperatura1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles PannelloTemperatura1.Load
        ' A panel that loads before any language has been chosen is left for SelectLanguage to
        ' set.
        If CurrentLocalize IsNot Nothing Then PannelloTemperatura1.Setlanguage(CurrentLocalize)
    End Sub

#End Region

#Region "Menus"

    Private Sub ToolStripMenuItem2_STAMPA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2_STAMPA.Click
        ' PagePrintDocument takes its picture before the dialog opens, so the dialog itself does
        ' not appear in it.
        Using dialog As New PrintDialog With {.Document = PagePrintDocument()}
            If dialog.ShowDialog(Me) = DialogResult.OK Then dialog.Document.Print()
        End Using
    End Sub

    ''' <summary>
    ''' A document that prints a picture of the page as seen on screen (repainted where the menu
    ''' covered it), shrunk to fit the margins.
    ''' </summary>
    Friend Function PagePrintDocument() As Printing.PrintDocument
        Dim page As TabPage = TabControl1.SelectedTab
        Dim picture As New Bitmap(page.Width, page.Height)
        ' Refresh and DoEvents let the page repaint the area the closing menu covered before the
        ' screen pixels are copied.
        page.Refresh()
        Application.DoEvents()
        Using screen As Graphics = Graphics.FromImage(picture)
            ' CopyFromScreen copies whatever is on screen at the page's position, starting from
            ' its top-left corner in screen coordinates.
            screen.CopyFromScreen(page.PointToScreen(Point.Empty), Point.Empty, page.Size)
        End Using
        Dim document As New Printing.PrintDocument
        AddHandler document.PrintPage, Sub(s As Object, args As Printing.PrintPageEventArgs)
                                           ' The scale never exceeds 1, so a small page prints at
                                           ' its own size: a picture 800 pixels wide in margins
                                           ' 650 wide, with room in height, gives 0.8125 and
                                           ' prints 650 wide.
                                           Dim scale As Single = Math.Min(1, Math.Min(args.MarginBounds.Width / picture.Width, args.MarginBounds.Height / picture.Height))
                                           args.Graphics.DrawImage(picture, args.MarginBounds.Left, args.MarginBounds.Top, picture.Width * scale, picture.Height * scale)
                                       End Sub
        Return document
    End Function

    Private Sub ToolStripMenuItem3_ESCI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3_ESCI.Click
        Close()
    End Sub

    Private Sub ToolStripMenuItemA_ABOUT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemA_ABOUT.Click
        MsgBox(AboutText(), MsgBoxStyle.Information)
    End Sub

    Friend Function AboutText() As String
        With My.Application.Info
            Return .ProductName & vbCrLf & "Version " & .Version.ToString() & vbCrLf & .Copyright
        End With
    End Function

    ''' <summary>
    ''' Opens the manual that ships beside the program with the system's viewer (through xdg-open
    ''' under Mono, whose shell start does not open documents).
    ''' </summary>
    Private Sub SMSB12TToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SMSB12TToolStripMenuItem.Click
        Dim manual As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "SMSB221T.pdf")
        Try
            ' Process.Start(manual) starts the document through the shell's file association; the
            ' Unix branch passes the path, quoted for spaces, to xdg-open instead.
            If Environment.OSVersion.Platform = PlatformID.Unix Then
                Process.Start("xdg-open", ControlChars.Quote & manual & ControlChars.Quote)
            Else
                Process.Start(manual)
            End If
        Catch ex As Exception
            ' A missing file or viewer ends here, shown in a message box rather than thrown.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' The poll stays off while the bootloader runs; it connects and reads the box again after.
    ''' </summary>
    Private Async Sub ToolStripMenuItem6_FWUPD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6_FWUPD.Click
        If Not CheckFw(Me) Then Return
        ' Busy is set before LinkLost so no tick reconnects between them, and LinkLost clears
        ' ButlerLoaded so the first poll after the update reads the box again.
        Busy = True
        LinkLost()
        ' UpdateFw runs on a pool thread; Await resumes this method on the UI thread, and only
        ' then are the files cleared and polling allowed again.
        Await Task.Run(AddressOf UpdateFw)
        ClearUpdateFiles()
        Busy = False
    End Sub

    Private Sub ToolStripMenuItem9_UPDATE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9_UPDATE.Click
        ControlloAggiornamenti()
    End Sub

#End Region

End Class
