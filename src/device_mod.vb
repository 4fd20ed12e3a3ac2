''' <summary>
''' Moves the unit's settings between three forms: hex text read from the AVR's EEPROM, a keyed text
''' of decimal values, and the byte image in dataArray that is written back. The keyed text has one
''' line per setting, in the form "key: value value ... &lt;label&gt;". ConvertAvrEepDataToString
''' builds that text from the hex text, and CollectData builds it from Form1's controls.
''' ShowDataString loads avrDataString into the controls, and ConvertAvrStringToEepData turns a
''' keyed text into dataArray and sets dataArraySize. GetDataPosition and GetDataLength find a key
''' at the start of a line and cut out one space-separated value. Both directions must keep the same
''' keys, value order and scale factors, or a setting changes value on every round trip.
''' </summary>
Module device_mod
    ''' <summary>
    ''' Byte image built by ConvertAvrStringToEepData. Only indexes 0 to 140 are filled there, and
    ''' dataArraySize tells how many leading bytes hold data.
    ''' </summary>
    Public dataArray(2048) As Byte
    Public avrEepDataString As String
    ''' <summary>
    ''' Keyed text that ShowDataString loads into Form1 and that CollectData rebuilds from Form1.
    ''' </summary>
    Public avrDataString As String
    ''' <summary>
    ''' Count of leading bytes of dataArray that hold data. ConvertAvrStringToEepData sets it to
    ''' 141, covering indexes 0 to 140.
    ''' </summary>
    Public dataArraySize As UInt32
    ''' <summary>
    ''' Set to 1 by GetDataPosition when a key is not in the text. ShowDataString clears it before a
    ''' pass and shows "Data error!" when it is set after the pass.
    ''' </summary>
    Public dataError As Byte

    ''' <summary>
    ''' Convert AVR device EEPROM data to string format.
    ''' </summary>
    ''' <param name="StringIn">The input string received from AVR.</param>
    ''' <returns>String.</returns>
    Public Function ConvertAvrEepDataToString(ByVal StringIn As String) As String
        ' StringIn is hex text, two characters per byte, starting at byte 2 of the image that
        ' ConvertAvrStringToEepData builds. Character offset = 2 × (byte index − 2), so static
        ' angle at offset 0 is byte 2 and gear out at offset 276 is byte 140. StringIn must hold
        ' at least 278 characters, or a Substring call throws.
        Dim StringOut As String
        Dim StringTemp0 As String
        Dim StringTemp1 As String
        Dim StringTemp2 As String
        Dim StringTemp3 As String
        Dim StringTemp4 As String
        Dim StringTemp5 As String
        Dim StringTemp6 As String
        Dim StringTemp7 As String
        Dim StringTemp8 As String
        Dim StringTemp9 As String
        Dim StringTemp10 As String
        Dim StringTemp11 As String

        StringOut = "00: " & vbNewLine
        StringOut = StringOut & "01: " & AvrDeviceVerTxt & " <device ver>" & vbNewLine
        StringOut = StringOut & "02: " & AvrBootVer & " <boot ver>" & vbNewLine
        StringOut = StringOut & "03: " & AvrSoftwareVer & " <software ver>" & vbNewLine
        StringOut = StringOut & "04: " & AvrDataVer & " <data ver>" & vbNewLine

        ' Two bytes, low byte first, in tenths: "7D00" is 125 and shows as 12.5. Dividing the
        ' Integer by 10 gives a Double, whose text uses the current culture's decimal separator
        ' and drops a zero fraction (120 shows as 12).
        StringTemp0 = Convert16StrToDec(StringIn.Substring(0, 4)) / 10 'static angle
        StringOut = StringOut & "05: " & StringTemp0 & " <static angle>" & vbNewLine
        ' One byte in hundreds: "64" is 100 and shows as 10000. ConvertAvrStringToEepData divides
        ' by 100 to get the byte back.
        StringTemp0 = ConvertStrToDec(StringIn.Substring(4, 2)) * 100 'rev limit
        StringOut = StringOut & "06: " & StringTemp0 & " <rev limit>" & vbNewLine
        ' One byte in tens, undone by the division by 10 for byte 5 in ConvertAvrStringToEepData.
        StringTemp0 = ConvertStrToDec(StringIn.Substring(6, 2)) * 10 'delay comp
        StringOut = StringOut & "07: " & StringTemp0 & " <delay comp>" & vbNewLine
        ' Pickups and ign setting nr are plain bytes with no scaling, stored back unchanged in
        ' bytes 6 and 7.
        StringTemp0 = ConvertStrToDec(StringIn.Substring(8, 2)) 'nr. of pickups
        StringOut = StringOut & "08: " & StringTemp0 & " <nr. of pickups>" & vbNewLine
        StringTemp0 = ConvertStrToDec(StringIn.Substring(10, 2)) 'ign setting nr
        StringOut = StringOut & "09: " & StringTemp0 & " <ign setting nr>" & vbNewLine

        'ign map 1
        StringTemp0 = Convert16StrToDec(StringIn.Substring(60, 4)) / 10
        StringTemp1 = Convert16StrToDec(StringIn.Substring(64, 4)) / 10
        StringTemp2 = Convert16StrToDec(StringIn.Substring(68, 4)) / 10
        StringTemp3 = Convert16StrToDec(StringIn.Substring(72, 4)) / 10
        StringTemp4 = Convert16StrToDec(StringIn.Substring(76, 4)) / 10
        StringTemp5 = Convert16StrToDec(StringIn.Substring(80, 4)) / 10
        StringTemp6 = Convert16StrToDec(StringIn.Substring(84, 4)) / 10
        StringTemp7 = Convert16StrToDec(StringIn.Substring(88, 4)) / 10
        StringTemp8 = Convert16StrToDec(StringIn.Substring(92, 4)) / 10
        StringTemp9 = Convert16StrToDec(StringIn.Substring(96, 4)) / 10
        StringTemp10 = Convert16StrToDec(StringIn.Substring(100, 4)) / 10
        StringTemp11 = Convert16StrToDec(StringIn.Substring(104, 4)) / 10
        ' Twelve two-byte angles in tenths (bytes 32 to 55), joined by single spaces so
        ' GetDataPosition can pick value N with position N. Characters 12 to 59 (bytes 8 to 31)
        ' are skipped; ConvertAvrStringToEepData writes those bytes from fixed values.
        StringOut = StringOut & "0a: " & StringTemp0 & " " & StringTemp1 & " " & StringTemp2 & " " & StringTemp3 & " " & StringTemp4 & " " & StringTemp5 & " " & StringTemp6 & " " & StringTemp7 & " " & StringTemp8 & " " & StringTemp9 & " " & StringTemp10 & " " & StringTemp11 & " <ign angle #1>" & vbNewLine

        'ign map2
        StringTemp0 = Convert16StrToDec(StringIn.Substring(108, 4)) / 10
        StringTemp1 = Convert16StrToDec(StringIn.Substring(112, 4)) / 10
        StringTemp2 = Convert16StrToDec(StringIn.Substring(116, 4)) / 10
        StringTemp3 = Convert16StrToDec(StringIn.Substring(120, 4)) / 10
        StringTemp4 = Convert16StrToDec(StringIn.Substring(124, 4)) / 10
        StringTemp5 = Convert16StrToDec(StringIn.Substring(128, 4)) / 10
        StringTemp6 = Convert16StrToDec(StringIn.Substring(132, 4)) / 10
        StringTemp7 = Convert16StrToDec(StringIn.Substring(136, 4)) / 10
        StringTemp8 = Convert16StrToDec(StringIn.Substring(140, 4)) / 10
        StringTemp9 = Convert16StrToDec(StringIn.Substring(144, 4)) / 10
        StringTemp10 = Convert16StrToDec(StringIn.Substring(148, 4)) / 10
        StringTemp11 = Convert16StrToDec(StringIn.Substring(152, 4)) / 10
        ' Same layout for the second map, bytes 56 to 79, which follow the first map directly.
        StringOut = StringOut & "0b: " & StringTemp0 & " " & StringTemp1 & " " & StringTemp2 & " " & StringTemp3 & " " & StringTemp4 & " " & StringTemp5 & " " & StringTemp6 & " " & StringTemp7 & " " & StringTemp8 & " " & StringTemp9 & " " & StringTemp10 & " " & StringTemp11 & " <ign angle #2>" & vbNewLine

        'ign map rev 1
        StringTemp0 = ConvertStrToDec(StringIn.Substring(180, 2))
        StringTemp1 = ConvertStrToDec(StringIn.Substring(182, 2))
        StringTemp2 = ConvertStrToDec(StringIn.Substring(184, 2))
        StringTemp3 = ConvertStrToDec(StringIn.Substring(186, 2))
        StringTemp4 = ConvertStrToDec(StringIn.Substring(188, 2))
        StringTemp5 = ConvertStrToDec(StringIn.Substring(190, 2))
        StringTemp6 = ConvertStrToDec(StringIn.Substring(192, 2))
        StringTemp7 = ConvertStrToDec(StringIn.Substring(194, 2))
        StringTemp8 = ConvertStrToDec(StringIn.Substring(196, 2))
        StringTemp9 = ConvertStrToDec(StringIn.Substring(198, 2))
        StringTemp10 = ConvertStrToDec(StringIn.Substring(200, 2))
        StringTemp11 = ConvertStrToDec(StringIn.Substring(202, 2))
        ' Each rev point is one byte in hundreds, but the text appends "00" rather than
        ' multiplying, so byte 45 shows as 4500. Characters 156 to 179 (bytes 80 to 91) are
        ' skipped; ConvertAvrStringToEepData writes them as fixed steps.
        StringOut = StringOut & "0c: " & StringTemp0 & "00 " & StringTemp1 & "00 " & StringTemp2 & "00 " & StringTemp3 & "00 " & StringTemp4 & "00 " & StringTemp5 & "00 " & StringTemp6 & "00 " & StringTemp7 & "00 " & StringTemp8 & "00 " & StringTemp9 & "00 " & StringTemp10 & "00 " & StringTemp11 & "00" & " <ign rev #1>" & vbNewLine

        'ign map rev 2
        StringTemp0 = ConvertStrToDec(StringIn.Substring(204, 2))
        StringTemp1 = ConvertStrToDec(StringIn.Substring(206, 2))
        StringTemp2 = ConvertStrToDec(StringIn.Substring(208, 2))
        StringTemp3 = ConvertStrToDec(StringIn.Substring(210, 2))
        StringTemp4 = ConvertStrToDec(StringIn.Substring(212, 2))
        StringTemp5 = ConvertStrToDec(StringIn.Substring(214, 2))
        StringTemp6 = ConvertStrToDec(StringIn.Substring(216, 2))
        StringTemp7 = ConvertStrToDec(StringIn.Substring(218, 2))
        StringTemp8 = ConvertStrToDec(StringIn.Substring(220, 2))
        StringTemp9 = ConvertStrToDec(StringIn.Substring(222, 2))
        StringTemp10 = ConvertStrToDec(StringIn.Substring(224, 2))
        StringTemp11 = ConvertStrToDec(StringIn.Substring(226, 2))
        ' Second rev row, bytes 104 to 115, with the same appended "00".
        StringOut = StringOut & "0d: " & StringTemp0 & "00 " & StringTemp1 & "00 " & StringTemp2 & "00 " & StringTemp3 & "00 " & StringTemp4 & "00 " & StringTemp5 & "00 " & StringTemp6 & "00 " & StringTemp7 & "00 " & StringTemp8 & "00 " & StringTemp9 & "00 " & StringTemp10 & "00 " & StringTemp11 & "00" & " <ign rev #2>" & vbNewLine

        'ign points
        StringTemp0 = ConvertStrToDec(StringIn.Substring(230, 2))
        StringTemp1 = ConvertStrToDec(StringIn.Substring(232, 2))
        ' Characters 230 and 232 are bytes 117 and 118. Byte 116, at characters 228 and 229, is
        ' not shown and is written back as 5.
        StringOut = StringOut & "0e: " & StringTemp0 & " " & StringTemp1 & " <nr ign points>" & vbNewLine

        'shift light
        StringTemp0 = ConvertStrToDec(StringIn.Substring(234, 2)) * 100
        ' Hundreds scaling, undone by the division by 100 for byte 119.
        StringOut = StringOut & "0f: " & StringTemp0 & " <shift light>" & vbNewLine

        'kill time
        StringTemp0 = ConvertStrToDec(StringIn.Substring(236, 2))
        ' Kill time, smart shift and ign sw are raw bytes. Smart shift is treated elsewhere as 0
        ' or 1, and ign sw as a list index.
        StringOut = StringOut & "10: " & StringTemp0 & " <kill time>" & vbNewLine

        'smart shift
        StringTemp0 = ConvertStrToDec(StringIn.Substring(238, 2))
        StringOut = StringOut & "11: " & StringTemp0 & " <smart shift>" & vbNewLine

        'ign SW
        StringTemp0 = ConvertStrToDec(StringIn.Substring(240, 2))
        StringOut = StringOut & "12: " & StringTemp0 & " <ign sw>" & vbNewLine

        'advance
        StringTemp0 = ConvertStrToSignedDec(StringIn.Substring(242, 2)) / 10
        ' Signed byte in tenths: "F1" is −15 and shows as −1.5. ConvertAvrStringToEepData stores
        ' value × 10 And &HFF, which gives the same two's complement byte, so negative advances
        ' keep their value.
        StringOut = StringOut & "13: " & StringTemp0 & " <advance>" & vbNewLine

        'advance 1
        StringTemp0 = ConvertStrToSignedDec(StringIn.Substring(244, 2)) / 10
        StringOut = StringOut & "14: " & StringTemp0 & " <advance 1>" & vbNewLine

        'advance 2
        StringTemp0 = ConvertStrToSignedDec(StringIn.Substring(246, 2)) / 10
        StringOut = StringOut & "15: " & StringTemp0 & " <advance 2>" & vbNewLine

        'advance 3
        StringTemp0 = ConvertStrToSignedDec(StringIn.Substring(248, 2)) / 10
        StringOut = StringOut & "16: " & StringTemp0 & " <advance 3>" & vbNewLine

        'power jet
        StringTemp0 = ConvertStrToDec(StringIn.Substring(250, 2)) * 100
        StringTemp1 = ConvertStrToDec(StringIn.Substring(252, 2)) * 100
        ' Two bytes in hundreds, on rpm then off rpm, read back as positions 0 and 1 of the 17
        ' line.
        StringOut = StringOut & "17: " & StringTemp0 & " " & StringTemp1 & " <power jet>" & vbNewLine

        'invert polarity
        StringTemp0 = ConvertStrToDec(StringIn.Substring(254, 2))
        StringOut = StringOut & "18: " & StringTemp0 & " <invert polarity>" & vbNewLine

        'launch rev limit
        StringTemp0 = ConvertStrToDec(StringIn.Substring(256, 2)) * 100
        ' Launch and burn-out limits use the same ×100 scaling as the main rev limit. The soft
        ' limit flags and the settings after them are raw bytes.
        StringOut = StringOut & "19: " & StringTemp0 & " <launch rev limit>" & vbNewLine

        'burn out rev limit
        StringTemp0 = ConvertStrToDec(StringIn.Substring(258, 2)) * 100
        StringOut = StringOut & "1a: " & StringTemp0 & " <burn out rev limit>" & vbNewLine

        'soft rev limit
        StringTemp0 = ConvertStrToDec(StringIn.Substring(260, 2))
        StringOut = StringOut & "1b: " & StringTemp0 & " <soft rev limit>" & vbNewLine

        'soft launch rev limit
        StringTemp0 = ConvertStrToDec(StringIn.Substring(262, 2))
        StringOut = StringOut & "1c: " & StringTemp0 & " <soft launch rev limit>" & vbNewLine

        'soft burn out rev limit
        StringTemp0 = ConvertStrToDec(StringIn.Substring(264, 2))
        StringOut = StringOut & "1d: " & StringTemp0 & " <soft burn out rev limit>" & vbNewLine

        'stop switch mode
        StringTemp0 = ConvertStrToDec(StringIn.Substring(266, 2))
        StringOut = StringOut & "1e: " & StringTemp0 & " <stop switch mode>" & vbNewLine
        ConvertAvrEepDataToString = StringOut

        'shift kill level
        StringTemp0 = ConvertStrToDec(StringIn.Substring(268, 2))
        StringOut = StringOut & "1f: " & StringTemp0 & " <shift kill level>" & vbNewLine
        ConvertAvrEepDataToString = StringOut

        'auto shift mode
        StringTemp0 = ConvertStrToDec(StringIn.Substring(270, 2))
        StringOut = StringOut & "20: " & StringTemp0 & " <auto shift mode>" & vbNewLine
        ConvertAvrEepDataToString = StringOut

        'auto ign map
        StringTemp0 = ConvertStrToDec(StringIn.Substring(272, 2))
        StringOut = StringOut & "21: " & StringTemp0 & " <auto ign map>" & vbNewLine
        ConvertAvrEepDataToString = StringOut

        'gear out polarity
        StringTemp0 = ConvertStrToDec(StringIn.Substring(274, 2))
        StringOut = StringOut & "22: " & StringTemp0 & " <gear out polarity>" & vbNewLine
        ConvertAvrEepDataToString = StringOut

        'gear out
        StringTemp0 = ConvertStrToDec(StringIn.Substring(276, 2))
        ' Gear out is shown as the stored byte. ShowDataString subtracts 2 when it turns it into a
        ' list index.
        StringOut = StringOut & "23: " & StringTemp0 & " <gear out>" & vbNewLine
        ConvertAvrEepDataToString = StringOut

    End Function

    ''' <summary>
    ''' Loads Form1's controls from avrDataString, one key at a time. Text boxes get the value text
    ''' unchanged. Check boxes and combo boxes rely on VB converting "0"/"1" to Boolean and a digit
    ''' string to an Integer index, so the text must hold the plain numbers that
    ''' ConvertAvrEepDataToString or CollectData write.
    ''' </summary>
    Public Sub ShowDataString()
        Dim dataPos As UInt32
        Dim dataLength As UInt32

        ' Cleared first so the message at the end covers only lookups made in this pass.
        ' GetDataPosition sets it on any key it cannot find.
        dataError = 0

        ''static angle
        dataPos = GetDataPosition(avrDataString, "05:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.StaticAngle.Text = avrDataString.Substring(dataPos, dataLength)

        ''rev limit
        dataPos = GetDataPosition(avrDataString, "06:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.RevLimit.Text = avrDataString.Substring(dataPos, dataLength)

        ''delay comp
        dataPos = GetDataPosition(avrDataString, "07:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.DelayComp.Text = avrDataString.Substring(dataPos, dataLength)

        ''nr of pickups
        dataPos = GetDataPosition(avrDataString, "08:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.NrPickups.Text = avrDataString.Substring(dataPos, dataLength)

        ''ign map
        dataPos = GetDataPosition(avrDataString, "09:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.IgnMap.Text = avrDataString.Substring(dataPos, dataLength)

        ''angle #1
        Dim tps3Count As Byte = 0

        Do
            dataPos = GetDataPosition(avrDataString, "0a:", tps3Count)
            dataLength = GetDataLength(avrDataString, dataPos)
            If tps3Count = 0 Then Form1.Ign1Tps3Angle1.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 1 Then Form1.Ign1Tps3Angle2.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 2 Then Form1.Ign1Tps3Angle3.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 3 Then Form1.Ign1Tps3Angle4.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 4 Then Form1.Ign1Tps3Angle5.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 5 Then Form1.Ign1Tps3Angle6.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 6 Then Form1.Ign1Tps3Angle7.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 7 Then Form1.Ign1Tps3Angle8.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 8 Then Form1.Ign1Tps3Angle9.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 9 Then Form1.Ign1Tps3Angle10.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 10 Then Form1.Ign1Tps3Angle11.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 11 Then Form1.Ign1Tps3Angle12.Text = avrDataString.Substring(dataPos, dataLength)

            tps3Count = tps3Count + 1
        Loop While tps3Count <= 11

        ''angle #2
        tps3Count = 0
        Do
            dataPos = GetDataPosition(avrDataString, "0b:", tps3Count)
            dataLength = GetDataLength(avrDataString, dataPos)
            If tps3Count = 0 Then Form1.Ign2Tps3Angle1.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 1 Then Form1.Ign2Tps3Angle2.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 2 Then Form1.Ign2Tps3Angle3.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 3 Then Form1.Ign2Tps3Angle4.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 4 Then Form1.Ign2Tps3Angle5.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 5 Then Form1.Ign2Tps3Angle6.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 6 Then Form1.Ign2Tps3Angle7.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 7 Then Form1.Ign2Tps3Angle8.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 8 Then Form1.Ign2Tps3Angle9.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 9 Then Form1.Ign2Tps3Angle10.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 10 Then Form1.Ign2Tps3Angle11.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 11 Then Form1.Ign2Tps3Angle12.Text = avrDataString.Substring(dataPos, dataLength)

            tps3Count = tps3Count + 1
        Loop While tps3Count <= 11

        ''ign map1 rev
        tps3Count = 0
        ' Rev values arrive as whole rpm text such as 4500, because ConvertAvrEepDataToString
        ' appends 00 and CollectData copies the control values directly.
        Do
            dataPos = GetDataPosition(avrDataString, "0c:", tps3Count)
            dataLength = GetDataLength(avrDataString, dataPos)
            If tps3Count = 0 Then Form1.Ign1Tps3Rpm1.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 1 Then Form1.Ign1Tps3Rpm2.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 2 Then Form1.Ign1Tps3Rpm3.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 3 Then Form1.Ign1Tps3Rpm4.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 4 Then Form1.Ign1Tps3Rpm5.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 5 Then Form1.Ign1Tps3Rpm6.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 6 Then Form1.Ign1Tps3Rpm7.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 7 Then Form1.Ign1Tps3Rpm8.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 8 Then Form1.Ign1Tps3Rpm9.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 9 Then Form1.Ign1Tps3Rpm10.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 10 Then Form1.Ign1Tps3Rpm11.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 11 Then Form1.Ign1Tps3Rpm12.Text = avrDataString.Substring(dataPos, dataLength)

            tps3Count = tps3Count + 1
        Loop While tps3Count <= 11

        ''ign map2 rev
        tps3Count = 0

        Do
            dataPos = GetDataPosition(avrDataString, "0d:", tps3Count)
            dataLength = GetDataLength(avrDataString, dataPos)
            If tps3Count = 0 Then Form1.Ign2Tps3Rpm1.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 1 Then Form1.Ign2Tps3Rpm2.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 2 Then Form1.Ign2Tps3Rpm3.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 3 Then Form1.Ign2Tps3Rpm4.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 4 Then Form1.Ign2Tps3Rpm5.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 5 Then Form1.Ign2Tps3Rpm6.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 6 Then Form1.Ign2Tps3Rpm7.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 7 Then Form1.Ign2Tps3Rpm8.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 8 Then Form1.Ign2Tps3Rpm9.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 9 Then Form1.Ign2Tps3Rpm10.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 10 Then Form1.Ign2Tps3Rpm11.Text = avrDataString.Substring(dataPos, dataLength)
            If tps3Count = 11 Then Form1.Ign2Tps3Rpm12.Text = avrDataString.Substring(dataPos, dataLength)

            tps3Count = tps3Count + 1
        Loop While tps3Count <= 11

        ''ign map points
        dataPos = GetDataPosition(avrDataString, "0e:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.IgnMap1Points.Text = avrDataString.Substring(dataPos, dataLength)

        dataPos = GetDataPosition(avrDataString, "0e:", 1)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.IgnMap2Points.Text = avrDataString.Substring(dataPos, dataLength)

        'shift light
        dataPos = GetDataPosition(avrDataString, "0f:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.ShiftLight.Text = avrDataString.Substring(dataPos, dataLength)

        ''ign sw kill time 
        dataPos = GetDataPosition(avrDataString, "10:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.ShiftKillTime.Text = avrDataString.Substring(dataPos, dataLength)

        'smart shift
        dataPos = GetDataPosition(avrDataString, "11:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        ' VB converts the text "0" or "1" to False or True, matching the 0/1 that CollectData
        ' writes for this box.
        Form1.SmartShift.Checked = avrDataString.Substring(dataPos, dataLength)

        'ignition sw
        dataPos = GetDataPosition(avrDataString, "12:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        ' The stored number is used directly as the list index, the same SelectedIndex that
        ' CollectData wrote.
        Form1.IgnMapChangeComboBox.SelectedIndex = avrDataString.Substring(dataPos, dataLength)

        'advance
        dataPos = GetDataPosition(avrDataString, "13:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.Advance.Text = avrDataString.Substring(dataPos, dataLength)

        'advance 1
        dataPos = GetDataPosition(avrDataString, "14:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.Advance1.Text = avrDataString.Substring(dataPos, dataLength)

        'advance 2
        dataPos = GetDataPosition(avrDataString, "15:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.Advance2.Text = avrDataString.Substring(dataPos, dataLength)

        'advance 3
        dataPos = GetDataPosition(avrDataString, "16:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.Advance3.Text = avrDataString.Substring(dataPos, dataLength)

        'power jet1 on/off
        dataPos = GetDataPosition(avrDataString, "17:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.PowerJet1OnRpm.Text = avrDataString.Substring(dataPos, dataLength)

        ' The second value of the 17 line is the off rpm.
        dataPos = GetDataPosition(avrDataString, "17:", 1)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.PowerJet1OffRpm.Text = avrDataString.Substring(dataPos, dataLength)

        'invert polarity
        dataPos = GetDataPosition(avrDataString, "18:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.PJInvertPolarity.Checked = avrDataString.Substring(dataPos, dataLength)

        'launch rev limit
        dataPos = GetDataPosition(avrDataString, "19:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.LaunchRevLimit.Text = avrDataString.Substring(dataPos, dataLength)

        'burn out rev limit
        dataPos = GetDataPosition(avrDataString, "1a:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.BurnOutRevLimit.Text = avrDataString.Substring(dataPos, dataLength)

        'soft rev limit
        dataPos = GetDataPosition(avrDataString, "1b:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.SoftRevLimit.Checked = avrDataString.Substring(dataPos, dataLength)

        'soft launch rev limit
        dataPos = GetDataPosition(avrDataString, "1c:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.SoftLaunchRevLimit.Checked = avrDataString.Substring(dataPos, dataLength)

        'soft burn out rev limit
        dataPos = GetDataPosition(avrDataString, "1d:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.SoftBurnOutRevLimit.Checked = avrDataString.Substring(dataPos, dataLength)

        'stop switch mode
        dataPos = GetDataPosition(avrDataString, "1e:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        ' A stored 1 checks HighLevelStop, matching the 1 that CollectData writes for a checked
        ' box.
        Form1.HighLevelStop.Checked = avrDataString.Substring(dataPos, dataLength)

        'shift level
        dataPos = GetDataPosition(avrDataString, "1f:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.ShiftLevelComboBox.SelectedIndex = avrDataString.Substring(dataPos, dataLength)

        'auto shift mode
        dataPos = GetDataPosition(avrDataString, "20:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.AutoShiftComboBox.SelectedIndex = avrDataString.Substring(dataPos, dataLength)

        'auto ign map
        dataPos = GetDataPosition(avrDataString, "21:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.ChangeIgnMapComboBox.SelectedIndex = avrDataString.Substring(dataPos, dataLength)

        'gear out polarity
        dataPos = GetDataPosition(avrDataString, "22:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        Form1.InitialGearOutComboBox.SelectedIndex = avrDataString.Substring(dataPos, dataLength)

        'gear out
        dataPos = GetDataPosition(avrDataString, "23:", 0)
        dataLength = GetDataLength(avrDataString, dataPos)
        ' Stored gear-out values are the list index plus 2 (CollectData adds 2), so a stored 3
        ' selects index 1.
        Form1.OutputChangeComboBox.SelectedIndex = avrDataString.Substring(dataPos, dataLength) - 2

        'read error
        If dataError = 1 Then
            MsgBox("Data error!", vbOKOnly, "Error!")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds avrDataString from Form1's controls, writing the same keys, value order and labels
    ''' as ConvertAvrEepDataToString. The result can be shown again or passed to
    ''' ConvertAvrStringToEepData. Values are written in display units such as degrees and rpm; the
    ''' scaling into stored bytes happens only in ConvertAvrStringToEepData.
    ''' </summary>
    Public Sub CollectData()

        ''versions
        avrDataString = "00: " & vbNewLine
        avrDataString = avrDataString & "01: " & "PDCI-D22" & " <device ver>" & vbNewLine
        avrDataString = avrDataString & "02: " & AvrBootVer & " <boot ver>" & vbNewLine
        avrDataString = avrDataString & "03: " & AvrSoftwareVer & " <software ver>" & vbNewLine
        avrDataString = avrDataString & "04: " & AvrDataVer & " <data ver>" & vbNewLine

        ''stating angle
        Dim dataString As String
        Dim dataString1 As String
        Dim dataString2 As String
        Dim dataString3 As String
        Dim dataString4 As String
        Dim dataString5 As String
        Dim dataString6 As String
        Dim dataString7 As String
        Dim dataString8 As String
        Dim dataString9 As String
        Dim dataString10 As String
        Dim dataString11 As String
        ' The number becomes text in the current culture's format. ConvertAvrStringToEepData
        ' parses it the same way before multiplying by 10.
        dataString = Form1.StaticAngle.Value * 10 / 10
        avrDataString = avrDataString & "05: " & dataString & " <static angle>" & vbNewLine

        'rev limit
        dataString = Form1.RevLimit.Value
        ' Rev limit is written as full rpm, for example 10000, which ConvertAvrStringToEepData
        ' turns into byte 100.
        avrDataString = avrDataString & "06: " & dataString & " <rev limit>" & vbNewLine

        'delay comp
        dataString = Form1.DelayComp.Value
        avrDataString = avrDataString & "07: " & dataString & " <delay comp>" & vbNewLine

        'nr of pickups
        dataString = Form1.NrPickups.Value
        avrDataString = avrDataString & "08: " & dataString & " <nr. of pickups>" & vbNewLine

        'ign map
        dataString = Form1.IgnMap.Value
        avrDataString = avrDataString & "09: " & dataString & " <ign setting nr>" & vbNewLine

        'ignition map 1
        dataString = Form1.Ign1Tps3Angle1.Value
        dataString1 = Form1.Ign1Tps3Angle2.Value
        dataString2 = Form1.Ign1Tps3Angle3.Value
        dataString3 = Form1.Ign1Tps3Angle4.Value
        dataString4 = Form1.Ign1Tps3Angle5.Value
        dataString5 = Form1.Ign1Tps3Angle6.Value
        dataString6 = Form1.Ign1Tps3Angle7.Value
        dataString7 = Form1.Ign1Tps3Angle8.Value
        dataString8 = Form1.Ign1Tps3Angle9.Value
        dataString9 = Form1.Ign1Tps3Angle10.Value
        dataString10 = Form1.Ign1Tps3Angle11.Value
        dataString11 = Form1.Ign1Tps3Angle12.Value
        ' Twelve values separated by single spaces and followed by the label. GetDataPosition
        ' finds each value by counting spaces, so no value may contain a space.
        avrDataString = avrDataString & "0a: " & dataString & " " & dataString1 & " " & dataString2 & " " & dataString3 & " " & dataString4 & " " & dataString5 & " " & dataString6 & " " & dataString7 & " " & dataString8 & " " & dataString9 & " " & dataString10 & " " & dataString11 & " <ign angle #1>" & vbNewLine

        'ignition map 2
        dataString = Form1.Ign2Tps3Angle1.Value
        dataString1 = Form1.Ign2Tps3Angle2.Value
        dataString2 = Form1.Ign2Tps3Angle3.Value
        dataString3 = Form1.Ign2Tps3Angle4.Value
        dataString4 = Form1.Ign2Tps3Angle5.Value
        dataString5 = Form1.Ign2Tps3Angle6.Value
        dataString6 = Form1.Ign2Tps3Angle7.Value
        dataString7 = Form1.Ign2Tps3Angle8.Value
        dataString8 = Form1.Ign2Tps3Angle9.Value
        dataString9 = Form1.Ign2Tps3Angle10.Value
        dataString10 = Form1.Ign2Tps3Angle11.Value
        dataString11 = Form1.Ign2Tps3Angle12.Value
        avrDataString = avrDataString & "0b: " & dataString & " " & dataString1 & " " & dataString2 & " " & dataString3 & " " & dataString4 & " " & dataString5 & " " & dataString6 & " " & dataString7 & " " & dataString8 & " " & dataString9 & " " & dataString10 & " " & dataString11 & " <ign angle #2>" & vbNewLine

        'ign rev map 1
        dataString = Form1.Ign1Tps3Rpm1.Value
        dataString1 = Form1.Ign1Tps3Rpm2.Value
        dataString2 = Form1.Ign1Tps3Rpm3.Value
        dataString3 = Form1.Ign1Tps3Rpm4.Value
        dataString4 = Form1.Ign1Tps3Rpm5.Value
        dataString5 = Form1.Ign1Tps3Rpm6.Value
        dataString6 = Form1.Ign1Tps3Rpm7.Value
        dataString7 = Form1.Ign1Tps3Rpm8.Value
        dataString8 = Form1.Ign1Tps3Rpm9.Value
        dataString9 = Form1.Ign1Tps3Rpm10.Value
        dataString10 = Form1.Ign1Tps3Rpm11.Value
        dataString11 = Form1.Ign1Tps3Rpm12.Value
        ' Rev values are written as whole rpm. ConvertAvrStringToEepData divides them by 100 to
        ' get the stored byte, so only multiples of 100 survive exactly.
        avrDataString = avrDataString & "0c: " & dataString & " " & dataString1 & " " & dataString2 & " " & dataString3 & " " & dataString4 & " " & dataString5 & " " & dataString6 & " " & dataString7 & " " & dataString8 & " " & dataString9 & " " & dataString10 & " " & dataString11 & " <ign Rpm #1>" & vbNewLine

        'ign rev map 2
        dataString = Form1.Ign2Tps3Rpm1.Value
        dataString1 = Form1.Ign2Tps3Rpm2.Value
        dataString2 = Form1.Ign2Tps3Rpm3.Value
        dataString3 = Form1.Ign2Tps3Rpm4.Value
        dataString4 = Form1.Ign2Tps3Rpm5.Value
        dataString5 = Form1.Ign2Tps3Rpm6.Value
        dataString6 = Form1.Ign2Tps3Rpm7.Value
        dataString7 = Form1.Ign2Tps3Rpm8.Value
        dataString8 = Form1.Ign2Tps3Rpm9.Value
        dataString9 = Form1.Ign2Tps3Rpm10.Value
        dataString10 = Form1.Ign2Tps3Rpm11.Value
        dataString11 = Form1.Ign2Tps3Rpm12.Value
        avrDataString = avrDataString & "0d: " & dataString & " " & dataString1 & " " & dataString2 & " " & dataString3 & " " & dataString4 & " " & dataString5 & " " & dataString6 & " " & dataString7 & " " & dataString8 & " " & dataString9 & " " & dataString10 & " " & dataString11 & " <ign rev #2>" & vbNewLine

        'ign map points
        dataString = Form1.IgnMap1Points.Value
        dataString1 = Form1.IgnMap2Points.Value
        ' Both point counts share the 0e line, map 1 first, matching the two positions that
        ' ShowDataString and ConvertAvrStringToEepData read.
        avrDataString = avrDataString & "0e: " & dataString & " " & dataString1 & " <nr ign points>" & vbNewLine

        'shift light
        dataString = Form1.ShiftLight.Value
        avrDataString = avrDataString & "0f: " & dataString & " <shift light>" & vbNewLine

        'kill time
        dataString = Form1.ShiftKillTime.Value
        avrDataString = avrDataString & "10: " & dataString & " <kill time>" & vbNewLine

        'smart shift
        dataString = 0
        If Form1.SmartShift.Checked = True Then
            dataString = 1
        End If
        avrDataString = avrDataString & "11: " & dataString & " <smart shift>" & vbNewLine

        'ignition sw
        dataString = Form1.IgnMapChangeComboBox.SelectedIndex
        avrDataString = avrDataString & "12: " & dataString & " <ign sw>" & vbNewLine

        'advance
        dataString = Form1.Advance.Value * 10 / 10
        avrDataString = avrDataString & "13: " & dataString & " <advance>" & vbNewLine

        'advance 1
        dataString = Form1.Advance1.Value * 10 / 10
        avrDataString = avrDataString & "14: " & dataString & " <advance 1>" & vbNewLine

        'advance 2
        dataString = Form1.Advance2.Value * 10 / 10
        avrDataString = avrDataString & "15: " & dataString & " <advance 2>" & vbNewLine

        'advance 3
        dataString = Form1.Advance3.Value * 10 / 10
        avrDataString = avrDataString & "16: " & dataString & " <advance 3>" & vbNewLine

        'power jet1 on/off
        dataString = Form1.PowerJet1OnRpm.Value
        ' On rpm and off rpm share the 17 line, on first, each divided by 100 when stored.
        dataString1 = Form1.PowerJet1OffRpm.Value
        avrDataString = avrDataString & "17: " & dataString & " " & dataString1 & " <power jet>" & vbNewLine

        'invert polarity
        dataString = 0
        If Form1.PJInvertPolarity.Checked = True Then
            dataString = 1
        End If
        avrDataString = avrDataString & "18: " & dataString & " <invert polarity>" & vbNewLine

        'launch rev limit
        dataString = Form1.LaunchRevLimit.Value
        avrDataString = avrDataString & "19: " & dataString & " <launch rev limit>" & vbNewLine

        'burn out rev limit
        dataString = Form1.BurnOutRevLimit.Value
        avrDataString = avrDataString & "1a: " & dataString & " <burn out rev limit>" & vbNewLine

        'soft rev limit
        dataString = 0
        If Form1.SoftRevLimit.Checked = True Then
            dataString = 1
        End If
        avrDataString = avrDataString & "1b: " & dataString & " <soft rev limit>" & vbNewLine

        'soft launch rev limit
        dataString = 0
        If Form1.SoftLaunchRevLimit.Checked = True Then
            dataString = 1
        End If
        avrDataString = avrDataString & "1c: " & dataString & " <soft launch rev limit>" & vbNewLine

        'soft burn out rev limit
        dataString = 0
        If Form1.SoftBurnOutRevLimit.Checked = True Then
            dataString = 1
        End If
        avrDataString = avrDataString & "1d: " & dataString & " <soft burn out rev limit>" & vbNewLine

        'stop sw mode
        dataString = 0
        If Form1.HighLevelStop.Checked = True Then
            dataString = 1
        End If
        avrDataString = avrDataString & "1e: " & dataString & " <stop sw mode>" & vbNewLine

        'shift kill level
        dataString = Form1.ShiftLevelComboBox.SelectedIndex
        avrDataString = avrDataString & "1f: " & dataString & " <shift kill level>" & vbNewLine

        'auto shift mode
        dataString = Form1.AutoShiftComboBox.SelectedIndex
        avrDataString = avrDataString & "20: " & dataString & " <auto shift mode>" & vbNewLine

        'auto ign map
        dataString = Form1.ChangeIgnMapComboBox.SelectedIndex
        avrDataString = avrDataString & "21: " & dataString & " <auto ign map>" & vbNewLine

        'gear out polarity
        dataString = Form1.InitialGearOutComboBox.SelectedIndex
        avrDataString = avrDataString & "22: " & dataString & " <gear out polarity>" & vbNewLine

        'gear out
        dataString = Form1.OutputChangeComboBox.SelectedIndex + 2
        avrDataString = avrDataString & "23: " & dataString & " <gear out>" & vbNewLine

    End Sub

    ''' <summary>
    ''' Convert AVR device EEPROM Data String to AVR device EEPROM data to write format.
    ''' </summary>
    ''' <param name="dataString">The input string received from AVR.</param>
    Public Sub ConvertAvrStringToEepData(ByRef dataString As String)
        ' Holds a value scaled by 10 before it is split into bytes or masked to one byte.
        Dim tenths As Integer
        Dim dataPos As UInt32
        Dim dataLength As UInt32

        ''data ver
        dataPos = GetDataPosition(dataString, "04:", 0)
        dataArray(0) = dataString.Substring(dataPos, 2)
        dataArray(1) = dataString.Substring(dataPos + 2, 2)

        ''static angle
        dataPos = GetDataPosition(dataString, "05:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        ' Degrees become tenths, stored low byte first in bytes 2 and 3. For 12.5: tenths is 125,
        ' byte 2 is 125 and byte 3 is 0, which Convert16StrToDec reads back as 125.
        tenths = dataString.Substring(dataPos, dataLength) * 10 '*10
        dataArray(2) = tenths And &HFF
        ' The mask keeps bits 8 to 15, and the shift moves them down into one byte.
        dataArray(3) = (tenths And &HFF00) >> 8

        ''rev limit
        dataPos = GetDataPosition(dataString, "06:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        ' Rpm in hundreds: 10000 becomes 100. Assigning the Double to a Byte rounds it, so 10050
        ' is stored as 100, and anything above 25500 cannot fit a byte.
        dataArray(4) = dataString.Substring(dataPos, dataLength) / 100 ' /100

        ''delay comp
        dataPos = GetDataPosition(dataString, "07:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        ' Divided by 10, undoing the ×10 that ConvertAvrEepDataToString applies to this byte.
        dataArray(5) = dataString.Substring(dataPos, dataLength) / 10 ' /10

        ''nr of pickups
        dataPos = GetDataPosition(dataString, "08:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        ' Plain values: the text is converted to a Byte directly, with no scaling.
        dataArray(6) = dataString.Substring(dataPos, dataLength)

        ''ign map
        dataPos = GetDataPosition(dataString, "09:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        dataArray(7) = dataString.Substring(dataPos, dataLength)

        ''ign map #1 angle
        Dim tps3Count As Byte = 0
        Do
            dataArray(8 + (2 * tps3Count)) = &HAA
            dataArray(8 + (2 * tps3Count) + 1) = &H0
            tps3Count = tps3Count + 1
        Loop While tps3Count <= 11

        ' Bytes 32 to 55: value N of the 0a line goes to bytes 32 + 2N and 33 + 2N, low byte
        ' first. For N = 3 and 10.5 degrees, tenths is 105, so byte 38 gets 105 and byte 39 gets
        ' 0.
        tps3Count = 0
        Do
            dataPos = GetDataPosition(dataString, "0a:", tps3Count)
            dataLength = GetDataLength(dataString, dataPos)
            tenths = dataString.Substring(dataPos, dataLength) * 10
            dataArray(32 + (2 * tps3Count)) = tenths And &HFF
            dataArray(33 + (2 * tps3Count)) = (tenths And &HFF00) >> 8
            tps3Count = tps3Count + 1
        Loop While tps3Count <= 11

        ''ign map #2 angle
        tps3Count = 0
        ' Same split for the second map: value N goes to bytes 56 + 2N and 57 + 2N, ending at byte
        ' 79.
        Do
            dataPos = GetDataPosition(dataString, "0b:", tps3Count)
            dataLength = GetDataLength(dataString, dataPos)
            tenths = dataString.Substring(dataPos, dataLength) * 10
            dataArray(56 + (2 * tps3Count)) = tenths And &HFF
            dataArray(57 + (2 * tps3Count)) = (tenths And &HFF00) >> 8
            tps3Count = tps3Count + 1
        Loop While tps3Count <= 11

        'rev
        tps3Count = 0
        ' Bytes 80 to 91 get fixed steps, whatever the text holds: 20 + 10N gives 20, 30, ... 130
        ' for N = 0 to 11.
        Do
            dataArray(80 + tps3Count) = 20 + (10 * tps3Count)
            tps3Count = tps3Count + 1
        Loop While tps3Count <= 11

        ''ign map1 rev
        tps3Count = 0
        ' Bytes 92 to 103 store map 1 rpm in hundreds: 4500 becomes 45, rounded like the rev
        ' limit.
        Do
            dataPos = GetDataPosition(dataString, "0c:", tps3Count)
            dataLength = GetDataLength(dataString, dataPos)
            dataArray(92 + tps3Count) = dataString.Substring(dataPos, dataLength) / 100 'div 100
            tps3Count = tps3Count + 1
        Loop While tps3Count <= 11

        ''ign map2 rev
        tps3Count = 0
        ' Bytes 104 to 115 store map 2 rpm the same way.
        Do
            dataPos = GetDataPosition(dataString, "0d:", tps3Count)
            dataLength = GetDataLength(dataString, dataPos)
            dataArray(104 + tps3Count) = dataString.Substring(dataPos, dataLength) / 100 'div 100
            tps3Count = tps3Count + 1
        Loop While tps3Count <= 11

        ''ign map points
        dataArray(116) = 5 'ign map points
        ' Value 0 of the 0e line goes to byte 117 and value 1 to byte 118. Byte 116, just above,
        ' is always set to 5.
        dataPos = GetDataPosition(dataString, "0e:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        dataArray(117) = dataString.Substring(dataPos, dataLength)

        dataPos = GetDataPosition(dataString, "0e:", 1)
        dataLength = GetDataLength(dataString, dataPos)
        dataArray(118) = dataString.Substring(dataPos, dataLength)

        ''shift light
        dataPos = GetDataPosition(dataString, "0f:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        ' Shift light rpm in hundreds, the inverse of the ×100 in ConvertAvrEepDataToString.
        dataArray(119) = dataString.Substring(dataPos, dataLength) / 100 'div 100

        ''ign sw kill time 
        dataPos = GetDataPosition(dataString, "10:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        ' Kill time, smart shift and ign sw are stored as plain bytes in 120 to 122.
        dataArray(120) = dataString.Substring(dataPos, dataLength)

        ''smart shift 
        dataPos = GetDataPosition(dataString, "11:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        dataArray(121) = dataString.Substring(dataPos, dataLength)

        ''ign sw
        dataPos = GetDataPosition(dataString, "12:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        dataArray(122) = dataString.Substring(dataPos, dataLength)

        ''advance
        dataPos = GetDataPosition(dataString, "13:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        ' Tenths masked to the low byte give the two's complement form of negative values. −1.5
        ' becomes −15, and −15 And &HFF is 241 (&HF1), which ConvertStrToSignedDec reads back as
        ' −15. Values outside −12.8 to 12.7 wrap: 13.0 stores 130, which reads back as −12.6.
        tenths = dataString.Substring(dataPos, dataLength) * 10 And &HFF
        dataArray(123) = tenths

        ''advance 1
        dataPos = GetDataPosition(dataString, "14:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        tenths = dataString.Substring(dataPos, dataLength) * 10 And &HFF
        dataArray(124) = tenths

        ''advance 2
        dataPos = GetDataPosition(dataString, "15:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        tenths = dataString.Substring(dataPos, dataLength) * 10 And &HFF
        dataArray(125) = tenths

        ''advance 3
        dataPos = GetDataPosition(dataString, "16:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        tenths = dataString.Substring(dataPos, dataLength) * 10 And &HFF
        dataArray(126) = tenths

        ''jet1 on/off 'div 100
        dataPos = GetDataPosition(dataString, "17:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        ' Power jet on and off rpm go to bytes 127 and 128 in hundreds.
        dataArray(127) = dataString.Substring(dataPos, dataLength) / 100

        dataPos = GetDataPosition(dataString, "17:", 1)
        dataLength = GetDataLength(dataString, dataPos)
        dataArray(128) = dataString.Substring(dataPos, dataLength) / 100

        'change polarity
        dataPos = GetDataPosition(dataString, "18:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        ' Polarity flag stored as the 0 or 1 written by CollectData.
        dataArray(129) = dataString.Substring(dataPos, dataLength)

        'launch rev limit
        dataPos = GetDataPosition(dataString, "19:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        ' Launch and burn-out limits go to bytes 130 and 131 in hundreds.
        dataArray(130) = dataString.Substring(dataPos, dataLength) / 100 'div 100 

        'burn out rev limit
        dataPos = GetDataPosition(dataString, "1a:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        dataArray(131) = dataString.Substring(dataPos, dataLength) / 100 'div 100 

        'soft rev limit
        dataPos = GetDataPosition(dataString, "1b:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        ' Bytes 132 to 135 hold the 0/1 flags for the soft limits and the stop switch mode.
        dataArray(132) = dataString.Substring(dataPos, dataLength)

        'soft launch rev limit
        dataPos = GetDataPosition(dataString, "1c:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        dataArray(133) = dataString.Substring(dataPos, dataLength)

        'soft burn out rev limit
        dataPos = GetDataPosition(dataString, "1d:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        dataArray(134) = dataString.Substring(dataPos, dataLength)

        'stop sw mode
        dataPos = GetDataPosition(dataString, "1e:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        dataArray(135) = dataString.Substring(dataPos, dataLength)

        'shift lvel
        dataPos = GetDataPosition(dataString, "1f:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        ' Bytes 136 to 139 hold combo box indexes as written by CollectData.
        dataArray(136) = dataString.Substring(dataPos, dataLength)

        'auto shift mode
        dataPos = GetDataPosition(dataString, "20:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        dataArray(137) = dataString.Substring(dataPos, dataLength)

        'auto ign map
        dataPos = GetDataPosition(dataString, "21:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        dataArray(138) = dataString.Substring(dataPos, dataLength)

        'gear out plorarity
        dataPos = GetDataPosition(dataString, "22:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        dataArray(139) = dataString.Substring(dataPos, dataLength)

        'gear out
        dataPos = GetDataPosition(dataString, "23:", 0)
        dataLength = GetDataLength(dataString, dataPos)
        ' Gear out is stored as written, already offset by 2 from its list index.
        dataArray(140) = dataString.Substring(dataPos, dataLength)

        'size of data
        dataArraySize = 141
    End Sub

    ''' <summary>
    ''' Two hex digits as they come from the unit, as a number from 0 to 255: "7D" gives 125.
    ''' </summary>
    Public Function ConvertStrToDec(ByVal hexString As String) As Integer
        ' With base 16, Convert.ToByte throws FormatException on a non-hex character and
        ' OverflowException when the text holds more than one byte.
        ConvertStrToDec = Convert.ToByte(hexString, 16)
    End Function

    ''' <summary>
    ''' Four hex digits holding a sixteen-bit value low byte first: "7D00" gives 125.
    ''' </summary>
    Public Function Convert16StrToDec(ByVal hexString As String) As Integer
        ' Example: "E803" gives 232 + 256 × 3 = 1000.
        Convert16StrToDec = ConvertStrToDec(hexString.Substring(0, 2)) + 256 * ConvertStrToDec(hexString.Substring(2, 2))
    End Function

    ''' <summary>
    ''' Two hex digits holding a signed byte in two's complement: "F1" gives -15.
    ''' </summary>
    Public Function ConvertStrToSignedDec(ByVal hexString As String) As Integer
        ' With base 16, Convert.ToSByte reads "80" to "FF" as −128 to −1 instead of throwing, so
        ' the byte comes out signed.
        ConvertStrToSignedDec = Convert.ToSByte(hexString, 16)
    End Function

    ''' <summary>
    ''' Where the value number position (counting from 0) begins on the line of the keyed text that
    ''' starts with key. A key that is not in the text sets dataError to 1 and gives 0.
    ''' </summary>
    Public Function GetDataPosition(ByVal dataString As String, ByVal key As String, ByVal position As Integer) As UInt32
        Dim dataPos As Integer

        ' The key must start a line, so that it is not found inside another line.
        dataPos = (vbLf & dataString).IndexOf(vbLf & key)
        ' Adding a line feed in front lets a key at the very start match too. The index found in
        ' the longer string equals the key's index in dataString, because the added character sits
        ' just before the key.
        If dataPos < 0 Then
            dataError = 1
            Return 0
        End If

        ' The first value follows the key and one space; each later value follows the next space.
        dataPos = dataPos + key.Length + 1
        ' Each pass moves just past the next space. In "0a: 1 2 3 <ign angle #1>" with position 2,
        ' the start is at the 1; the first pass lands on the 2 and the second on the 3.
        Do While position > 0
            dataPos = dataString.IndexOf(" "c, dataPos) + 1
            position = position - 1
        Loop
        GetDataPosition = dataPos
    End Function

    ''' <summary>
    ''' How many characters the value at dataPos has, up to the next space or the line's end.
    ''' </summary>
    Public Function GetDataLength(ByVal dataString As String, ByVal dataPos As UInt32) As UInt32
        Dim dataEnd As Integer

        ' Stopping at CR as well as LF keeps the CR of a CrLf line end out of the value.
        dataEnd = dataString.IndexOfAny(New Char() {" "c, ControlChars.Cr, ControlChars.Lf}, dataPos)
        ' A value at the very end of the text, with no space or line break after it, runs to the
        ' end.
        If dataEnd < 0 Then dataEnd = dataString.Length
        ' Example: in "06: 10000 <rev limit>" the value starts at 4 and the next space is at 9, so
        ' the length is 5.
        GetDataLength = dataEnd - dataPos
    End Function
End Module
