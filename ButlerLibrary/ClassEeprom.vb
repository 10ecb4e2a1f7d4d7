''' <summary>
''' The device's EEPROM image: pages 0 to 304 of 64 bytes each, all zero when new.
''' </summary>
Public Class ClassEeprom

    ''' <summary>
    ''' Valid page indexes are 0 to 304, so a whole image is 305 × 64 = 19520 bytes, the size
    ''' SaveToFile writes and the most LoadFromFile reads.
    ''' </summary>
    Public Const PageCount As Integer = 305
    ''' <summary>
    ''' Every page has exactly this many bytes: the Page structure has one field per offset, and
    ''' Butler.ReadEeprom asks the box for this many bytes per page.
    ''' </summary>
    Public Const PageSize As Integer = 64

    ''' <summary>
    ''' Being an array of structures, every element already exists as a page of 64 zero bytes, so
    ''' reading a page never written gives zeros rather than Nothing; an index outside 0 to 304
    ''' throws in Item, ReadPage and WritePage.
    ''' </summary>
    Private pages(PageCount - 1) As Page

    ''' <summary>
    ''' One 64-byte page. It is a value type, so a page read from the EEPROM is a copy: changes
    ''' count only after WritePage.
    ''' </summary>
    Public Structure Page
        ''' <summary>
        ''' The field name is the byte's offset in hex, BYTE_00 at 0 up to BYTE_3F at 63, the same
        ''' order New fills and TOARRAY returns, so TOARRAY followed by New gives back an equal
        ''' page.
        ''' </summary>
        Public BYTE_00 As Byte
        Public BYTE_01 As Byte
        Public BYTE_02 As Byte
        Public BYTE_03 As Byte
        Public BYTE_04 As Byte
        Public BYTE_05 As Byte
        Public BYTE_06 As Byte
        Public BYTE_07 As Byte
        Public BYTE_08 As Byte
        Public BYTE_09 As Byte
        Public BYTE_0A As Byte
        Public BYTE_0B As Byte
        Public BYTE_0C As Byte
        Public BYTE_0D As Byte
        Public BYTE_0E As Byte
        Public BYTE_0F As Byte
        Public BYTE_10 As Byte
        Public BYTE_11 As Byte
        Public BYTE_12 As Byte
        Public BYTE_13 As Byte
        Public BYTE_14 As Byte
        Public BYTE_15 As Byte
        Public BYTE_16 As Byte
        Public BYTE_17 As Byte
        Public BYTE_18 As Byte
        Public BYTE_19 As Byte
        Public BYTE_1A As Byte
        Public BYTE_1B As Byte
        Public BYTE_1C As Byte
        Public BYTE_1D As Byte
        Public BYTE_1E As Byte
        Public BYTE_1F As Byte
        Public BYTE_20 As Byte
        Public BYTE_21 As Byte
        Public BYTE_22 As Byte
        Public BYTE_23 As Byte
        Public BYTE_24 As Byte
        Public BYTE_25 As Byte
        Public BYTE_26 As Byte
        Public BYTE_27 As Byte
        Public BYTE_28 As Byte
        Public BYTE_29 As Byte
        Public BYTE_2A As Byte
        Public BYTE_2B As Byte
        Public BYTE_2C As Byte
        Public BYTE_2D As Byte
        Public BYTE_2E As Byte
        Public BYTE_2F As Byte
        Public BYTE_30 As Byte
        Public BYTE_31 As Byte
        Public BYTE_32 As Byte
        Public BYTE_33 As Byte
        Public BYTE_34 As Byte
        Public BYTE_35 As Byte
        Public BYTE_36 As Byte
        Public BYTE_37 As Byte
        Public BYTE_38 As Byte
        Public BYTE_39 As Byte
        Public BYTE_3A As Byte
        Public BYTE_3B As Byte
        Public BYTE_3C As Byte
        Public BYTE_3D As Byte
        Public BYTE_3E As Byte
        Public BYTE_3F As Byte

        ''' <summary>
        ''' Builds a page from up to 64 bytes; missing bytes stay zero.
        ''' </summary>
        Public Sub New(ByVal bytes As Byte())
            ' Copying into a zeroed buffer of full size pads short input and cuts long input: 10
            ' bytes fill offsets 0 to 9 and leave 10 to 63 zero, and bytes past 64 are dropped. A
            ' Nothing array throws.
            Dim data(PageSize - 1) As Byte
            Array.Copy(bytes, data, Math.Min(bytes.Length, PageSize))
            BYTE_00 = data(0)
            BYTE_01 = data(1)
            BYTE_02 = data(2)
            BYTE_03 = data(3)
            BYTE_04 = data(4)
            BYTE_05 = data(5)
            BYTE_06 = data(6)
            BYTE_07 = data(7)
            BYTE_08 = data(8)
            BYTE_09 = data(9)
            BYTE_0A = data(10)
            BYTE_0B = data(11)
            BYTE_0C = data(12)
            BYTE_0D = data(13)
            BYTE_0E = data(14)
            BYTE_0F = data(15)
            BYTE_10 = data(16)
            BYTE_11 = data(17)
            BYTE_12 = data(18)
            BYTE_13 = data(19)
            BYTE_14 = data(20)
            BYTE_15 = data(21)
            BYTE_16 = data(22)
            BYTE_17 = data(23)
            BYTE_18 = data(24)
            BYTE_19 = data(25)
            BYTE_1A = data(26)
            BYTE_1B = data(27)
            BYTE_1C = data(28)
            BYTE_1D = data(29)
            BYTE_1E = data(30)
            BYTE_1F = data(31)
            BYTE_20 = data(32)
            BYTE_21 = data(33)
            BYTE_22 = data(34)
            BYTE_23 = data(35)
            BYTE_24 = data(36)
            BYTE_25 = data(37)
            BYTE_26 = data(38)
            BYTE_27 = data(39)
            BYTE_28 = data(40)
            BYTE_29 = data(41)
            BYTE_2A = data(42)
            BYTE_2B = data(43)
            BYTE_2C = data(44)
            BYTE_2D = data(45)
            BYTE_2E = data(46)
            BYTE_2F = data(47)
            BYTE_30 = data(48)
            BYTE_31 = data(49)
            BYTE_32 = data(50)
            BYTE_33 = data(51)
            BYTE_34 = data(52)
            BYTE_35 = data(53)
            BYTE_36 = data(54)
            BYTE_37 = data(55)
            BYTE_38 = data(56)
            BYTE_39 = data(57)
            BYTE_3A = data(58)
            BYTE_3B = data(59)
            BYTE_3C = data(60)
            BYTE_3D = data(61)
            BYTE_3E = data(62)
            BYTE_3F = data(63)
        End Sub

        ''' <summary>
        ''' Each call builds a new 64-byte array, so changing it leaves the page alone;
        ''' Butler.WriteEeprom sends this array as the payload of a page write.
        ''' </summary>
        Public Function TOARRAY() As Byte()
            Return New Byte() {BYTE_00, BYTE_01, BYTE_02, BYTE_03, BYTE_04, BYTE_05, BYTE_06, BYTE_07,
                BYTE_08, BYTE_09, BYTE_0A, BYTE_0B, BYTE_0C, BYTE_0D, BYTE_0E, BYTE_0F,
                BYTE_10, BYTE_11, BYTE_12, BYTE_13, BYTE_14, BYTE_15, BYTE_16, BYTE_17,
                BYTE_18, BYTE_19, BYTE_1A, BYTE_1B, BYTE_1C, BYTE_1D, BYTE_1E, BYTE_1F,
                BYTE_20, BYTE_21, BYTE_22, BYTE_23, BYTE_24, BYTE_25, BYTE_26, BYTE_27,
                BYTE_28, BYTE_29, BYTE_2A, BYTE_2B, BYTE_2C, BYTE_2D, BYTE_2E, BYTE_2F,
                BYTE_30, BYTE_31, BYTE_32, BYTE_33, BYTE_34, BYTE_35, BYTE_36, BYTE_37,
                BYTE_38, BYTE_39, BYTE_3A, BYTE_3B, BYTE_3C, BYTE_3D, BYTE_3E, BYTE_3F}
        End Function
    End Structure

    ''' <summary>
    ''' As the default property, eeprom(5) returns the same page as ReadPage(5), a copy.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As Page
        Get
            Return pages(index)
        End Get
    End Property

    Public Function ReadPage(ByVal index As Integer) As Page
        Return pages(index)
    End Function

    ''' <summary>
    ''' Replaces the whole page; to change one byte, read the page, set its field and write it back
    ''' here.
    ''' </summary>
    Public Sub WritePage(ByVal index As Integer, ByVal value As Page)
        pages(index) = value
    End Sub

    ''' <summary>
    ''' Stores the text as ASCII from the first byte of the page; the rest of the page is zero.
    ''' </summary>
    Public Sub WritePage(ByVal index As Integer, ByVal text As String)
        ' Encoding.ASCII turns each character outside ASCII into a question mark, and the page
        ' keeps only the first 64 bytes: "ABC" gives 65, 66, 67 and 61 zeros, while a 64-character
        ' text leaves no zero byte after it.
        pages(index) = New Page(System.Text.Encoding.ASCII.GetBytes(text))
    End Sub

End Class
