<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: device files for the stand-in unit, the program's own forms on the test's
''' thread, the message loop, and message boxes.
''' </summary>
Module TestUnit
    Public Const Versions As String = "version D22 1.0 2.1 0102"
    ''' <summary>
    ''' Live values: 3500 rpm, 12.5 degrees, map 1, gear 3, power jet on, pickup 1 and quick shift in.
    ''' </summary>
    Public Const Ram As String = "AC 0D 7D 00 00 00 01 00 03 01 00 00 00 00 00 00 00 00 00 00 00 00 00 01 00 00 00 00 01"
    ''' <summary>
    ''' EEPROM bytes 0 to 140 as ConvertAvrStringToEepData lays them out.
    ''' </summary>
    Public Const Eeprom As String = "01 02 7D 00 55 0F 01 01 AA 00 AA 00 AA 00 AA 00 AA 00 AA 00 AA 00 AA 00 AA 00 AA 00 AA 00 AA 00 64 00 78 00 8C 00 A0 00 B4 00 C8 00 DC 00 F0 00 04 01 18 01 2C 01 40 01 96 00 A5 00 B4 00 C3 00 D2 00 E1 00 F0 00 FF 00 0E 01 1D 01 2C 01 3B 01 14 1E 28 32 3C 46 50 5A 64 6E 78 82 0A 14 1E 28 32 3C 46 50 5A 64 6E 78 0F 17 1F 27 2F 37 3F 47 4F 57 5F 67 05 0C 0C 5A 3C 01 00 19 F1 00 0A 3C 96 00 32 28 01 00 01 00 01 00 01 00 03"

    ''' <summary>
    ''' Writes a device file of these lines and points the stand-in at it.
    ''' </summary>
    Function UseDevice(ByVal ParamArray lines() As String) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "dalvelin-" & Guid.NewGuid().ToString("N") & ".dev")
        IO.File.WriteAllLines(path, lines)
        Environment.SetEnvironmentVariable("FTD2XX_DEVICE", path)
        Return path
    End Function

    Function EepromOf(ByVal path As String) As String
        Return IO.File.ReadAllLines(path).Single(Function(line) line.StartsWith("eeprom ")).Substring(7)
    End Function

    ''' <summary>
    ''' A new Form1 as the program's default instance on this thread, shown.
    ''' </summary>
    Function NewForm1() As Global.DalveLin.Form1
        Global.DalveLin.My.MyProject.Forms.FormMonitor = Nothing
        Global.DalveLin.My.MyProject.Forms.Form1 = Nothing
        NewForm1 = Global.DalveLin.My.MyProject.Forms.Form1
        NewForm1.Show()
    End Function

    ''' <summary>
    ''' A new Form1 once its poll has found the unit, as a user sees it before clicking.
    ''' </summary>
    Function ConnectedForm1() As Global.DalveLin.Form1
        ConnectedForm1 = NewForm1()
        Dim form As Global.DalveLin.Form1 = ConnectedForm1
        PumpUntil(Function() form.LabelConnection.Text <> "Not connected")
    End Function

    ''' <summary>
    ''' Runs the message loop until condition holds; fails after ten seconds.
    ''' </summary>
    Sub PumpUntil(ByVal condition As Func(Of Boolean))
        Dim deadline As DateTime = DateTime.Now.AddSeconds(10)
        Do Until condition() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.True(condition(), "timed out")
    End Sub

    ''' <summary>
    ''' Runs action, closing each message box that it shows; returns the last message, or Nothing.
    ''' </summary>
    Function CloseMessage(ByVal action As Action) As String
        Dim message As String = Nothing
        Dim closer As New Timer With {.Interval = 50}

        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                        message = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        action()
        closer.Dispose()
        Return message
    End Function
End Module
