Public Partial Class ClassStatus

    ''' <summary>
    ''' pages of data of all device settings
    ''' </summary>
    ''' <remarks></remarks>
    Dim databytes1 As byte()

    ''' <summary>
    ''' pages of data things 
    ''' </summary>
    ''' <remarks></remarks>
    Dim databytes2 As byte()

    Public Sub New(ByVal status1 As Byte(), ByVal Status2 As Byte())

        Try

            'adjust and put the missing value
            If status1 Is Nothing OrElse status1.Length < 64 Then
                Dim filler(0 To 63) As Byte
                Me.databytes1 = filler
            Else
                Me.databytes1 = status1
            End If

            ' The second array gets the same 64-byte floor, because ByteToString reads as far as
            ' offset 45.
            If Status2 Is Nothing OrElse Status2.Length < 64 Then
                Dim filler(0 To 63) As Byte
                Me.databytes2 = filler
            Else
                Me.databytes2 = Status2
            End If

        Catch ex As Exception
            Console.WriteLine("Error in ClassButlerStatus: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' read the ntc sensor
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetProbe() As NtcSensors

        ' Byte 1 is a sign character, byte 2 the whole degrees and byte 3 the tenths. For example
        ' '-', 21, 5 gives -21.5. Only '-' makes the value negative.
        Dim ntcsensor_ As NtcSensors

        ntcsensor_.NTC1_sym = Chr(databytes1(1))
        ntcsensor_.NTC1_int = databytes1(2)
        ntcsensor_.NTC1_dec = databytes1(3)
        ntcsensor_.NTC2_sym = Chr(databytes1(4))
        ntcsensor_.NTC2_int = databytes1(5)
        ntcsensor_.NTC2_dec = databytes1(6)

        Return ntcsensor_

    End Function

    ''' <summary>
    ''' return the level of signal
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property Signal As Integer
        Get
            ' Byte 7 is reported only when byte 8 equals 1. Every other value of byte 8 gives -1.
            If databytes1(8) = 1 Then
                Return databytes1(7)
            Else
                Return -1
            End If
        End Get

    End Property

    ''' <summary>
    ''' 
    ''' 0, ModemReady;
    ''' 1, SEARCHING_NETWORK;
    ''' 2, REGISTER_DENIED;
    ''' </summary>
    ''' <value>0, ModemReady;
    ''' 1, SEARCHING_NETWORK;
    ''' 2, REGISTER_DENIED;</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ServiceAvailable As Integer
        Get
            Return databytes1(8)
        End Get
    End Property

    ''' <summary>
    ''' 0, Free
    ''' 1, Working in Sms 
    ''' </summary>
    ''' <value>0, Free
    ''' 1, Working in Sms 
    ''' </value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property isMessaging As Integer
        Get
            Return databytes1(9)
        End Get
    End Property

    ''' <summary>
    ''' 0, Free
    ''' 1, Working in call 
    ''' </summary>
    ''' <value>0, Free
    ''' 1, Working in call 
    ''' </value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property isCalling As Integer
        Get
            Return databytes1(10)
        End Get
    End Property

    ''' <summary>
    ''' 0, Normal
    ''' 1, the device is in roaming
    ''' </summary>
    ''' <value>Network Status</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property IsRoaming As Boolean
        Get
            ' Any nonzero byte converts to True.
            Return databytes1(11)
        End Get
    End Property

    ''' <summary>
    ''' true if pressed the button
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ButtonPressed As Boolean
        Get
            ' A zero byte means pressed.
            If databytes1(13) = 0 Then Return True Else Return False
        End Get
    End Property

    ''' <summary>
    ''' 1 if Activated
    ''' 0 if deActivated
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property Input1status As Integer
        Get
            If databytes1.Length >= 15 Then Return databytes1(14)
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' 1 if Activated
    ''' 0 if deActivated
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property Input2status As Integer
        Get
            Return databytes1(15)
        End Get
    End Property

    ''' <summary>
    ''' 1 if Activated
    ''' 0 if deActivated
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property Outputstatus As Integer
        Get
            Return databytes1(16)
        End Get
    End Property

    ''' <summary>
    ''' false if not pressent
    ''' true if is inside the sim
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SimPresent As Boolean
        Get
            ' A nonzero byte 17 means no SIM, so a zeroed buffer reports the SIM as present.
            If databytes1(17) Then
                Return False
            Else
                Return True
            End If
        End Get
    End Property

    Public ReadOnly Property ModemReady As Integer
        Get
            Return databytes1(18)
        End Get
    End Property

    ''' <summary>
    ''' Ring Sense: his value is high (+12V) when an incoming ring is detected. It is 
    ''' typically used to ¿wake¿ the computer from standby mode.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property RI As Integer
        Get
            Return databytes1(19)
        End Get
    End Property

    ''' <summary>
    ''' Request To Send signal. Used to ¿prepare¿ the modem to send data to the 
    ''' computer.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property RTS As Integer
        Get
            Return databytes1(20)
        End Get
    End Property

    ''' <summary>
    ''' Clear To Send signal. Set by the modem when it is capable to accepting 
    ''' data from the computer.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property CTS As Integer
        Get
            Return databytes1(21)
        End Get
    End Property

    ''' <summary>
    ''' Data Set Ready. Set by the modem when it has powered on and able to 
    ''' accept data. The signal is usually set by the modem right after the computer 
    ''' asserted the DTR signal.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property DSR As Integer
        Get
            Return databytes1(22)
        End Get
    End Property

    ''' <summary>
    ''' Data Carrier Detect. This pin indicates when a data connection 
    ''' is established
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property DCD As Integer
        Get
            Return databytes1(23)
        End Get
    End Property

    ''' <summary>
    ''' Data Terminal Ready.
    ''' </summary>
    ''' <value>DTR is a signal the computer sends to the modem to initiate 
    ''' communication.</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property DTR As Integer
        Get
            Return databytes1(24)
        End Get
    End Property

    ''' <summary>
    ''' return the value in millivolt [mV]
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property Battery As Integer
        Get
            Return databytes1(25)
        End Get
    End Property

    ''' <summary>
    ''' read the credit value
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property Credit As Single
        Get
            'return the current credit value
            Dim myval As Single = databytes1(27) / 100
            myval += databytes1(26)

            If myval > 255 Then Return -1

            Return myval
        End Get
    End Property

    ''' <summary>
    ''' read the IMEI
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property IMEI As String
        Get
            ' The IMEI is the 15 ASCII characters at offsets 28 to 42, returned untrimmed.
            Return System.Text.ASCIIEncoding.ASCII.GetString(databytes1).Substring(28, 15)
        End Get
    End Property

    ''' <summary>
    ''' read the firmware version
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property VERSION As String
        Get
            Try

                ' The version is the 11 characters at offsets 43 to 53. The IMEI ends just before
                ' them, and AutoUpdate and the operator code follow them.
                Return System.Text.ASCIIEncoding.ASCII.GetString(databytes1).Substring(43, 11)

            Catch ex As Exception
                Console.WriteLine("Error in ClassButlerStatus: " & ex.Message)
            End Try

            Return ""
        End Get
    End Property

    ''' <summary>
    ''' 0 = disabled autoupdate
    ''' 1 = enabled Autoupdate
    ''' </summary>
    ''' <value>0 = disabled autoupdate
    ''' 1 = enabled Autoupdate</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property AutoUpdate As Byte
        Get
            Return databytes1(54)
        End Get
    End Property


    ''' <summary>
    ''' read the operator code
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property Curr_Operator As String
        Get
            ' The operator code takes offsets 55 to 60, and trailing null padding is removed.
            Return System.Text.ASCIIEncoding.ASCII.GetString(databytes1).Substring(55, 6).Trim(ControlChars.NullChar)
        End Get
    End Property

    ''' <summary>
    ''' High Nibble Led Code
    ''' Low Nibble Error Code
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ErrorCode As Byte
        Get
            Return databytes1(61) And &HF
        End Get
    End Property

    ''' <summary>
    ''' Bit0 Green ON
    ''' Bit1 Green Blink
    ''' Bit2 Red ON
    ''' Bit3 Red Blink
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property LedCode As Byte
        Get
            Return databytes1(61) >> 4
        End Get
    End Property


    ''' <summary>
    ''' Return the number of sms inside the memory 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SMS_COUNTER As Integer
        Get
            Dim data As Integer
            Try
                ' Byte 1 is passed first and byte 2 second, the same order ClassSettings uses for
                ' its two-byte fields.
                data = ByteConversion.BytesToWord(databytes2(1), databytes2(2))
            Catch ex As Exception
                Console.WriteLine("Error in ClassButlerStatus: " & ex.Message)
                data = 0
            End Try
            Return data
        End Get
    End Property

    ''' <summary>
    ''' contains the value of purchase date of the butler
    ''' ERROR!!! due to the microchip limitation the date is written : 13/03/20 for 13 march 2020
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property PURCHASE_DATE As String
        Get
            ' This reads eight characters from offset 3 and keeps only letters and digits, so
            ' "13/03/20" becomes "130320" before the ddMMyy parse. Any other length, or any letter
            ' left in the text, gives "Not available".
            Dim myStringdata As String = ByteToString(3, 8)

            If myStringdata.Length = 6 Then

                For Each carattere As Char In myStringdata
                    If Not Char.IsDigit(carattere) Then Return "Not available"
                Next

                Dim mydata As DateTime = DateTime.ParseExact(myStringdata, "ddMMyy", System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat)
                Return mydata.ToShortDateString
            End If

            Return "Not available"
        End Get
    End Property


    ''' <summary>
    ''' return the value of sms center inside the sim
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SMS_CENTER As String
        Get
            ' This reads bytes 11 to 30. A leading '+' or spaces are dropped along with nulls.
            Return ByteToString(11, 20)
        End Get
    End Property

    ''' <summary>
    ''' return the state of IMSI
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property IMSI As String
        Get
            ' This reads bytes 31 to 45, with the same filtering as SMS_CENTER.
            Return ByteToString(31, 15)
        End Get
    End Property

    ''' <summary>
    ''' Only letters and digits are kept, so null padding and separators disappear and the result
    ''' can be shorter than the length asked for.
    ''' </summary>
    Private Function ByteToString(ByVal start_index As Integer, ByVal length As Integer) As String

        Dim myvalue As String = ""

        For Each carattere In System.Text.ASCIIEncoding.ASCII.GetString(databytes2).Substring(start_index, length)
            If Char.IsLetterOrDigit(carattere) Then
                myvalue &= carattere
            End If
        Next

        Return myvalue

    End Function


End Class
