Partial Public Class ClassSettings

    Private myEEPROM As ClassEeprom

    Public Sub New(Optional ByVal CompiledEeprom As ClassEeprom = Nothing)

        'new eeprom page
        If CompiledEeprom IsNot Nothing Then
            'associate the compiled eeprom
            myEEPROM = CompiledEeprom
        Else
            'create a new empty eeprom instance
            myEEPROM = New ClassEeprom
        End If

    End Sub

    ''' <summary>
    ''' device password, 4 characters
    ''' </summary>
    Public Property Password As String
        Set(ByVal value As String)
            If value.Length = 4 Then
                Dim page As ClassEeprom.Page = myEEPROM(0)
                With page
                    .BYTE_00 = CByte(AscW(value(0)))
                    .BYTE_01 = CByte(AscW(value(1)))
                    .BYTE_02 = CByte(AscW(value(2)))
                    .BYTE_03 = CByte(AscW(value(3)))
                End With
                myEEPROM.WritePage(0, page)
            Else
                Console.WriteLine("password non valida")
            End If
        End Set
        Get
            Dim page As ClassEeprom.Page = myEEPROM(0)
            Dim pwd As String
            With page
                pwd = Chr(.BYTE_00)
                pwd &= Chr(.BYTE_01)
                pwd &= Chr(.BYTE_02)
                pwd &= Chr(.BYTE_03)
            End With
            Return pwd
        End Get
    End Property

    Public Property ModeRelay As Byte
        Set(ByVal value As Byte)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_04 = value
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Return myEEPROM(0).BYTE_04
        End Get
    End Property

    Public Property ModePulseRelay As Byte
        Set(ByVal value As Byte)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_05 = value
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Return myEEPROM(0).BYTE_05
        End Get
    End Property

    Public Property ReplyFunction As Byte
        Set(ByVal value As Byte)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_06 = value
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Return myEEPROM(0).BYTE_06
        End Get
    End Property

    Public Property IntSensorCalibration As SByte
        Set(ByVal value As SByte)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_07 = ByteConversion.SbyteToByte(value)
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Return ByteConversion.ByteToSByte(myEEPROM(0).BYTE_07)
        End Get
    End Property

    Public Property AutomaticTreshold As Byte
        Set(ByVal value As Byte)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_08 = value
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Return myEEPROM(0).BYTE_08
        End Get
    End Property

    Public Property AutomaticHysteresis As Byte
        Set(ByVal value As Byte)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_09 = value
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Return myEEPROM(0).BYTE_09
        End Get
    End Property

    Public Property AutomaticFunction As Byte
        Set(ByVal value As Byte)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_0A = value
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Return myEEPROM(0).BYTE_0A
        End Get
    End Property

    Public Property internal_sensor_alarm_enabled As Boolean
        Set(ByVal value As Boolean)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            If value Then
                page.BYTE_0B = 1
            Else
                page.BYTE_0B = 0
            End If
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Select Case myEEPROM(0).BYTE_0B
                Case 0
                    Return False
                Case 1
                    Return True
                Case Else
                    Return False
            End Select
        End Get
    End Property

    Public Property internal_sensor_alarm_threshold As Integer
        Set(ByVal value As Integer)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_0C = ByteConversion.HighByte(CUShort(value))
            page.BYTE_0D = ByteConversion.LowByte(CUShort(value))
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Dim page As ClassEeprom.Page = myEEPROM(0)
            Return ByteConversion.BytesToWord(page.BYTE_0C, page.BYTE_0D)
        End Get
    End Property

    Public Property internal_sensor_alarm_trigger_high As Byte
        Set(ByVal value As Byte)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_0E = value
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Return myEEPROM(0).BYTE_0E
        End Get
    End Property

    Public Property internal_sensor_alarm_trigger_low As Byte
        Set(ByVal value As Byte)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_0F = value
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Return myEEPROM(0).BYTE_0F
        End Get
    End Property

    Public Property external_sensor_alarm_enabled As Boolean
        Set(ByVal value As Boolean)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            If value Then
                page.BYTE_10 = 1
            Else
                page.BYTE_10 = 0
            End If
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Select Case myEEPROM(0).BYTE_10
                Case 0
                    Return False
                Case 1
                    Return True
                Case Else
                    Return False
            End Select
        End Get
    End Property

    Public Property external_sensor_alarm_threshold As Integer
        Set(ByVal value As Integer)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_11 = ByteConversion.HighByte(CUShort(value))
            page.BYTE_12 = ByteConversion.LowByte(CUShort(value))
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Dim page As ClassEeprom.Page = myEEPROM(0)
            Return ByteConversion.BytesToWord(page.BYTE_11, page.BYTE_12)
        End Get
    End Property

    Public Property external_sensor_alarm_trigger_high As Byte
        Set(ByVal value As Byte)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_13 = value
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Return myEEPROM(0).BYTE_13
        End Get
    End Property

    Public Property external_sensor_alarm_trigger_low As Byte
        Set(ByVal value As Byte)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_14 = value
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Return myEEPROM(0).BYTE_14
        End Get
    End Property

    Public Property PinCodeEnabled As Boolean
        Set(ByVal value As Boolean)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            If value Then
                page.BYTE_15 = 1
            Else
                page.BYTE_15 = 0
            End If
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Select Case myEEPROM(0).BYTE_15
                Case 0
                    Return False
                Case 1
                    Return True
                Case Else
                    Return False
            End Select
        End Get
    End Property

    Public Property PincodeText As String
        Set(ByVal value As String)
            If value.Length = 4 Then
                Dim page As ClassEeprom.Page = myEEPROM(0)
                With page
                    .BYTE_16 = CByte(AscW(value(0)))
                    .BYTE_17 = CByte(AscW(value(1)))
                    .BYTE_18 = CByte(AscW(value(2)))
                    .BYTE_19 = CByte(AscW(value(3)))
                End With
                myEEPROM.WritePage(0, page)
            End If
        End Set
        Get
            Dim page As ClassEeprom.Page = myEEPROM(0)
            Dim pin As String
            With page
                pin = Chr(.BYTE_16)
                pin &= Chr(.BYTE_17)
                pin &= Chr(.BYTE_18)
                pin &= Chr(.BYTE_19)
            End With
            Return pin
        End Get
    End Property

    Public Property OperatorMode As Byte
        Set(ByVal value As Byte)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_1A = value
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Return myEEPROM(0).BYTE_1A
        End Get
    End Property

    Public Property OperatorCode As String
        Set(ByVal value As String)
            Dim page As ClassEeprom.Page
            Dim code As String = ""
            If value Is Nothing Then
                code = code.PadRight(6, ControlChars.NullChar)
            Else
                code = value.PadRight(6, ControlChars.NullChar)
            End If
            page = myEEPROM(0)
            With page
                .BYTE_1B = CByte(AscW(code(0)))
                .BYTE_1C = CByte(AscW(code(1)))
                .BYTE_1D = CByte(AscW(code(2)))
                .BYTE_1E = CByte(AscW(code(3)))
                .BYTE_1F = CByte(AscW(code(4)))
                .BYTE_20 = CByte(AscW(code(5)))
            End With
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Dim code As String
            Dim page As ClassEeprom.Page = myEEPROM(0)
            With page
                code = Chr(.BYTE_1B)
                code &= Chr(.BYTE_1C)
                code &= Chr(.BYTE_1D)
                code &= Chr(.BYTE_1E)
                code &= Chr(.BYTE_1F)
                code &= Chr(.BYTE_20)
            End With
            Return code.Trim(ControlChars.NullChar)
        End Get
    End Property

    Public Property Input1Trigger As Byte
        Set(ByVal value As Byte)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_21 = value
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Return myEEPROM(0).BYTE_21
        End Get
    End Property

    Public Property Input2Trigger As Byte
        Set(ByVal value As Byte)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_22 = value
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Return myEEPROM(0).BYTE_22
        End Get
    End Property

    Public Property adc_mode As Byte
        Set(ByVal value As Byte)
            Dim page As ClassEeprom.Page = myEEPROM(0)
            page.BYTE_23 = value
            myEEPROM.WritePage(0, page)
        End Set
        Get
            Return myEEPROM(0).BYTE_23
        End Get
    End Property

    Public Property CreditMode As Byte
        Set(ByVal value As Byte)
            Dim page As ClassEeprom.Page = myEEPROM(6)
            page.BYTE_00 = value
            myEEPROM.WritePage(6, page)
        End Set
        Get
            Return myEEPROM(6).BYTE_00
        End Get
    End Property

    Public Property CreditNumberPhone As String
        Set(ByVal value As String)
            value = value.PadRight(20, ControlChars.NullChar)
            Dim pageBytes As Byte() = myEEPROM(6).TOARRAY
            For index As Integer = 1 To 20
                pageBytes(index) = CByte(AscW(value(index - 1)))
            Next
            myEEPROM.WritePage(6, System.Text.Encoding.ASCII.GetString(pageBytes))
        End Set
        Get
            Return System.Text.Encoding.ASCII.GetString(myEEPROM(6).TOARRAY).Substring(1, 20).TrimEnd(ControlChars.NullChar)
        End Get
    End Property

    Public Property CreditSmsBody As String
        Set(ByVal value As String)
            value = value.PadRight(20, ControlChars.NullChar)
            Dim pageBytes As Byte() = myEEPROM(6).TOARRAY
            For index As Integer = 1 To 20
                pageBytes(index + 20) = CByte(AscW(value(index - 1)))
            Next
            myEEPROM.WritePage(6, System.Text.Encoding.ASCII.GetString(pageBytes))
        End Set
        Get
            Return System.Text.Encoding.ASCII.GetString(myEEPROM(6).TOARRAY).Substring(21, 20).TrimEnd(ControlChars.NullChar)
        End Get
    End Property

    Public Property SmsCounter As Integer
        Set(ByVal value As Integer)
            Dim page As ClassEeprom.Page = myEEPROM(8)
            page.BYTE_00 = ByteConversion.HighByte(CUShort(value))
            page.BYTE_01 = ByteConversion.LowByte(CUShort(value))
            myEEPROM.WritePage(8, page)
        End Set
        Get
            Dim page As ClassEeprom.Page = myEEPROM(8)
            Return ByteConversion.BytesToWord(page.BYTE_00, page.BYTE_01)
        End Get
    End Property

    Public ReadOnly Property PurchaseDate As String
        Get
            Dim dateText As String
            Try
                dateText = System.Text.Encoding.ASCII.GetString(myEEPROM(8).TOARRAY).Substring(1, 8)
                dateText = dateText.Trim(ControlChars.NullChar)
                If dateText.Length = 8 Then
                    dateText = CStr(DateTime.ParseExact(dateText, "yy/MM/dd", System.Globalization.CultureInfo.CurrentCulture))
                    Return dateText
                End If
            Catch ex As Exception
                Console.WriteLine("PurchaseDate" & ex.Message)
            End Try
            Return ""
        End Get
    End Property

    Public Property Administrators As Users
        Set(ByVal value As Users)
            Dim firstPage As String = ""
            Dim secondPage As String = ""
            For index As Integer = 0 To value.Count - 1
                If index = 0 Then
                    firstPage = value(0).Numero.PadRight(20, ControlChars.NullChar)
                End If
                If index = 1 Then
                    firstPage &= value(1).Numero.PadRight(20, ControlChars.NullChar)
                End If
                If index = 2 Then
                    firstPage &= value(2).Numero.PadRight(20, ControlChars.NullChar)
                End If
                If index = 3 Then
                    secondPage = value(3).Numero.PadRight(20, ControlChars.NullChar)
                End If
                If index = 4 Then
                    secondPage &= value(4).Numero.PadRight(20, ControlChars.NullChar)
                End If
                If index = 5 Then
                    secondPage &= value(5).Numero.PadRight(20, ControlChars.NullChar)
                End If
            Next
            firstPage = firstPage.PadRight(ClassEeprom.PageSize, ControlChars.NullChar)
            secondPage = secondPage.PadRight(ClassEeprom.PageSize, ControlChars.NullChar)
            myEEPROM.WritePage(10, firstPage)
            myEEPROM.WritePage(11, secondPage)
        End Set
        Get
            Dim pageText As String
            Dim admins As New Users
            For pageIndex As Integer = 10 To 11
                pageText = System.Text.Encoding.ASCII.GetString(myEEPROM(pageIndex).TOARRAY)
                Dim number1 As String = pageText.Substring(0, 20).Trim(ControlChars.NullChar)
                Dim number2 As String = pageText.Substring(20, 20).Trim(ControlChars.NullChar)
                Dim number3 As String = pageText.Substring(40, 20).Trim(ControlChars.NullChar)
                If number1.Length > 0 Then
                    admins.Add(number1, "")
                End If
                If number2.Length > 0 Then
                    admins.Add(number2, "")
                End If
                If number3.Length > 0 Then
                    admins.Add(number3, "")
                End If
            Next
            Return admins
        End Get
    End Property

    Public Property Inpu1SmsOpen As String
        Get
            Return GetSMSString(20)
        End Get
        Set(ByVal value As String)
            value = value.PadRight(60, ControlChars.NullChar)
            myEEPROM.WritePage(20, value.Substring(0, 60))
        End Set
    End Property

    Public Property Inpu1SmsClose As String
        Get
            Return GetSMSString(21)
        End Get
        Set(ByVal value As String)
            value = value.PadRight(60, ControlChars.NullChar)
            myEEPROM.WritePage(21, value.Substring(0, 60))
        End Set
    End Property

    Public Property Inpu2SmsOpen As String
        Get
            Return GetSMSString(22)
        End Get
        Set(ByVal value As String)
            value = value.PadRight(60, ControlChars.NullChar)
            myEEPROM.WritePage(22, value.Substring(0, 60))
        End Set
    End Property

    Public Property Inpu2SmsClose As String
        Get
            Return GetSMSString(23)
        End Get
        Set(ByVal value As String)
            value = value.PadRight(60, ControlChars.NullChar)
            myEEPROM.WritePage(23, value.Substring(0, 60))
        End Set
    End Property

    Public Property internal_sensor_alarm_smsbody_high As String
        Get
            Return GetSMSString(28)
        End Get
        Set(ByVal value As String)
            value = value.PadRight(60, ControlChars.NullChar)
            myEEPROM.WritePage(28, value.Substring(0, 60))
        End Set
    End Property

    Public Property internal_sensor_alarm_smsbody_low As String
        Get
            Return GetSMSString(29)
        End Get
        Set(ByVal value As String)
            value = value.PadRight(60, ControlChars.NullChar)
            myEEPROM.WritePage(29, value.Substring(0, 60))
        End Set
    End Property

    Public Property external_sensor_alarm_smsbody_high As String
        Get
            Return GetSMSString(30)
        End Get
        Set(ByVal value As String)
            value = value.PadRight(60, ControlChars.NullChar)
            myEEPROM.WritePage(30, value.Substring(0, 60))
        End Set
    End Property

    Public Property external_sensor_alarm_smsbody_low As String
        Get
            Return GetSMSString(31)
        End Get
        Set(ByVal value As String)
            value = value.PadRight(60, ControlChars.NullChar)
            myEEPROM.WritePage(31, value.Substring(0, 60))
        End Set
    End Property

    Public Property PulseTextSms As String
        Set(ByVal value As String)
            value = value.PadRight(60, ControlChars.NullChar)
            myEEPROM.WritePage(40, value.Substring(0, 60))
        End Set
        Get
            Dim pageText As String = System.Text.Encoding.ASCII.GetString(myEEPROM(40).TOARRAY)
            Return pageText.Trim(ControlChars.NullChar)
        End Get
    End Property

    Public Property calib_pt100 As UShort
        Set(ByVal value As UShort)
            Dim page As ClassEeprom.Page = myEEPROM(41)
            page.BYTE_00 = ByteConversion.HighByte(value)
            page.BYTE_01 = ByteConversion.LowByte(value)
            myEEPROM.WritePage(41, page)
        End Set
        Get
            Return ByteConversion.BytesToWord(myEEPROM(41).BYTE_00, myEEPROM(41).BYTE_01)
        End Get
    End Property

    Public Property calib_pt1000 As UShort
        Set(ByVal value As UShort)
            Dim page As ClassEeprom.Page = myEEPROM(41)
            page.BYTE_02 = ByteConversion.HighByte(value)
            page.BYTE_03 = ByteConversion.LowByte(value)
            myEEPROM.WritePage(41, page)
        End Set
        Get
            Return ByteConversion.BytesToWord(myEEPROM(41).BYTE_02, myEEPROM(41).BYTE_03)
        End Get
    End Property

    Public Property RingUsers As Users
        Get
            Dim emptyUsers As Users
            Dim allUsers As New Users
            For pageIndex As Integer = 100 To 199
                Dim numbers As String = System.Text.Encoding.ASCII.GetString(myEEPROM.ReadPage(pageIndex).TOARRAY)
                Dim names As String = System.Text.Encoding.ASCII.GetString(myEEPROM.ReadPage(pageIndex + 100).TOARRAY)
                allUsers.Add(numbers.Substring(0, 20).Trim(ControlChars.NullChar), names.Substring(0, 20).Trim(ControlChars.NullChar))
                allUsers.Add(numbers.Substring(20, 20).Trim(ControlChars.NullChar), names.Substring(20, 20).Trim(ControlChars.NullChar))
                allUsers.Add(numbers.Substring(40, 20).Trim(ControlChars.NullChar), names.Substring(40, 20).Trim(ControlChars.NullChar))
            Next
            emptyUsers = New Users
            For index As Integer = 0 To allUsers.Count - 1
                If allUsers(index).Numero = "" Then
                    emptyUsers.Add(allUsers(index))
                End If
            Next
            For Each emptyUser As Users.User In emptyUsers
                allUsers.Remove(emptyUser)
            Next
            Return allUsers
        End Get
        Set(ByVal value As Users)
            Dim namePages As List(Of String)
            Dim numberPages As New List(Of String)
            namePages = New List(Of String)
            Dim pageIndex As Integer
            For index As Integer = 0 To value.Count - 1 Step 3
                Dim numbers As String = value(index).Numero.PadRight(20, ControlChars.NullChar)
                Dim names As String = value(index).Nome.PadRight(20, ControlChars.NullChar)
                If value.Count > index + 1 Then
                    numbers &= value(index + 1).Numero.PadRight(20, ControlChars.NullChar)
                    names &= value(index + 1).Nome.PadRight(20, ControlChars.NullChar)
                    If value.Count > index + 2 Then
                        numbers &= value(index + 2).Numero.PadRight(20, ControlChars.NullChar)
                        names &= value(index + 2).Nome.PadRight(20, ControlChars.NullChar)
                    End If
                End If
                numbers = numbers.PadRight(ClassEeprom.PageSize, ControlChars.NullChar)
                names = names.PadRight(ClassEeprom.PageSize, ControlChars.NullChar)
                namePages.Add(names)
                numberPages.Add(numbers)
            Next
            ' Pages past the new list are cleared, so a removed user does not come back.
            For pageIndex = 100 To 299
                myEEPROM.WritePage(pageIndex, "")
            Next
            pageIndex = 100
            For Each numberPage As String In numberPages
                myEEPROM.WritePage(pageIndex, numberPage)
                pageIndex += 1
            Next
            pageIndex = 200
            For Each namePage As String In namePages
                myEEPROM.WritePage(pageIndex, namePage)
                pageIndex += 1
            Next
        End Set
    End Property

    Public Property Eeprom As ClassEeprom
        Get
            Return myEEPROM
        End Get
        Set(ByVal value As ClassEeprom)
            myEEPROM = value
        End Set
    End Property

#Region "funzioni ausiliarie sms"


    ''' <summary>
    ''' ottiene la stringa sms da eeprom
    ''' </summary>
    ''' <param name="page"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetSMSString(ByVal page As Integer) As String

        Dim returnstring As String = ""

        For index As Integer = 0 To 59
            Dim carattere As Char = ChrW(myEEPROM(page).TOARRAY(index))
            If AscW(carattere) > &H1F And AscW(carattere) < &H7F Then
                returnstring &= carattere
            End If
        Next

        Return returnstring

    End Function


#End Region


End Class
