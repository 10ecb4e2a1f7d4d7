''' <summary>
''' The program's own rules: the firmware file's encoding, the operators list, the thermostat's
''' tenths, the analog input's modes and the inputs page's model.
''' </summary>
Public Class ProgramTests

    ''' <summary>
    ''' Encrypts the way .NET's string-encryption walkthrough does, as the firmware files are made.
    ''' </summary>
    Public Shared Function Encrypt(ByVal plainText As String, ByVal key As String) As String
        ' SHA1 gives 20 bytes; four zero bytes bring the key to 24 bytes, a TripleDES key size,
        ' and the IV is the hash's first 8 bytes.
        Using des As New System.Security.Cryptography.TripleDESCryptoServiceProvider
            Dim hash As Byte() = New System.Security.Cryptography.SHA1CryptoServiceProvider().ComputeHash(System.Text.Encoding.Unicode.GetBytes(key))
            des.Key = hash.Concat(New Byte(3) {}).ToArray()
            des.IV = hash.Take(8).ToArray()
            ' The text is encoded as UTF-16 before encryption, and the ciphertext is returned as
            ' Base64.
            Dim plain As Byte() = System.Text.Encoding.Unicode.GetBytes(plainText)
            Return Convert.ToBase64String(des.CreateEncryptor().TransformFinalBlock(plain, 0, plain.Length))
        End Using
    End Function

    <Fact>
    Public Sub DecryptReadsTheFirmwareEncoding()
        ' Decryption must round-trip with an empty key and with non-ASCII text. A wrong key must
        ' throw a CryptographicException or a subclass of it, not return garbled text.
        Assert.Equal(":00000001FF", Butlers.Crypto.Decrypt(Encrypt(":00000001FF", ""), ""))
        Assert.Equal("àé hex", Butlers.Crypto.Decrypt(Encrypt("àé hex", "key"), "key"))
        Assert.ThrowsAny(Of System.Security.Cryptography.CryptographicException)(Function() Butlers.Crypto.Decrypt(Encrypt("text", "key"), "other"))
    End Sub

    <Fact>
    Public Sub OperatorsComeFromOperatorsIni()
        Using sim As New Butlers.PannelloSim
            ' Codes listed in operators.ini map to their names; an unknown code gives an empty
            ' string.
            Assert.Equal("Vodafone IT", sim.GetOperatorName("22210"))
            Assert.Equal("EE", sim.GetOperatorName("23430"))
            Assert.Equal("", sim.GetOperatorName("99999"))
        End Using
    End Sub

    <Fact>
    Public Sub ThermostatHysteresisIsInTenths()
        Using thermostat As New Butlers.PannelloTemperatura
            ' A hysteresis of 15 tenths shows as 1.5 in the numeric control and reads back as 15.
            thermostat._ISTERESI_AUTOMATICO = 15
            Assert.Equal(1.5D, CType(thermostat.Controls.Find("NumericIsteresi", True)(0), NumericUpDown).Value)
            Assert.Equal(15.0F, thermostat._ISTERESI_AUTOMATICO)
            ' The threshold's setter converts what it is given, so 150 reads back as 21.
            thermostat._SOGLIA_AUTOMATICO = 150
            Assert.Equal(21, thermostat._SOGLIA_AUTOMATICO)
        End Using
    End Sub

    <Fact>
    Public Sub TheReadingShowsInTheClickedInputMode()
        Using analog As New Butlers.PannelloAnalogico
            Dim reading As New Butler.Sensors
            reading.Temperature = 21.5F
            reading.Current = 12.5F
            ' The panel's display follows the option checked when ADC_VALUE is set: PT100 shows
            ' Temperature in °C, and RadioButton020 shows Current in mA, from the same reading.
            CType(analog.Controls.Find("RadioButtonPT100", True)(0), RadioButton).Checked = True
            analog.ADC_VALUE = reading
            Dim display As Label = CType(analog.Controls.Find("display", True)(0), Label)
            Assert.Equal("21.5°C", display.Text)
            CType(analog.Controls.Find("RadioButton020", True)(0), RadioButton).Checked = True
            analog.ADC_VALUE = reading
            Assert.Equal("12.5mA", display.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ModelOneHidesInputOne()
        Using inputs As New Butlers.PannelloIngressi
            inputs._INPUT1_TEXT_OPEN = "door open"
            ' A resource manager is put in the panel's language slot 1 before the model is
            ' changed.
            inputs._Language(1) = Butlers.My.Resources.Resources.ResourceManager
            ' Model 0 must clear input one's open text and hide Panel1.
            inputs._TMODE = 0
            Assert.Equal("", inputs._INPUT1_TEXT_OPEN)
            Assert.False(inputs.Controls.Find("Panel1", True)(0).Visible)
        End Using
    End Sub

End Class
