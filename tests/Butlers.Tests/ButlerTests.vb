''' <summary>
''' The device link, against the device stand-in.
''' </summary>
Public Class ButlerTests
    Implements IDisposable

    Private ReadOnly device As New Device("HwVersion=HW 3.0" & vbLf & "NTCinternal=-4.5" & vbLf & "Signal=3" & vbLf & "IMEI=490154203237518" & vbLf & "Curr_Operator=20810" & vbLf & "SMS_COUNTER=300")
    Private ReadOnly link As Butler = device.Connect()

    <Fact>
    Public Sub ConnectReadsTheHardwareVersion()
        Assert.True(link.IsConnected)
        Assert.Equal("HW 3.0", link.HwVersion)
    End Sub

    <Fact>
    Public Sub PagesAreWrittenAndReadBack()
        Dim written As New ClassSettings()
        written.Password = "8642"
        written.CreditSmsBody = "credito"
        ' Only pages 0 and 6 are written, so the password and the credit SMS body must lie on
        ' those two pages for the full read to return them.
        Assert.True(link.WriteEeprom(written.Eeprom, {0, 6}))
        Dim read As New ClassSettings()
        Assert.True(link.ReadEeprom(read.Eeprom, PagesIndex.ReadEepromPages()))
        Assert.Equal("8642", read.Password)
        Assert.Equal("credito", read.CreditSmsBody)
    End Sub

    <Fact>
    Public Sub StatusComesFromTheDeviceIni()
        Dim status As ClassStatus = link.GetStatus()
        Assert.Equal(-4.5F, status.GetProbe().NTCinternal)
        Assert.Equal(3, status.Signal)
        Assert.Equal("490154203237518", status.IMEI)
        Assert.Equal("20810", status.Curr_Operator)
        Assert.Equal(300, status.SMS_COUNTER)
    End Sub

    <Fact>
    Public Sub SensorsFollowTheInputMode()
        Dim settings As New ClassSettings()
        settings.adc_mode = 4
        settings.calib_pt100 = 65499
        ' WriteIni appends to device.ini as it now stands, so each later ADC line follows the
        ' earlier ones in the file.
        device.WriteIni("ADC=10081")
        ' In adc_mode 4 with calib_pt100 set, the reading gives both resistances, a temperature
        ' and a range flag; the asserts allow two decimal places.
        Dim pt100 As Butler.Sensors = link.GetSensors(settings)
        Assert.Equal(100.004, pt100.Resistor_uncalibrated, 2)
        Assert.Equal(99.634, pt100.Resistor_calibrated, 2)
        Assert.Equal(-0.952, pt100.Temperature, 2)
        Assert.False(pt100.OutOfRange)

        ' A raw value of 60000 in the same mode must be flagged out of range.
        device.WriteIni("ADC=60000")
        Assert.True(link.GetSensors(settings).OutOfRange)

        settings.adc_mode = 0
        device.WriteIni("ADC=32768")
        ' In mode 0, a raw value of 32768 must read as 5.0 volts, to three decimal places.
        Assert.Equal(5.0, link.GetSensors(settings).Voltage, 3)

        settings.adc_mode = 3
        device.WriteIni("ADC=0")
        ' In mode 3, a raw value of 0 must read as a current of 4.0, not zero.
        Assert.Equal(4.0, link.GetSensors(settings).Current, 3)
    End Sub

    <Fact>
    Public Sub ALostLinkLeavesItDisconnected()
        device.Stop()
        Assert.Null(link.GetStatus())
        Assert.False(link.IsConnected)
    End Sub

    ''' <summary>
    ''' The link is closed before the device is disposed, because Device.Dispose stops the process
    ''' and then deletes its folder.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        link.Disconnect()
        device.Dispose()
    End Sub

End Class
