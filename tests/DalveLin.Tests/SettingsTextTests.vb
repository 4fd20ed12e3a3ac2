''' <summary>
''' Job 5: the settings conversions, through device_mod's own calls.
''' </summary>
Public Class SettingsTextTests

    ''' <summary>
    ''' EEPROM bytes 2 to 140 as the hex text that Read collects.
    ''' </summary>
    Private Function EepromHex() As String
        ' Skip(2) drops bytes 0 and 1, since Read starts at EEPROM byte 2. The joined digits match
        ' Read's concatenation of two hex digits per byte.
        Return String.Join("", Eeprom.Split(" "c).Skip(2))
    End Function

    Private Sub SetVersions()
        ' The keyed text takes keys 01 to 04 from these version fields, so they are set directly
        ' and no unit is needed.
        AvrDeviceVerTxt = "D22"
        AvrBootVer = "1.0"
        AvrSoftwareVer = "2.1"
        AvrDataVer = "0102"
    End Sub

    <Fact>
    Public Sub HexBecomesKeyedTextThatGoesBackToTheSameBytes()
        SetVersions()
        Dim text As String = ConvertAvrEepDataToString(EepromHex())

        ' Key 00 carries no value, and key 01 comes from AvrDeviceVerTxt.
        Assert.StartsWith("00: " & vbNewLine & "01: D22 <device ver>" & vbNewLine, text)
        Assert.Contains(vbNewLine & "04: 0102 <data ver>" & vbNewLine, text)
        Assert.Contains(vbNewLine & "05: 12.5 <static angle>" & vbNewLine, text)
        Assert.Contains(vbNewLine & "06: 8500 <rev limit>" & vbNewLine, text)
        Assert.Contains(vbNewLine & "0b: 15 16.5 18 19.5 21 22.5 24 25.5 27 28.5 30 31.5 <ign angle #2>" & vbNewLine, text)
        Assert.Contains(vbNewLine & "0c: 1000 2000 3000 4000 5000 6000 7000 8000 9000 10000 11000 12000 <ign rev #1>" & vbNewLine, text)
        Assert.Contains(vbNewLine & "14: -1.5 <advance 1>" & vbNewLine, text)
        Assert.Contains(vbNewLine & "17: 6000 15000 <power jet>" & vbNewLine, text)
        Assert.EndsWith(vbNewLine & "23: 3 <gear out>" & vbNewLine, text)

        ' Converting back yields all 141 bytes, with the data version "0102" giving bytes 0 and 1.
        ConvertAvrStringToEepData(text)
        Assert.Equal(141UI, dataArraySize)
        Assert.Equal(Eeprom, String.Join(" ", dataArray.Take(141).Select(Function(b) b.ToString("X2"))))
    End Sub

    <Fact>
    Public Sub KeyedTextKeepsTheSignOfAnAdvanceAndRoundsToTenths()
        SetVersions()
        Dim text As String = ConvertAvrEepDataToString(EepromHex())

        ' 300.06 rounds to 300.1, stored as 3001 = 11 × 256 + 185, low byte first in bytes 2 and
        ' 3.
        ConvertAvrStringToEepData(text.Replace("13: 2.5 ", "13: -2.5 ").Replace("05: 12.5 ", "05: 300.06 "))
        Assert.Equal(231, dataArray(123))
        Assert.Equal(185, dataArray(2))
        Assert.Equal(11, dataArray(3))
    End Sub

    <Fact>
    Public Sub ShowDataStringSaysDataErrorForATextThatLacksAKey()
        SetVersions()
        NewForm1()
        ' Renaming key 06 leaves the text without the rev limit key.
        avrDataString = ConvertAvrEepDataToString(EepromHex()).Replace("06: ", "xx: ")

        ' A missing key both shows the message and sets dataError to 1.
        Assert.Equal("Data error!", CloseMessage(AddressOf ShowDataString))
        Assert.Equal(1, dataError)

        ' The next pass starts clean.
        avrDataString = ConvertAvrEepDataToString(EepromHex())
        ' dataError goes back to 0 on a pass over complete text, so an earlier failure does not
        ' stick.
        Assert.Null(CloseMessage(AddressOf ShowDataString))
        Assert.Equal(0, dataError)
    End Sub
End Class
