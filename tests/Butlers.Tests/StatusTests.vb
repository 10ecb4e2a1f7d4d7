''' <summary>
''' ClassStatus read from status pages built here.
''' </summary>
Public Class StatusTests

    ''' <summary>
    ''' Two zero-filled 64-byte status pages, made fresh for each test.
    ''' </summary>
    Private ReadOnly page1(63) As Byte
    Private ReadOnly page2(63) As Byte

    ''' <summary>
    ''' Copies the text's ASCII bytes at the offset; text that runs past the page's end throws.
    ''' </summary>
    Private Sub Put(ByVal page As Byte(), ByVal offset As Integer, ByVal text As String)
        System.Text.Encoding.ASCII.GetBytes(text).CopyTo(page, offset)
    End Sub

    <Fact>
    Public Sub ProbesTakeTheirSign()
        ' Each probe is a sign character, an integer byte and a tenths byte: '-', 21, 5 gives
        ' -21.5, and '+', 3, 2 gives 3.2, compared to three places as a float.
        Put(page1, 1, "-")
        page1(2) = 21
        page1(3) = 5
        Put(page1, 4, "+")
        page1(5) = 3
        page1(6) = 2
        Dim probe As ClassStatus.NtcSensors = New ClassStatus(page1, page2).GetProbe()
        Assert.Equal(-21.5F, probe.NTCinternal)
        Assert.Equal(3.2F, probe.NTCexternal, 3)
    End Sub

    <Fact>
    Public Sub SignalIsReportedOnlyWhenRegistered()
        ' Byte 7 holds the signal, which is reported only when byte 8 is 1; a value of 2 gives -1.
        page1(7) = 4
        page1(8) = 1
        Assert.Equal(4, New ClassStatus(page1, page2).Signal)
        page1(8) = 2
        Assert.Equal(-1, New ClassStatus(page1, page2).Signal)
    End Sub

    <Fact>
    Public Sub TextsSitAtTheirOffsets()
        Put(page1, 28, "356938035643809")
        Put(page1, 43, "SMSB221T204")
        Put(page1, 55, "22210")
        ' &H52 is split into nibbles: the high nibble 5 is the LED code and the low nibble 2 the
        ' error code.
        page1(61) = &H52
        ' Bytes 1 and 2 of page 2 form the counter with the high byte first: 1 × 256 + 2 = 258.
        page2(1) = 1
        page2(2) = 2
        Put(page2, 3, "13/03/20")
        ' The SMS center is stored with its leading plus sign, which does not appear in the value
        ' read back.
        Put(page2, 11, "+393359609600")
        Dim status As New ClassStatus(page1, page2)
        Assert.Equal("356938035643809", status.IMEI)
        Assert.Equal("SMSB221T204", status.VERSION)
        Assert.Equal("22210", status.Curr_Operator)
        Assert.Equal(5, status.LedCode)
        Assert.Equal(2, status.ErrorCode)
        Assert.Equal(258, status.SMS_COUNTER)
        Assert.Equal(New Date(2020, 3, 13).ToShortDateString(), status.PURCHASE_DATE)
        Assert.Equal("393359609600", status.SMS_CENTER)
        ' The date is read as day/month/year, so "13/03/20" is 13 March 2020; a non-digit in it
        ' gives "Not available".
        Put(page2, 3, "2a/03/13")
        Assert.Equal("Not available", New ClassStatus(page1, page2).PURCHASE_DATE)
    End Sub

    <Fact>
    Public Sub ShortPagesAreFilled()
        ' A 10-byte first page and no second page are still accepted. Values past the bytes given
        ' come out as signal -1, SIM present, an empty IMSI and a zero counter.
        Dim status As New ClassStatus(New Byte(9) {}, Nothing)
        Assert.Equal(-1, status.Signal)
        Assert.True(status.SimPresent)
        Assert.Equal("", status.IMSI)
        Assert.Equal(0, status.SMS_COUNTER)
    End Sub

End Class
