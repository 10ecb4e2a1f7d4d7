''' <summary>
''' Two-byte values in the EEPROM and the status pages are stored high byte first; signed values
''' are 8- or 16-bit two's complement.
''' </summary>
Public Module ByteConversion

    Public Function HighByte(ByVal value As UShort) As Byte
        Return CByte(value >> 8)
    End Function

    Public Function LowByte(ByVal value As UShort) As Byte
        Return CByte(value And &HFF)
    End Function

    Public Function BytesToWord(ByVal high As Byte, ByVal low As Byte) As UShort
        Return CUShort(high) << 8 Or low
    End Function

    Public Function SbyteToByte(ByVal value As SByte) As Byte
        Return CByte(CInt(value) And &HFF)
    End Function

    Public Function ByteToSByte(ByVal value As Byte) As SByte
        If value > 127 Then Return CSByte(CInt(value) - 256)
        Return CSByte(value)
    End Function

    ''' <summary>
    ''' The 16-bit two's-complement word of the rounded value, e.g. -950 gives 64586.
    ''' </summary>
    Public Function SingleToWord(ByVal value As Single) As Integer
        Dim word As Integer = CInt(Math.Round(value))
        If word < 0 Then word += 65536
        Return word
    End Function

    ''' <summary>
    ''' The signed value of a 16-bit two's-complement word, e.g. 64586 gives -950.
    ''' </summary>
    Public Function WordToSingle(ByVal word As Integer) As Single
        If word > 32767 Then Return word - 65536
        Return word
    End Function

End Module
