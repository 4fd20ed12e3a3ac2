''' <summary>
''' Job 4: the monitor, opened from Form1 and run by its own timer.
''' </summary>
Public Class MonitorTests

    <Fact>
    Public Sub MonitorShowsTheLiveValuesFollowsAnEditAndGivesForm1BackWhenTheUnitGoes()
        ' The ram line holds the live values, which sit at addresses 0 to 255.
        Dim path As String = UseDevice(Versions, "ram " & Ram)
        Dim form As Global.DalveLin.Form1 = ConnectedForm1()
        form.Button_Monitor.PerformClick()
        ' Button_Monitor shows FormMonitor's default instance, which is reached here through
        ' My.MyProject.Forms.
        Dim monitor As Global.DalveLin.FormMonitor = Global.DalveLin.My.MyProject.Forms.FormMonitor

        ' Waiting for the rpm label means that the monitor's own timer has done at least one poll.
        PumpUntil(Function() monitor.LabelRpm.Text = "3500")
        ' Form1 is disabled, and its connection poll is off, for as long as the monitor polls.
        Assert.False(form.Enabled)
        Assert.Equal("12.5", monitor.LabelIgnAngle.Text)
        Assert.Equal("#1", monitor.LabelIgnMap.Text)
        Assert.Equal("03", monitor.LabelGear.Text)
        Assert.Equal("ON", monitor.LabelPowerJet1.Text)
        Assert.Equal("OFF", monitor.LabelShiftLight.Text)
        Assert.Equal("", monitor.LabelRevLimit.Text)
        Assert.Equal(Color.Red, monitor.Pickup1In.BackColor)
        Assert.Equal(Color.Black, monitor.Pickup2In.BackColor)
        Assert.Equal(Color.Red, monitor.QuickShiftIn.BackColor)

        ' New live values in the file show up on the monitor's next tick without reopening it.
        IO.File.WriteAllLines(path, {Versions, "ram 88 13 7D 00 00 00 02 00 01 00 00 00 01 01"})
        PumpUntil(Function() monitor.LabelRpm.Text = "5000")
        Assert.Equal("#2", monitor.LabelIgnMap.Text)
        Assert.Equal("--", monitor.LabelGear.Text)
        Assert.Equal("REV LIMIT", monitor.LabelRevLimit.Text)
        Assert.Equal(Color.Black, monitor.Pickup1In.BackColor)

        ' When the unit stops answering, the monitor disposes of itself and hands control back.
        ' Form1 is enabled again and Timer1 runs again.
        IO.File.Delete(path)
        PumpUntil(Function() monitor.IsDisposed)
        Assert.True(form.Enabled)
        Assert.True(form.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMonitorAndGivesForm1Back()
        UseDevice(Versions, "ram " & Ram)
        Dim form As Global.DalveLin.Form1 = ConnectedForm1()
        form.Button_Monitor.PerformClick()
        Dim monitor As Global.DalveLin.FormMonitor = Global.DalveLin.My.MyProject.Forms.FormMonitor
        PumpUntil(Function() monitor.LabelRpm.Text = "3500")

        ' Exit takes the same way back as losing the unit.
        monitor.Button_Exit.PerformClick()
        PumpUntil(Function() monitor.IsDisposed)
        Assert.True(form.Enabled)
    End Sub
End Class
