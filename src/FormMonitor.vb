''' <summary>
''' Polls a connected device over a serial link on each timer tick and shows live values on this
''' form: rpm, ignition angle, map number, gear, switch states and input flags. Each pass sets a
''' register address with AVR_SetAddress and then reads successive values with Avr_ReadData,
''' checking comErr after every read. Both this form's timer and Form1's timer stay off during a
''' pass, so ticks never overlap and the two forms never talk to the device at the same time. Form1
''' is disabled while this form is open, and every close path re-enables it and its timer.
''' </summary>
Public Class FormMonitor


    ''' <summary>
    ''' Set to 1 by the exit button. The end of a successful tick checks it, so an exit requested
    ''' during a poll closes the form instead of re-arming the timer.
    ''' </summary>
    Public ExitButton As Byte


    ''' <summary>
    ''' Any read with comErr = 1 jumps to Com_Err, which restarts the whole sequence from address 0.
    ''' After 10 failed attempts in one tick, control falls through to Com_Close and the form
    ''' closes.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim retStr As String
        Dim err As Byte
        Dim angle As Decimal
        Dim temp As String

        ' The retry count is reset on every tick, so the limit of 10 applies to a single tick
        ' only.
        err = 0
        ' The timers are re-enabled only after a full pass succeeds or the form is closed.
        Timer1.Enabled = False
        Form1.Timer1.Enabled = False                        'Disable Timer1 into Form1

errCom:
        AVR_SetAddress(0)
        If comErr = 1 Then GoTo Com_Err
        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err
        ' Two reads are concatenated into one 16-bit string, and the first read is passed first to
        ' Convert16StrToDec.
        retStr = retStr & Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err

        LabelRpm.Text = Convert16StrToDec(retStr)


        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err
        retStr = retStr & Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err
        ' The raw value is in tenths of a degree, so a raw 125 is shown as 12.5.
        angle = Convert16StrToDec(retStr) / 10
        LabelIgnAngle.Text = Format(angle, "0.0")


        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err
        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err
        temp = ConvertStrToDec(retStr)
        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err
        temp = ConvertStrToDec(retStr)
        LabelIgnMap.Text = "#" + temp

        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err
        temp = ConvertStrToDec(retStr)

        AVR_SetAddress(8)
        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err
        ' A value of 0 or 1 is shown as "--". Higher values are shown as the gear number.
        If retStr > 1 Then
            LabelGear.Text = retStr
        Else
            LabelGear.Text = "--"
        End If

        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err
        temp = ConvertStrToDec(retStr)

        ' A value other than 0 or 1 leaves the label showing its previous text.
        If temp = 0 Then LabelPowerJet1.Text = "OFF"
        If temp = 1 Then LabelPowerJet1.Text = "ON"

        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err
        temp = ConvertStrToDec(retStr)

        If temp = 0 Then LabelGSO.Text = "OFF"
        If temp = 1 Then LabelGSO.Text = "ON"

        AVR_SetAddress(12)
        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err
        temp = ConvertStrToDec(retStr)

        If temp = 0 Then LabelShiftLight.Text = "OFF"
        If temp = 1 Then LabelShiftLight.Text = "ON"

        AVR_SetAddress(13)                                   'Rev limit status address
        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err

        If retStr = 0 Then LabelRevLimit.Text = ""
        If retStr = 1 Then LabelRevLimit.Text = "REV LIMIT"

        AVR_SetAddress(23)                                  'Read Pickup 1 flag address
        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err

        ' Each flag turns its indicator red when the register reads 1 and black for any other
        ' value.
        If retStr = 1 Then
            Pickup1In.BackColor = Color.Red
        Else
            Pickup1In.BackColor = Color.Black
        End If


        AVR_SetAddress(24)                                  'Read Pickup 2 flag address
        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err

        If retStr = 1 Then
            Pickup2In.BackColor = Color.Red
        Else
            Pickup2In.BackColor = Color.Black
        End If

        AVR_SetAddress(25)                                  'Read Pickup 3 flag address
        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err

        If retStr = 1 Then
            Pickup3In.BackColor = Color.Red
        Else
            Pickup3In.BackColor = Color.Black
        End If

        AVR_SetAddress(26)                                  'Read launch rev limit in
        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err

        If retStr = 1 Then
            LaunchRevLimitIn.BackColor = Color.Red
        Else
            LaunchRevLimitIn.BackColor = Color.Black
        End If

        AVR_SetAddress(27)                                  'Read burn out rev limit in
        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err

        If retStr = 1 Then
            BurnOutRevLimitIn.BackColor = Color.Red
        Else
            BurnOutRevLimitIn.BackColor = Color.Black
        End If

        AVR_SetAddress(28)                                  'Read quick shift button
        retStr = Avr_ReadData()
        If comErr = 1 Then GoTo Com_Err

        If retStr = 1 Then
            QuickShiftIn.BackColor = Color.Red
        Else
            QuickShiftIn.BackColor = Color.Black
        End If

        ' This is reached only after every read succeeded, so an exit request waits until the
        ' current pass finishes.
        If ExitButton = 1 Then GoTo Com_Close
        Timer1.Enabled = True
        Exit Sub

Com_Err:
        err = err + 1
        If err < 10 Then GoTo errCom

Com_Close:
        Timer1.Enabled = False
        Form1.Enabled = True
        Form1.Timer1.Enabled = True                         'Re-enable Timer1 in Form1
        Me.Close()

    End Sub


    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click

        ExitButton = 1

        ' The timer is enabled only between passes, so this branch closes the form only when no
        ' tick is running. During a tick, ExitButton makes that tick close the form instead.
        If Timer1.Enabled = True Then

            ' Pending device data is purged before closing, so Form1's next exchange does not pick
            ' up leftover bytes.
            FT_Purge(ftHandle, 1)
            Timer1.Enabled = False
            Form1.Enabled = True
            Form1.Timer1.Enabled = True                         'Re-enable Timer1 in Form1
            Me.Close()
        End If
    End Sub

    Private Sub FormMonitor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ExitButton = 0
        Form1.Enabled = False
    End Sub


    Private Sub LabelGSO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelGSO.Click

    End Sub
End Class
