Public Class Form1


    ''' <summary>
    ''' Each combo box starts on its first item, so that Write before any Read stores a value the
    ''' unit knows.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IgnMapChangeComboBox.SelectedIndex = 0
        ShiftLevelComboBox.SelectedIndex = 0
        AutoShiftComboBox.SelectedIndex = 0
        ChangeIgnMapComboBox.SelectedIndex = 0
        InitialGearOutComboBox.SelectedIndex = 0
        OutputChangeComboBox.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The connection poll: opens the port when it is closed and asks the unit its versions. A
    ''' unit that does not answer closes the port, and a later tick opens it again. FormMonitor
    ''' switches this timer off while it polls.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If ftHandle = IntPtr.Zero AndAlso FT_Open(0, ftHandle) = FT_OK Then FT_SetTimeouts(ftHandle, 100, 100)

        Avr_ReadVersion()
        If comErr = 0 Then
            LabelConnection.Text = "Connected: " & AvrDeviceVerTxt & ", boot " & AvrBootVer & ", software " & AvrSoftwareVer & ", data " & AvrDataVer
        Else
            FT_Close(ftHandle)
            ftHandle = IntPtr.Zero
            LabelConnection.Text = "Not connected"
        End If
    End Sub

    ''' <summary>
    ''' Reads EEPROM bytes 2 to 140 as hex text and shows them. Without an answer the controls
    ''' stay as they are.
    ''' </summary>
    Private Sub Button_Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Read.Click
        Dim count As Integer
        Dim eepData As String = ""

        AVR_SetAddress(256 + 2)
        For count = 2 To 140
            If comErr = 1 Then Exit For
            eepData = eepData & Avr_ReadData()
        Next
        If comErr = 1 Then
            MsgBox("Read error!", vbOKOnly, "Error!")
            Exit Sub
        End If

        avrEepDataString = eepData
        avrDataString = ConvertAvrEepDataToString(avrEepDataString)
        ' Mono's NumericUpDown takes the first text it is given after formatting its own value
        ' unchanged as its own, and keeps the old Value; a cleared box takes the next text.
        For Each control As Control In Controls
            If TypeOf control Is NumericUpDown Then control.Text = ""
        Next
        ShowDataString()
    End Sub

    ''' <summary>
    ''' Writes the form's values to the EEPROM from byte 0. The versions are asked first, since the
    ''' data version goes into bytes 0 and 1.
    ''' </summary>
    Private Sub Button_Write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Write.Click
        Dim count As Integer

        Avr_ReadVersion()
        If comErr = 0 Then
            CollectData()
            ConvertAvrStringToEepData(avrDataString)
            AVR_SetAddress(256)
            For count = 0 To dataArraySize - 1
                If comErr = 1 Then Exit For
                Avr_WriteData(dataArray(count))
            Next
        End If
        If comErr = 1 Then MsgBox("Write error!", vbOKOnly, "Error!")
    End Sub

    Private Sub Button_Monitor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Monitor.Click
        FormMonitor.Show()
    End Sub
End Class
