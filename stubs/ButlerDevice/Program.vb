''' <summary>
''' Stand-in for the Butler box (SMSB221T), a device this project cannot have, and for its
''' bootloader program. "ButlerDevice [port]" serves the box's TCP protocol on 127.0.0.1, one
''' client at a time, with the 305 EEPROM pages in memory and the status from device.ini.
''' "ButlerDevice -w FILE ..." checks the Intel HEX records of FILE as the bootloader would write
''' them, prints its progress and the byte count, and exits 0 (1 on a bad record).
''' </summary>
Module Program

    Private Const ACK As Byte = 6
    Private pages(304)() As Byte

    Function Main(ByVal args As String()) As Integer
        If args.Length >= 2 AndAlso args(0) = "-w" Then Return WriteFirmware(args(1))
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 5150)
        For index As Integer = 0 To 304
            pages(index) = New Byte(63) {}
        Next
        ClearSettings()
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("ButlerDevice listening on 127.0.0.1:" & port)
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    Serve(client.GetStream())
                Catch ex As IOException
                    Console.WriteLine("client lost: " & ex.Message)
                End Try
            End Using
        Loop
    End Function

    ''' <summary>
    ''' Answers requests until the client closes the link or asks for a restart.
    ''' </summary>
    Private Sub Serve(ByVal stream As NetworkStream)
        Do
            Dim header As Byte() = ReadBytes(stream, 3)
            If header Is Nothing Then Return
            Dim page As Integer = header(1) * 256 + header(2)
            Select Case ChrW(header(0))
                Case "S"c
                    Send(stream, StatusPages())
                Case "R"c
                    Send(stream, pages(page))
                Case "W"c
                    pages(page) = ReadBytes(stream, 64)
                    If pages(page) Is Nothing Then Return
                    Send(stream, {ACK})
                Case "A"c
                    Dim adc As Integer = CInt(Setting(ReadIni(), "ADC"))
                    Send(stream, {CByte(adc \ 256), CByte(adc Mod 256)})
                Case "H"c
                    Send(stream, Text(Setting(ReadIni(), "HwVersion"), 16))
                Case "F"c
                    ClearSettings()
                    Send(stream, {ACK})
                Case "B"c
                    Send(stream, {ACK})
                    Console.WriteLine("restart")
                    Return
                Case Else
                    Return
            End Select
        Loop
    End Sub

    ''' <summary>
    ''' Factory settings: every page but 8 (counter, purchase date) and 41 (probe calibration)
    ''' cleared, password back to "0000".
    ''' </summary>
    Private Sub ClearSettings()
        For index As Integer = 0 To 304
            If index <> 8 AndAlso index <> 41 Then pages(index) = New Byte(63) {}
        Next
        Array.Copy(Text("0000", 4), pages(0), 4)
    End Sub

    ''' <summary>
    ''' Status page 1 then status page 2, laid out as ClassStatus reads them.
    ''' </summary>
    Private Function StatusPages() As Byte()
        Dim ini As Dictionary(Of String, String) = ReadIni()
        Dim status(127) As Byte
        Dim byteFields As String() = {"Signal", "ServiceAvailable", "isMessaging", "isCalling", "IsRoaming"}
        For index As Integer = 0 To byteFields.Length - 1
            status(7 + index) = CByte(Setting(ini, byteFields(index)))
        Next
        byteFields = {"Input1status", "Input2status", "Outputstatus", "", "ModemReady", "RI", "RTS", "CTS", "DSR", "DCD", "DTR", "Battery"}
        For index As Integer = 0 To byteFields.Length - 1
            If byteFields(index) <> "" Then status(14 + index) = CByte(Setting(ini, byteFields(index)))
        Next
        ' The button and the SIM are reported the other way round: zero means pressed, present.
        status(13) = CByte(1 - CInt(Setting(ini, "ButtonPressed")))
        status(17) = CByte(1 - CInt(Setting(ini, "SimPresent")))
        PutProbe(status, 1, Setting(ini, "NTCinternal"))
        PutProbe(status, 4, Setting(ini, "NTCexternal"))
        Dim credit As Decimal = Decimal.Parse(Setting(ini, "Credit"), Globalization.CultureInfo.InvariantCulture)
        status(26) = CByte(Math.Truncate(credit))
        status(27) = CByte((credit - Math.Truncate(credit)) * 100)
        Text(Setting(ini, "IMEI"), 15).CopyTo(status, 28)
        Text(Setting(ini, "VERSION"), 11).CopyTo(status, 43)
        status(54) = CByte(Setting(ini, "AutoUpdate"))
        Text(Setting(ini, "Curr_Operator"), 6).CopyTo(status, 55)
        status(61) = CByte(Setting(ini, "ErrorCode"))
        Dim counter As Integer = CInt(Setting(ini, "SMS_COUNTER"))
        status(65) = CByte(counter \ 256)
        status(66) = CByte(counter Mod 256)
        Text(Setting(ini, "PURCHASE_DATE"), 8).CopyTo(status, 67)
        Text(Setting(ini, "SMS_CENTER"), 20).CopyTo(status, 75)
        Text(Setting(ini, "IMSI"), 15).CopyTo(status, 95)
        Return status
    End Function

    ''' <summary>
    ''' A probe is a sign character, the whole degrees and the tenths.
    ''' </summary>
    Private Sub PutProbe(ByVal status As Byte(), ByVal offset As Integer, ByVal value As String)
        Dim degrees As Decimal = Decimal.Parse(value, Globalization.CultureInfo.InvariantCulture)
        status(offset) = CByte(AscW(If(degrees < 0, "-"c, "+"c)))
        status(offset + 1) = CByte(Math.Truncate(Math.Abs(degrees)))
        status(offset + 2) = CByte((Math.Abs(degrees) - Math.Truncate(Math.Abs(degrees))) * 10)
    End Sub

    Private Function ReadIni() As Dictionary(Of String, String)
        Dim ini As New Dictionary(Of String, String)
        For Each line As String In File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "device.ini"))
            Dim separator As Integer = line.IndexOf("="c)
            If separator > 0 AndAlso Not line.StartsWith(";") Then ini(line.Substring(0, separator).Trim()) = line.Substring(separator + 1).Trim()
        Next
        Return ini
    End Function

    Private Function Setting(ByVal ini As Dictionary(Of String, String), ByVal name As String) As String
        If ini.ContainsKey(name) Then Return ini(name)
        Return "0"
    End Function

    ''' <summary>
    ''' ASCII text cut or null-padded to a fixed length.
    ''' </summary>
    Private Function Text(ByVal value As String, ByVal length As Integer) As Byte()
        Dim bytes(length - 1) As Byte
        Dim ascii As Byte() = System.Text.Encoding.ASCII.GetBytes(value)
        Array.Copy(ascii, bytes, Math.Min(ascii.Length, length))
        Return bytes
    End Function

    Private Sub Send(ByVal stream As NetworkStream, ByVal data As Byte())
        stream.Write(data, 0, data.Length)
    End Sub

    ''' <summary>
    ''' Exactly count bytes, or Nothing when the client has closed the link.
    ''' </summary>
    Private Function ReadBytes(ByVal stream As NetworkStream, ByVal count As Integer) As Byte()
        Dim data(count - 1) As Byte
        Dim received As Integer = 0
        While received < count
            Dim read As Integer = stream.Read(data, received, count - received)
            If read = 0 Then Return Nothing
            received += read
        End While
        Return data
    End Function

    ''' <summary>
    ''' The bootloader: each record is ':', then byte count, address, type, data and checksum in
    ''' hex; all its bytes add up to 0 modulo 256. Data records (type 0) count as written bytes.
    ''' </summary>
    Private Function WriteFirmware(ByVal fileName As String) As Integer
        Dim records As String() = Array.FindAll(File.ReadAllLines(fileName), Function(line) line.Trim() <> "")
        Dim written As Integer = 0
        Dim lastPercent As Integer = -10
        For index As Integer = 0 To records.Length - 1
            Dim record As String = records(index).Trim()
            Dim bytes As Byte()
            Try
                If Not record.StartsWith(":") OrElse record.Length Mod 2 = 0 Then Throw New FormatException()
                bytes = New Byte((record.Length - 1) \ 2 - 1) {}
                For position As Integer = 0 To bytes.Length - 1
                    bytes(position) = Convert.ToByte(record.Substring(1 + position * 2, 2), 16)
                Next
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentException
                Console.WriteLine("Bad record at line " & (index + 1))
                Return 1
            End Try
            Dim sum As Integer = 0
            For Each value As Byte In bytes
                sum += value
            Next
            If bytes.Length < 5 OrElse bytes(0) <> bytes.Length - 5 OrElse sum Mod 256 <> 0 Then
                Console.WriteLine("Bad record at line " & (index + 1))
                Return 1
            End If
            If bytes(3) = 0 Then written += bytes(0)
            Dim percent As Integer = (index + 1) * 100 \ records.Length
            If percent \ 10 <> lastPercent \ 10 Then
                Console.WriteLine("Writing... " & percent & "%")
                lastPercent = percent
            End If
        Next
        Console.WriteLine("Done: " & written & " bytes written")
        Return 0
    End Function

End Module
