''' <summary>
''' The link to the box over TCP. Each request is one command byte and two bytes of page number
''' (high, low; 0 where unused), followed by the payload of a page write. A lost link (an I/O
''' error or a timeout) closes the connection, and IsConnected is then False.
''' </summary>
Public Class Butler

    Private Const ACK As Byte = 6
    Private Const TimeoutMs As Integer = 3000

    Private client As TcpClient
    Private stream As NetworkStream
    Private _HwVersion As String = ""

    ''' <summary>
    ''' An analog input reading: the raw count and the values computed from it for the input mode
    ''' of the settings.
    ''' </summary>
    Public Structure Sensors
        Public ADC As Integer
        Public OutOfRange As Boolean
        Public Temperature As Single
        Public Resistor_calibrated As Single
        Public Resistor_uncalibrated As Single
        Public Voltage As Single
        Public Current As Single
    End Structure

    Public ReadOnly Property IsConnected As Boolean
        Get
            Return client IsNot Nothing
        End Get
    End Property

    ''' <summary>
    ''' The hardware version the box reported when the link was made.
    ''' </summary>
    Public ReadOnly Property HwVersion As String
        Get
            Return _HwVersion
        End Get
    End Property

    Public Function Connect(ByVal host As String, ByVal port As Integer) As Boolean
        Disconnect()
        Try
            client = New TcpClient()
            If Not client.ConnectAsync(host, port).Wait(TimeoutMs) Then Throw New IOException("timeout")
            client.ReceiveTimeout = TimeoutMs
            client.SendTimeout = TimeoutMs
            stream = client.GetStream()
            Dim version As Byte() = Request("H"c, 0, Nothing, 16)
            If version Is Nothing Then Return False
            _HwVersion = System.Text.Encoding.ASCII.GetString(version).TrimEnd(ControlChars.NullChar)
            Return True
        Catch ex As Exception
            Console.WriteLine("Butler.Connect: " & ex.Message)
            Disconnect()
            Return False
        End Try
    End Function

    Public Sub Disconnect()
        If client IsNot Nothing Then client.Close()
        client = Nothing
        stream = Nothing
    End Sub

    ''' <summary>
    ''' Both status pages, or Nothing when the link is lost.
    ''' </summary>
    Public Function GetStatus() As ClassStatus
        Dim reply As Byte() = Request("S"c, 0, Nothing, 128)
        If reply Is Nothing Then Return Nothing
        Dim status1(63) As Byte
        Dim status2(63) As Byte
        Array.Copy(reply, 0, status1, 0, 64)
        Array.Copy(reply, 64, status2, 0, 64)
        Return New ClassStatus(status1, status2)
    End Function

    ''' <summary>
    ''' Reads the listed pages into the EEPROM image; False when the link is lost on the way.
    ''' </summary>
    Public Function ReadEeprom(ByVal eeprom As ClassEeprom, ByVal pages As Integer()) As Boolean
        For Each page As Integer In pages
            Dim data As Byte() = Request("R"c, page, Nothing, ClassEeprom.PageSize)
            If data Is Nothing Then Return False
            eeprom.WritePage(page, New ClassEeprom.Page(data))
        Next
        Return True
    End Function

    ''' <summary>
    ''' Writes the listed pages of the EEPROM image; False when the link is lost or a page is not
    ''' acknowledged.
    ''' </summary>
    Public Function WriteEeprom(ByVal eeprom As ClassEeprom, ByVal pages As Integer()) As Boolean
        For Each page As Integer In pages
            Dim reply As Byte() = Request("W"c, page, eeprom.ReadPage(page).TOARRAY, 1)
            If reply Is Nothing OrElse reply(0) <> ACK Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Reads the analog input and computes its value for the input mode of the settings
    ''' (adc_mode: 0 is 0-10V, 1 is 0-5V, 2 is 0-20mA, 3 is 4-20mA, 4 is PT100, 5 is PT1000).
    ''' </summary>
    Public Function GetSensors(ByVal settings As ClassSettings) As Sensors
        Dim result As New Sensors
        Dim reply As Byte() = Request("A"c, 0, Nothing, 2)
        If reply Is Nothing Then Return result
        result.ADC = ByteConversion.BytesToWord(reply(0), reply(1))
        Select Case settings.adc_mode
            Case 0
                result.Voltage = result.ADC * 10 / 65535
            Case 1
                result.Voltage = result.ADC * 5 / 65535
            Case 2
                result.Current = result.ADC * 20 / 65535
            Case 3
                result.Current = 4 + result.ADC * 16 / 65535
            Case 4, 5
                ' Volts at the input, then the probe resistance from the divider (3000 Ohm fed
                ' from 5 V); a PT1000 is divided by 10 so both probes read on the PT100 scale.
                Dim volts As Single = result.ADC / 8 * 0.000625 * 0.2048
                result.Resistor_uncalibrated = volts / ((5 - volts) / 3000)
                Dim calibration As UShort = settings.calib_pt100
                If settings.adc_mode = 5 Then
                    result.Resistor_uncalibrated /= 10
                    calibration = settings.calib_pt1000
                End If
                ' The calibration is in hundredths of an Ohm.
                result.Resistor_calibrated = result.Resistor_uncalibrated + ByteConversion.WordToSingle(calibration) / 100
                result.Temperature = (result.Resistor_calibrated - 100) / 0.385
                result.OutOfRange = result.Temperature < -200 Or result.Temperature > 850
        End Select
        Return result
    End Function

    ''' <summary>
    ''' Back to factory settings: the box clears its settings pages and keeps pages 8 and 41.
    ''' </summary>
    Public Function FactoryReset() As Boolean
        Dim reply As Byte() = Request("F"c, 0, Nothing, 1)
        Return reply IsNot Nothing AndAlso reply(0) = ACK
    End Function

    ''' <summary>
    ''' Restarts the box, which then closes the link.
    ''' </summary>
    Public Function Restart() As Boolean
        Dim reply As Byte() = Request("B"c, 0, Nothing, 1)
        Disconnect()
        Return reply IsNot Nothing AndAlso reply(0) = ACK
    End Function

    ''' <summary>
    ''' Sends one request and reads its reply of a known length; Nothing, and the link closed,
    ''' when the box does not answer.
    ''' </summary>
    Private Function Request(ByVal command As Char, ByVal page As Integer, ByVal payload As Byte(), ByVal replyLength As Integer) As Byte()
        If stream Is Nothing Then Return Nothing
        Try
            Dim header As Byte() = {CByte(AscW(command)), ByteConversion.HighByte(CUShort(page)), ByteConversion.LowByte(CUShort(page))}
            stream.Write(header, 0, header.Length)
            If payload IsNot Nothing Then stream.Write(payload, 0, payload.Length)
            Dim reply(replyLength - 1) As Byte
            Dim count As Integer = 0
            While count < replyLength
                Dim read As Integer = stream.Read(reply, count, replyLength - count)
                If read = 0 Then Throw New IOException("link closed")
                count += read
            End While
            Return reply
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
            Console.WriteLine("Butler: " & ex.Message)
            Disconnect()
            Return Nothing
        End Try
    End Function

End Class
