''' <summary>
''' The link to the unit over the FTDI D2XX driver. Each command is a few ASCII characters and
''' each is answered: "A" and four hex digits set the address ("K"), "R" reads the byte at the
''' address as two hex digits, "W" and two hex digits write it ("K"), and "V" gives the four
''' versions and a CR. Reads and writes move the address on by one. Addresses 0 to 255 are the
''' live values; 256 + n is EEPROM byte n.
''' </summary>
Module usb_mod
    Public Const FT_OK As Integer = 0

    Public Declare Function FT_Open Lib "ftd2xx.dll" (ByVal intDeviceNumber As Integer, ByRef lngHandle As IntPtr) As Integer
    Public Declare Function FT_Close Lib "ftd2xx.dll" (ByVal lngHandle As IntPtr) As Integer
    Public Declare Function FT_SetTimeouts Lib "ftd2xx.dll" (ByVal lngHandle As IntPtr, ByVal lngReadTimeout As Integer, ByVal lngWriteTimeout As Integer) As Integer
    Public Declare Function FT_Purge Lib "ftd2xx.dll" (ByVal lngHandle As IntPtr, ByVal lngMask As Integer) As Integer
    Public Declare Function FT_Write Lib "ftd2xx.dll" (ByVal lngHandle As IntPtr, ByVal lpBuffer() As Byte, ByVal lngBufferSize As Integer, ByRef lngBytesWritten As Integer) As Integer
    Public Declare Function FT_Read Lib "ftd2xx.dll" (ByVal lngHandle As IntPtr, ByVal lpBuffer() As Byte, ByVal lngBufferSize As Integer, ByRef lngBytesReturned As Integer) As Integer

    ''' <summary>
    ''' The open port, or IntPtr.Zero while it is closed.
    ''' </summary>
    Public ftHandle As IntPtr
    ''' <summary>
    ''' Set to 0 by each call below, and to 1 when a status is not OK or the answer is short or
    ''' wrong.
    ''' </summary>
    Public comErr As Byte

    ''' <summary>
    ''' The versions that the unit gave to the last Avr_ReadVersion.
    ''' </summary>
    Public AvrDeviceVerTxt As String
    Public AvrBootVer As String
    Public AvrSoftwareVer As String
    Public AvrDataVer As String

    ''' <summary>
    ''' Sends one command and reads its answer, answerLength characters long, or up to the CR when
    ''' answerLength is 0. The CR is not returned.
    ''' </summary>
    Private Function Avr_Command(ByVal command As String, ByVal answerLength As Integer) As String
        Dim buffer() As Byte = System.Text.Encoding.ASCII.GetBytes(command)
        Dim count As Integer

        comErr = 0
        Avr_Command = ""
        If FT_Write(ftHandle, buffer, buffer.Length, count) <> FT_OK Or count <> buffer.Length Then comErr = 1

        Do While comErr = 0
            If FT_Read(ftHandle, buffer, 1, count) <> FT_OK Or count <> 1 Then
                comErr = 1
            ElseIf answerLength = 0 And buffer(0) = 13 Then
                Exit Do
            Else
                Avr_Command = Avr_Command & Chr(buffer(0))
                If Avr_Command.Length = answerLength Then Exit Do
            End If
        Loop
    End Function

    ''' <summary>
    ''' Sets the address that the next read or write uses.
    ''' </summary>
    Public Sub AVR_SetAddress(ByVal address As Integer)
        If Avr_Command("A" & Right("000" & Hex(address), 4), 1) <> "K" Then comErr = 1
    End Sub

    ''' <summary>
    ''' Reads the byte at the address as the two hex digits that the unit sent.
    ''' </summary>
    Public Function Avr_ReadData() As String
        Avr_ReadData = Avr_Command("R", 2)
    End Function

    ''' <summary>
    ''' Writes one byte at the address (EEPROM addresses only).
    ''' </summary>
    Public Sub Avr_WriteData(ByVal data As Byte)
        If Avr_Command("W" & Right("0" & Hex(data), 2), 1) <> "K" Then comErr = 1
    End Sub

    ''' <summary>
    ''' Asks the unit its versions and sets the four version variables; they stay as they were when
    ''' the answer is not four values.
    ''' </summary>
    Public Sub Avr_ReadVersion()
        Dim versions() As String = Avr_Command("V", 0).Split(" "c)

        If comErr = 0 And versions.Length = 4 Then
            AvrDeviceVerTxt = versions(0)
            AvrBootVer = versions(1)
            AvrSoftwareVer = versions(2)
            AvrDataVer = versions(3)
        Else
            comErr = 1
        End If
    End Sub
End Module
