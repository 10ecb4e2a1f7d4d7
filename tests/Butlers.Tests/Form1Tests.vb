''' <summary>
''' The program's window, as it is shown, driven against the device stand-in.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly device As New Device("IMEI=111111111111111" & vbLf & "Battery=1" & vbLf & "SimPresent=1")
    Private ReadOnly forms As New List(Of Butlers.Form1)

    Private Function NewForm() As Butlers.Form1
        Butlers.My.MySettings.Default("ButlerPort") = device.Port
        Dim form As New Butlers.Form1
        ' Both timers are stopped so the device is polled only when a test calls PollDevice, which
        ' keeps each test's steps in order.
        form.Timer2.Stop()
        form.Timer3.Stop()
        form.Show()
        ' Every form is kept so that Dispose can close all of them.
        forms.Add(form)
        Return form
    End Function

    ''' <summary>
    ''' Nested controls are searched too; a name that matches no control throws, because element 0
    ''' of an empty array is read.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub ThePollShowsTheDeviceAndItsSettings()
        ' Device.Connect allows one client at a time, so this link is disconnected before the form
        ' makes its own connection.
        Dim link As Butler = device.Connect()
        Dim settings As New ClassSettings()
        settings.Password = "2468"
        Dim admins As New ClassSettings.Users
        admins.Add("+39333", "")
        settings.Administrators = admins
        ' Pages 0, 10 and 11 carry the password and the administrators, which SettingsTests shows
        ' filling pages ten and eleven.
        link.WriteEeprom(settings.Eeprom, {0, 10, 11})
        link.Disconnect()
        Dim form As Butlers.Form1 = NewForm()
        form.PollDevice()
        Assert.Equal("111111111111111", Find(Of Label)(form.PannelloStato1, "LabelImei").Text)
        Assert.Equal("2468", form.PannelloAmministratori.Password)
        Assert.Equal("+39333", form.PannelloAmministratori.Administrators(0).Numero)
        Assert.True(form.ToolStripMenuItem6_FWUPD.Enabled)
        ' With a SIM present and the network available, the status label stays hidden.
        Assert.False(form.ToolStripStatusLabel1.Visible)

        ' The second poll must show the new IMEI, and a missing SIM must show its message in the
        ' status label.
        device.WriteIni("IMEI=222222222222222" & vbLf & "SimPresent=0")
        form.PollDevice()
        Assert.Equal("222222222222222", Find(Of Label)(form.PannelloStato1, "LabelImei").Text)
        Assert.Equal("Nessuna SIM inserita", form.ToolStripStatusLabel1.Text)
        ' With a SIM present, ServiceAvailable=3 must give the message that network registration
        ' was denied.
        device.WriteIni("SimPresent=1" & vbLf & "ServiceAvailable=3")
        form.PollDevice()
        Assert.Equal("Registrazione alla rete negata", form.ToolStripStatusLabel1.Text)

        device.Stop()
        form.PollDevice()
        Assert.Equal("Nessun dispositivo collegato", form.ToolStripStatusLabel1.Text)
        Assert.Equal("", Find(Of Label)(form.PannelloStato1, "LabelImei").Text)
        Assert.False(form.ToolStripMenuItem6_FWUPD.Enabled)
    End Sub

    <Fact>
    Public Sub ALanguageChangesTheFormAndItsPanels()
        Dim form As Butlers.Form1 = NewForm()
        Assert.Equal("Stato", form.ImageButton1.Text)
        ' Clicking a language item must check that item, uncheck the others and translate the
        ' form's own text and its panels' titles.
        form.ToolStripMenuItemEn.PerformClick()
        Assert.True(form.ToolStripMenuItemEn.Checked)
        Assert.False(form.ToolStripMenuItemIt.Checked)
        Assert.Equal("Status", form.ImageButton1.Text)
        Assert.Equal("SIM options", Find(Of Label)(form.PannelloSim1, "LabelMain").Text)
        Assert.Equal("Ring function", Find(Of Label)(form.PannelloRing1, "LabelMain").Text)
        form.ToolStripMenuItemDe.PerformClick()
        ' German is checked on a different control, the tools box, so the change is not limited to
        ' the controls checked for English.
        Assert.Equal("Werkzeuge", form.boxTools.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesThePanelsButNotPageEight()
        Dim form As Butlers.Form1 = NewForm()
        form.PollDevice()
        form.PannelloAmministratori.Password = "1357"
        form.PannelloSoglieINT.sensor_alarm_threshold = 250
        Dim users As ClassSettings.Users = form.PannelloRing1.RingUsers
        users.Add("+39555", "Gate")
        form.PannelloRing1.RingUsers = users
        Dim counter As New ClassSettings()
        counter.SmsCounter = 77
        ' Page 8 holds the SMS counter. It is written straight to the device, so a value of 77
        ' after the save shows that SaveToDevice left that page alone.
        form.Butler.WriteEeprom(counter.Eeprom, {8})

        ' The read-back must hold the panels' password, threshold and ring user together with the
        ' untouched counter.
        Assert.True(form.SaveToDevice())
        Dim read As New ClassSettings()
        form.Butler.ReadEeprom(read.Eeprom, PagesIndex.ReadEepromPages())
        Assert.Equal("1357", read.Password)
        Assert.Equal(250, read.internal_sensor_alarm_threshold)
        Assert.Equal("Gate", read.RingUsers.Single().Nome)
        Assert.Equal(77, read.SmsCounter)
    End Sub

    <Fact>
    Public Sub AfterASaveTheReadingShowsInTheSavedInputMode()
        ' The raw ADC value is set before the form is made, so the first poll already reads it.
        device.WriteIni("ADC=10081")
        Dim form As Butlers.Form1 = NewForm()
        form.PollDevice()
        ' Checking the PT100 option changes only the panel until SaveToDevice writes it.
        Find(Of RadioButton)(form.PannelloAnalogico1, "RadioButtonPT100").Checked = True
        Assert.True(form.SaveToDevice())
        form.PollDevice()
        ' After the save, the next poll must show the reading as a temperature in °C, the unit of
        ' the saved mode.
        Assert.Equal("0.0°C", Find(Of Label)(form.PannelloAnalogico1, "display").Text)
    End Sub

    <Fact>
    Public Sub AFileKeepsTheWholeConfiguration()
        ' GetTempFileName creates an empty file, which SaveToFile then overwrites.
        Dim file As String = Path.GetTempFileName()
        Dim form As Butlers.Form1 = NewForm()
        form.PannelloAmministratori.Password = "1122"
        form.PannelloCredito1._CMODE = 3
        form.PannelloCredito1._TEXT_NUMBER = "4916"
        form.PannelloIngressi1._INPUT1_TEXT_OPEN = "door open"
        form.PannelloTemperatura1._TMODE = 2
        form.SaveToFile(file)
        ' 305 pages of 64 bytes each make 19520 bytes, so the file holds the whole EEPROM image.
        Assert.Equal(305 * 64, New FileInfo(file).Length)

        Dim loaded As Butlers.Form1 = NewForm()
        ' A second, fresh form loads the file, so the asserts show that the values came from the
        ' file and not from the form that saved it.
        loaded.LoadFromFile(file)
        IO.File.Delete(file)
        Assert.Equal("1122", loaded.PannelloAmministratori.Password)
        Assert.Equal(3, loaded.PannelloCredito1._CMODE)
        Assert.Equal("4916", loaded.PannelloCredito1._TEXT_NUMBER)
        Assert.Equal("door open", loaded.PannelloIngressi1._INPUT1_TEXT_OPEN)
        Assert.Equal(2, loaded.PannelloTemperatura1._TMODE)
    End Sub

    <Fact>
    Public Sub FactorySettingsAndRestart()
        Dim form As Butlers.Form1 = NewForm()
        form.PollDevice()
        form.PannelloAmministratori.Password = "9999"
        form.SaveToDevice()
        ' FactoryReset must set the panel's password back to 0000, even though 9999 was just
        ' saved.
        form.FactoryReset()
        Assert.Equal("0000", form.PannelloAmministratori.Password)

        ' Restarting must drop the link. The next poll reconnects and reads the password back from
        ' the device, so 0000 must have been written there too.
        form.RestartDevice()
        Assert.False(form.Butler.IsConnected)
        Assert.Equal("Nessun dispositivo collegato", form.ToolStripStatusLabel1.Text)
        form.PollDevice()
        Assert.True(form.Butler.IsConnected)
        Assert.Equal("0000", form.PannelloAmministratori.Password)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Butlers.Form1 In forms
            form.Dispose()
        Next
        device.Dispose()
    End Sub

End Class
