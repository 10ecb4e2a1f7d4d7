''' <summary>
''' The settings' rules, written and read back through the EEPROM image.
''' </summary>
Public Class SettingsTests

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test starts from a fresh EEPROM image.
    ''' </summary>
    Private ReadOnly settings As New ClassSettings()

    <Fact>
    Public Sub PasswordTakesExactlyFourCharacters()
        ' A five-character password is refused and the earlier value kept; the first character's
        ' code is stored in page 0, byte 0.
        settings.Password = "4321"
        settings.Password = "12345"
        Assert.Equal("4321", settings.Password)
        Assert.Equal(AscW("4"c), settings.Eeprom(0).BYTE_00)
    End Sub

    <Fact>
    Public Sub TwoByteValuesAreHighByteFirst()
        ' 64586 is &HFC4A, so the high byte 252 goes to BYTE_11 and the low byte 74 to BYTE_12.
        ' Likewise 258 is &H0102, stored as 1 then 2 on page 41.
        settings.external_sensor_alarm_threshold = 64586
        settings.calib_pt1000 = 258
        Assert.Equal(&HFC, settings.Eeprom(0).BYTE_11)
        Assert.Equal(&H4A, settings.Eeprom(0).BYTE_12)
        Assert.Equal(64586, settings.external_sensor_alarm_threshold)
        Assert.Equal(1, settings.Eeprom(41).BYTE_02)
        Assert.Equal(2, settings.Eeprom(41).BYTE_03)
        Assert.Equal(CUShort(258), settings.calib_pt1000)
    End Sub

    <Fact>
    Public Sub SensorCalibrationIsSigned()
        ' -5 is stored as its two's complement byte, 256 - 5 = 251, and reads back as a signed
        ' byte.
        settings.IntSensorCalibration = -5
        Assert.Equal(251, settings.Eeprom(0).BYTE_07)
        Assert.Equal(CSByte(-5), settings.IntSensorCalibration)
    End Sub

    <Fact>
    Public Sub OperatorCodeIsNullPadded()
        ' BYTE_20 of page 0 stays zero after a five-character code, and Nothing reads back as an
        ' empty string.
        settings.OperatorCode = "22210"
        Assert.Equal(0, settings.Eeprom(0).BYTE_20)
        Assert.Equal("22210", settings.OperatorCode)
        settings.OperatorCode = Nothing
        Assert.Equal("", settings.OperatorCode)
    End Sub

    <Fact>
    Public Sub AdministratorsFillPagesTenAndEleven()
        Dim admins As New ClassSettings.Users
        ' Each number takes a 20-byte slot, three to a page: offsets 0, 20 and 40 on page 10, and
        ' the fourth at offset 0 on page 11. The 24-character number is cut to 20.
        For Each number As String In {"+391", "+392", "+393", "+39123456789012345678999"}
            admins.Add(number, "")
        Next
        settings.Administrators = admins
        Assert.Equal("+391", Text(10, 0))
        Assert.Equal("+393", Text(10, 40))
        Assert.Equal("+3912345678901234567", Text(11, 0))
        Assert.Equal({"+391", "+392", "+393", "+3912345678901234567"}, settings.Administrators.Select(Function(user) user.Numero))
    End Sub

    <Fact>
    Public Sub RingUsersSpanNumberAndNamePagesAndDropEmptySlots()
        ' The empty number still takes its slot when written: 111, empty and 333 fill page 100, so
        ' 444 lands at offset 0 of page 101. The names follow the same layout from page 200, and
        ' the empty slot is dropped only on reading.
        Dim users As New ClassSettings.Users
        users.Add("111", "Anna")
        users.Add("", "nobody")
        users.Add("333", "Carlo")
        users.Add("444", "Dario")
        settings.RingUsers = users
        Assert.Equal("444", Text(101, 0))
        Assert.Equal("Dario", Text(201, 0))
        Dim read As ClassSettings.Users = settings.RingUsers
        Assert.Equal({"111", "333", "444"}, read.Select(Function(user) user.Numero))
        Assert.Equal({"Anna", "Carlo", "Dario"}, read.Select(Function(user) user.Nome))

        ' Rewriting after removing the last user must leave only two numbers, so the write clears
        ' slots that are no longer in the list.
        read.RemoveAt(2)
        settings.RingUsers = read
        Assert.Equal({"111", "333"}, settings.RingUsers.Select(Function(user) user.Numero))
    End Sub

    <Fact>
    Public Sub SmsTextsKeepSixtyPrintableCharacters()
        ' Seventy characters are cut to sixty, and a shorter text comes back unchanged.
        settings.Inpu2SmsClose = New String("x"c, 70)
        Assert.Equal(New String("x"c, 60), settings.Inpu2SmsClose)
        settings.PulseTextSms = "open the gate"
        Assert.Equal("open the gate", settings.PulseTextSms)
    End Sub

    <Fact>
    Public Sub WordsAreSixteenBitTwosComplement()
        ' -950 becomes 65536 - 950 = 64586. 205 and 32767 stay as they are, since values up to
        ' 32767 are positive.
        Assert.Equal(64586, ByteConversion.SingleToWord(-950))
        Assert.Equal(-950.0F, ByteConversion.WordToSingle(64586))
        Assert.Equal(205, ByteConversion.SingleToWord(205))
        Assert.Equal(32767.0F, ByteConversion.WordToSingle(32767))
    End Sub

    <Fact>
    Public Sub PageSetsKeepPageEightAndFortyOneRules()
        ' 223 pages are read, page 8 among them. The half write is the same list without page 8,
        ' and the no-users write keeps only its pages below 100.
        Dim read As Integer() = PagesIndex.ReadEepromPages()
        Assert.Equal(223, read.Length)
        Assert.Contains(8, read)
        Assert.Equal(read.Where(Function(page) page <> 8), PagesIndex.WriteHalfEepromPages())
        Assert.Equal(PagesIndex.WriteHalfEepromPages().Where(Function(page) page < 100), PagesIndex.WriteNoUsersEepromPages())
        ' The full write has 303 pages and leaves out pages 8 and 41; passing True adds page 8
        ' back.
        Dim full As Integer() = PagesIndex.WriteFullEepromPages()
        Assert.Equal(303, full.Length)
        Assert.DoesNotContain(8, full)
        Assert.DoesNotContain(41, full)
        Assert.Contains(8, PagesIndex.WriteFullEepromPages(True))
    End Sub

    ''' <summary>
    ''' Reads one 20-byte slot as ASCII and trims the trailing nulls that fill shorter values.
    ''' </summary>
    Private Function Text(ByVal page As Integer, ByVal offset As Integer) As String
        Return System.Text.Encoding.ASCII.GetString(settings.Eeprom(page).TOARRAY, offset, 20).TrimEnd(ControlChars.NullChar)
    End Function

End Class
