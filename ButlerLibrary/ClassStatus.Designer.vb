Partial Public Class ClassStatus


    ''' <summary>
    ''' contains the struct of data for ntc sensor
    ''' </summary>
    ''' <remarks></remarks>
    Public Structure NtcSensors
        Friend NTC1_int As Integer
        Friend NTC1_dec As Integer
        Friend NTC1_sym As Char

        Public ReadOnly Property NTCinternal As Single
            Get
                Dim ntc As Single = NTC1_dec / 10.0F
                ntc += NTC1_int

                If NTC1_sym = "-" Then ntc *= -1


                Return ntc

            End Get
        End Property

        Friend NTC2_int As Integer
        Friend NTC2_dec As Integer
        Friend NTC2_sym As Char

        Public ReadOnly Property NTCexternal As Single
            Get
                Dim ntc As Single = NTC2_dec / 10.0F
                ntc += NTC2_int

                If NTC2_sym = "-" Then ntc *= -1


                Return ntc

            End Get

        End Property

    End Structure

End Class
