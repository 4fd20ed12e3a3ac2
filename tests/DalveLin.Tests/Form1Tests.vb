''' <summary>
''' Jobs 1 to 3: the connection poll, Read and Write, through Form1's own timer and buttons.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub PollShowsTheVersionsThenNothingConnectedThenConnectsAgain()
        ' UseDevice points FTD2XX_DEVICE at a file of these lines, and the unit answers "V" with
        ' the fields after "version".
        Dim path As String = UseDevice(Versions)
        Dim form As Global.DalveLin.Form1 = NewForm1()

        ' PumpUntil pumps messages so that Timer1 ticks. The label joins the four space-separated
        ' version fields in the order device, boot, software, data.
        PumpUntil(Function() form.LabelConnection.Text <> "Not connected")
        Assert.Equal("Connected: D22, boot 1.0, software 2.1, data 0102", form.LabelConnection.Text)

        ' With the file gone the poll gets no answer, so Timer1_Tick closes the port and sets
        ' ftHandle back to IntPtr.Zero.
        IO.File.Delete(path)
        PumpUntil(Function() form.LabelConnection.Text = "Not connected")
        Assert.Equal(IntPtr.Zero, ftHandle)

        ' Because ftHandle is zero again, the next tick calls FT_Open afresh, and the new versions
        ' show that it reads this file.
        UseDevice("version D23 1.1 2.2 0103")
        PumpUntil(Function() form.LabelConnection.Text <> "Not connected")
        Assert.Equal("Connected: D23, boot 1.1, software 2.2, data 0103", form.LabelConnection.Text)
    End Sub

    <Fact>
    Public Sub ReadFillsEveryControlSoThatWriteGivesBackTheSameBytes()
        Dim path As String = UseDevice(Versions, "eeprom " & Eeprom)
        Dim form As Global.DalveLin.Form1 = ConnectedForm1()

        ' Nothing from CloseMessage means no message box, so no error. Read sets address 256 + 2
        ' and reads 139 bytes.
        Assert.Null(CloseMessage(AddressOf form.Button_Read.PerformClick))
        ' The expected values cover decimals, a negative advance, check boxes and combo boxes, so
        ' each kind of control is filled.
        Assert.Equal(12.5D, form.StaticAngle.Value)
        Assert.Equal(8500D, form.RevLimit.Value)
        Assert.Equal(150D, form.DelayComp.Value)
        Assert.Equal(31.5D, form.Ign2Tps3Angle12.Value)
        Assert.Equal(1000D, form.Ign1Tps3Rpm1.Value)
        Assert.Equal(-1.5D, form.Advance1.Value)
        Assert.Equal(15000D, form.PowerJet1OffRpm.Value)
        Assert.True(form.SmartShift.Checked)
        Assert.False(form.SoftLaunchRevLimit.Checked)
        Assert.Equal(1, form.ChangeIgnMapComboBox.SelectedIndex)
        Assert.Equal(1, form.OutputChangeComboBox.SelectedIndex)

        ' Every byte of the image passes through a control on its way back.
        IO.File.WriteAllLines(path, {Versions})
        Assert.Null(CloseMessage(AddressOf form.Button_Write.PerformClick))
        Assert.Equal(Eeprom, EepromOf(path))
    End Sub

    <Fact>
    Public Sub WritePutsTheFormsValuesInTheEeprom()
        Dim path As String = UseDevice(Versions)
        Dim form As Global.DalveLin.Form1 = ConnectedForm1()

        form.RevLimit.Value = 9200
        form.Ign1Tps3Angle3.Value = 15.5D
        form.Advance.Value = -2.5D
        form.HighLevelStop.Checked = True
        form.OutputChangeComboBox.SelectedIndex = 2
        Assert.Null(CloseMessage(AddressOf form.Button_Write.PerformClick))

        Dim bytes() As String = EepromOf(path).Split(" "c)
        ' Bytes 0 to 140 make 141, one for each write of the dataArraySize loop.
        Assert.Equal(141, bytes.Length)
        ' Bytes 0 and 1 carry AvrDataVer "0102", asked just before the write.
        Assert.Equal({"01", "02", "00", "00", "5C"}, bytes.Take(5))
        Assert.Equal({"9B", "00"}, bytes.Skip(36).Take(2))
        ' This is the same E7 (231) that the keyed-text test gets for an advance of -2.5.
        Assert.Equal("E7", bytes(123))
        Assert.Equal("01", bytes(135))
        Assert.Equal("04", bytes(140))
    End Sub

    <Fact>
    Public Sub ReadAndWriteWithoutTheUnitSayTheyFailedAndChangeNothing()
        Dim path As String = UseDevice(Versions, "eeprom " & Eeprom)
        Dim form As Global.DalveLin.Form1 = NewForm1()
        form.RevLimit.Value = 9200
        IO.File.Delete(path)

        ' The unit has been gone since the start. AVR_SetAddress fails, the loop exits at once,
        ' and Read stops before ShowDataString.
        Assert.Equal("Read error!", CloseMessage(AddressOf form.Button_Read.PerformClick))
        Assert.Equal(9200D, form.RevLimit.Value)
        ' 9200 is kept and StaticAngle keeps its value from when the form opened, so no control
        ' changed.
        Assert.Equal(0D, form.StaticAngle.Value)

        ' Avr_ReadVersion fails first, so nothing is collected or written, and the device file is
        ' never made again.
        Assert.Equal("Write error!", CloseMessage(AddressOf form.Button_Write.PerformClick))
        Assert.False(IO.File.Exists(path))
    End Sub
End Class
