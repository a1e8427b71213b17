' Talks to a USB device through the FTDI D2XX calls and keeps its settings in the device's EEPROM,
' one byte at a time. detectMachine finds and opens the device and fills the module field
' deviceDescription; the handle it returns is then passed to every other routine. Each command is
' a 16-digit binary string that sendToMicrochip turns into two bytes. Every command except
' eepromSetAddress then reads a two-byte reply and splits it into a top four-bit code and a low
' 12-bit value. The settings region maps named fields to fixed EEPROM addresses and reaches each
' byte by calling eepromSetAddress before eepromRead or eepromWrite, so those pairs must stay in
' that order.
Imports Microsoft.VisualBasic
Module modMicrochip

    ''' <summary>
    ''' Holds the description of the last device listed by detectMachine, whether or not it matched;
    ''' after a match it is the text passed to establishUSBConnection.
    ''' </summary>
    Dim deviceDescription As String
    ''' <summary>
    ''' Searches the FTDI device list for a description containing "ZENLEREX" and opens that device
    ''' through establishUSBConnection. Returns False if no match is found or opening fails. On an
    ''' exception, the message is shown and the application ends.
    ''' </summary>
    Public Function detectMachine(ByRef lngHandle As Integer) As Boolean
        Dim i As Object, NumDevs As Integer
        Dim DeviceInfo(256) As String
        Dim FoundDevice As Boolean
        Dim lBuffer(256) As Byte

        FoundDevice = False
        NumDevs = 0 ' pass a null pointer as we only want the number returned
        Try

            ' The count query comes first; if it fails, the Else branch below runs instead of the
            ' search.
            If FT_GetNumDevices(NumDevs, Nothing, FT_LIST_NUMBER_ONLY) = FT_OK Then

                ' With zero devices the loop body never runs, FoundDevice stays False and the
                ' function returns False without opening anything.
                For i = 0 To NumDevs - 1
                    ' Each index's description is written into lBuffer; a failing index ends the
                    ' whole search at once with False, so later indices are not tried.
                    If FT_ListDevices(i, lBuffer, FT_LIST_BY_INDEX Or FT_OPEN_BY_DESCRIPTION) = FT_OK Then
                        Dim asciiEnc As New System.Text.ASCIIEncoding
                        ' The whole 257-byte buffer is decoded, bytes after the description
                        ' included, so the string is longer than the description; Contains finds
                        ' the marker anywhere in it.
                        deviceDescription = asciiEnc.GetString(lBuffer, 0, lBuffer.Length)
                        If deviceDescription.Contains("ZENLEREX") Then
                            FoundDevice = True
                            ' The search stops at the first match, so with several matching
                            ' devices only the lowest index is used.
                            Exit For
                        End If
                    Else
                        Return FoundDevice
                    End If
                Next i
            Else
                FoundDevice = False
                ' When counting fails, device 0 is opened and its port cycled, the results of both
                ' calls are ignored, and False is still returned.
                If FT_Open(0, lngHandle) <> FT_OK Then
                End If
                If FT_CyclePort(lngHandle) <> FT_OK Then
                End If
                Return FoundDevice
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & "Has the FTDI driver been installed?" & vbCrLf & "Closing Down.")
            End
        End Try
        If FoundDevice Then
            ' Only a match reaches here with FoundDevice True; the result then depends solely on
            ' whether establishUSBConnection succeeds for that description and handle.
            If establishUSBConnection(deviceDescription, lngHandle) Then
                FoundDevice = True
            Else
                FoundDevice = False
            End If
        End If
        Return FoundDevice
    End Function
    ''' <summary>
    ''' True exactly when detectMachine finds and opens the device; lngHandle is left as
    ''' detectMachine set it.
    ''' </summary>
    Public Function eepromOpen(ByRef lngHandle As Integer) As Boolean
        eepromOpen = True
        If detectMachine(lngHandle) = False Then
            eepromOpen = False
        End If
    End Function
    ''' <summary>
    ''' Releases the handle obtained through eepromOpen; lngHandle itself keeps its old value.
    ''' </summary>
    Public Sub eepromClose(ByRef lngHandle As Integer)
        FT_Close(lngHandle)
    End Sub
    Public Function eepromSetSteering(ByRef lngHandle As Integer, ByRef allowEepromAccess As Boolean) As Boolean
        Dim sendVal As String = ""
        Dim lBuffer(256) As Byte
        ' The command word has 00100000 (0x20) as its high byte and a low byte built from 0 or 4,
        ' chosen by allowEepromAccess.
        Select Case allowEepromAccess
            Case False
                sendVal = "00100000" & padbin(8, Bin(0))
            Case True
                sendVal = "00100000" & padbin(8, Bin(4))
        End Select
        If sendToMicrochip(lngHandle, sendVal) = False Then
            eepromSetSteering = False
        Else
            Dim bytesRead As Integer
            Dim readByte As Boolean
            Dim strResult As String
            ' Keeps reading two-byte replies until a read returns no bytes or fails, adding each
            ' count to bytesRead; a failing status is shown in a message box.
            Do Until (readByte = True)
                Dim pcBytesReturned As Integer
                Dim result As Integer
                Dim theData As Object
                Dim iorb As Integer
                Dim reg As Integer
                result = FT_Read_Bytes(lngHandle, lBuffer(1), 2, pcBytesReturned)
                ' Status 4 is accepted alongside FT_OK, so such a read is handled like a
                ' successful one.
                If result = FT_OK Or result = 4 Then
                    If pcBytesReturned > 0 Then
                        Dim lowByte, highByte As Object
                        lowByte = lBuffer(1)
                        highByte = lBuffer(2)
                        ' The reply is little-endian, with lBuffer(1) as the low byte. For bytes
                        ' 0x15 and 0x70, theData is 0x15 + 256 * 0x70 = 0x7015, so iorb is 0x7000
                        ' and reg is 0x015.
                        theData = lowByte + (256 * highByte)
                        iorb = theData And &HF000
                        reg = theData And &HFFF
                        Select Case iorb
                            Case &H7000
                                Select Case reg
                                    Case &H10
                                    Case &H20
                                    Case &H30
                                End Select

                        End Select
                        eepromSetSteering = False
                    End If
                Else
                    MsgBox("Read: not successful due to an error (err code - " & result & ")")
                    readByte = True
                End If
                bytesRead = bytesRead + pcBytesReturned
                If readByte = True Then Exit Do
                If pcBytesReturned = 0 Then
                    readByte = True
                End If
            Loop
            ' Reached after any loop exit, so once the command is sent the function returns True
            ' whatever the replies were.
            eepromSetSteering = True
        End If
    End Function
    ''' <summary>
    ''' High byte 00110001 (0x31) carries the address as its low byte, and nothing is read back.
    ''' Callers follow this with eepromRead or eepromWrite, which carry no address of their own.
    ''' Addresses used in this module run from 0 to 205.
    ''' </summary>
    Public Function eepromSetAddress(ByRef lngHandle As Integer, ByRef Address As Int16) As Boolean
        Dim sendVal As String
        Dim lBuffer(256) As Byte
        sendVal = "00110001" & padbin(8, Bin(Address))
        If sendToMicrochip(lngHandle, sendVal) = False Then
            eepromSetAddress = False
        Else
            eepromSetAddress = True
        End If
    End Function
    ''' <summary>
    ''' Sends 0x20 with low byte 0x08 and makes exactly one read. It returns the low 12 bits of that
    ''' reply, -1 if the command could not be sent, or 0 when no reply bytes arrive, because reg
    ''' starts at 0.
    ''' </summary>
    Public Function firmwareVersion(ByRef lngHandle As Integer) As Integer
        Dim lBuffer(256) As Byte
        If sendToMicrochip(lngHandle, "0010000000001000") = False Then
            firmwareVersion = -1
        Else
            Dim readByte As Boolean
            Dim reg As Integer
            Do Until (readByte = True)
                Dim pcBytesReturned As Integer
                Dim result As Integer
                Dim theData As Object
                Dim iorb As Integer
                result = FT_Read_Bytes(lngHandle, lBuffer(1), 2, pcBytesReturned)
                If result = FT_OK Or result = 4 Then
                    If pcBytesReturned > 0 Then
                        Dim lowByte, highByte As Object
                        lowByte = lBuffer(1)
                        highByte = lBuffer(2)
                        theData = lowByte + (256 * highByte)
                        iorb = theData And &HF000
                        reg = theData And &HFFF
                        Select Case iorb
                            Case &H7000
                                Select Case reg
                                    Case &H10
                                    Case &H20
                                    Case &H30
                                End Select
                            Case Else
                        End Select
                        readByte = True
                    End If
                Else
                    readByte = True
                End If
                If readByte = True Then Exit Do
                If pcBytesReturned = 0 Then
                    readByte = True
                End If
            Loop
            ' Example: a reply word 0x7015 gives 21. The top four bits are not checked, so any
            ' reply code passes its low 12 bits through.
            firmwareVersion = reg
        End If
    End Function
    ''' <summary>
    ''' Returns the byte at the address last set by eepromSetAddress, as the Bin text of the reply's
    ''' low 12 bits, or "FAILED" if the command could not be sent. Like firmwareVersion, it makes a
    ''' single read.
    ''' </summary>
    Public Function eepromRead(ByRef lngHandle As Integer) As String
        eepromRead = Nothing
        Dim lBuffer(256) As Byte
        Dim readByte As Boolean = False
        Dim reg As Integer

        'Send command
        Dim sendVal As Object = "0011001000000000"
        If sendToMicrochip(lngHandle, sendVal) = False Then
            eepromRead = "FAILED"
        Else
            Do Until (readByte = True)
                Dim pcBytesReturned As Integer
                Dim result As Integer
                Dim theData As Object
                Dim iorb As Integer
                result = FT_Read_Bytes(lngHandle, lBuffer(1), 2, pcBytesReturned)
                If result = FT_OK Or result = 4 Then
                    If pcBytesReturned > 0 Then
                        Dim lowByte, highByte As Object
                        lowByte = lBuffer(1)
                        highByte = lBuffer(2)
                        theData = lowByte + (256 * highByte)
                        iorb = theData And &HF000
                        reg = theData And &HFFF
                        Select Case iorb
                            Case &H7000
                                Select Case reg
                                    Case &H10
                                    Case &H20
                                    Case &H30
                                End Select
                            Case Else
                        End Select
                        readByte = True
                    End If

                Else
                    readByte = True
                End If
                If readByte = True Then Exit Do
                If pcBytesReturned = 0 Then
                    readByte = True
                End If
            Loop
            eepromRead = Bin(reg)
        End If
    End Function

    ''' <summary>
    ''' Sends 0x33 with Value as the low byte and waits for one reply. Returns True when the reply
    ''' word is 0x7040, and False when the send fails or any other reply arrives. It stays True if
    ''' the read returns no bytes or a failing status.
    ''' </summary>
    Public Function eepromWrite(ByRef lngHandle As Integer, ByRef Value As Integer) As Boolean
        Dim iorb, reg As Integer
        Dim lBuffer(256) As Byte
        Dim sendVal As String = "00110011" & padbin(8, Bin(Value))
        If sendToMicrochip(lngHandle, sendVal) = False Then
            eepromWrite = False
        Else
            eepromWrite = True
            Dim readByte As Boolean = False
            Do Until (readByte = True)
                Dim pcBytesReturned As Integer
                Dim result As Integer
                Dim theData As Object

                result = FT_Read_Bytes(lngHandle, lBuffer(1), 2, pcBytesReturned)
                If result = FT_OK Or result = 4 Then
                    If pcBytesReturned > 0 Then
                        Dim lowByte, highByte As Object
                        lowByte = lBuffer(1)
                        highByte = lBuffer(2)
                        theData = lowByte + (256 * highByte)
                        iorb = theData And &HF000
                        reg = theData And &HFFF

                        Select Case iorb
                            Case &H7000
                                Select Case reg
                                    Case &H10
                                    Case &H20
                                    Case &H30
                                    Case &H40
                                        eepromWrite = True
                                        Exit Do
                                End Select
                            Case Else
                        End Select
                        ' Any reply other than 0x7040 falls through to here, and the check below
                        ' then leaves the loop.
                        eepromWrite = False
                    End If
                Else
                    readByte = True
                End If

                If readByte = True Or eepromWrite = False Then Exit Do


                If pcBytesReturned = 0 Then
                    readByte = True
                End If
            Loop
        End If

    End Function
    ''' <summary>
    ''' Splits the 16-digit string into two 8-digit groups, each turned into a character by BinToDec
    ''' and Chr, and writes the second group first. For "0011000100000101", the character for
    ''' 00000101 goes out before the one for 00110001.
    ''' </summary>
    Private Function sendToMicrochip(ByRef lngHandle As Integer, ByVal Value As String) As Boolean
        Dim bytesToSend As Object
        Dim Send As Object
        Dim Value1, Value2 As String
        Value1 = Mid(Value, 9, 8)
        Value1 = Chr(BinToDec(Value1))
        Value2 = Mid(Value, 1, 8)
        Send = Value1 & Chr(BinToDec(Value2))
        bytesToSend = 2
        ' bytesToSend is both the count requested and the variable that receives the count
        ' written; only the returned status decides the result.
        If FT_Write(lngHandle, Send, bytesToSend, bytesToSend) <> FT_OK Then
            sendToMicrochip = False
            Exit Function
        End If
        sendToMicrochip = True
    End Function
#Region "Set/Read Device Settings"
    ''' <summary>
    ''' Address i holds character i+1 of the text, so addresses 0 to 3 take its first four
    ''' characters. Text shorter than four characters makes Asc raise an ArgumentException on the
    ''' empty Mid result.
    ''' </summary>
    Public Sub writeEepromFirmwareVersion(ByRef lngHandle As Integer, ByRef firmwareVersion As String)
        Dim toWrite As Boolean
        For i As Int16 = 0 To 3
            toWrite = eepromSetAddress(lngHandle, i)
            toWrite = eepromWrite(lngHandle, Asc(Mid(firmwareVersion, i + 1, 1)))
        Next
    End Sub
    ''' <summary>
    ''' Reads addresses 0 to 3 in the same order writeEepromFirmwareVersion writes them, so the
    ''' result is exactly four characters, zero bytes included.
    ''' </summary>
    Public Function readEepromFirmwareVersion(ByRef lngHandle As Integer) As String
        Dim toRead As Boolean
        Dim firmwareVersion As String = ""
        For i As Int16 = 0 To 3
            toRead = eepromSetAddress(lngHandle, i)
            firmwareVersion &= Chr(BinToDec(eepromRead(lngHandle)))
        Next
        Return firmwareVersion
    End Function
    ''' <summary>
    ''' Name character k goes to address k+4 across addresses 5 to 31, so at most 27 characters are
    ''' stored and the rest are zero. Example: "AB" puts 65 and 66 at addresses 5 and 6 and zero at
    ''' 7 to 31.
    ''' </summary>
    Public Sub writeDeviceName(ByRef lngHandle As Integer, ByRef DeviceName As String)
        Dim toWrite As Boolean
        For i As Int16 = 5 To 31
            toWrite = eepromSetAddress(lngHandle, i)
            If Len(DeviceName) < i - 4 Then
                toWrite = eepromWrite(lngHandle, 0)
            Else
                toWrite = eepromWrite(lngHandle, Asc(Mid(DeviceName, i - 4, 1)))
            End If
        Next
    End Sub
    Public Function readDeviceName(ByRef lngHandle As Integer) As String
        Dim toRead As Boolean
        Dim DeviceName As String = ""
        Dim tmp As String
        For i As Int16 = 5 To 31
            toRead = eepromSetAddress(lngHandle, i)
            tmp = BinToDec(eepromRead(lngHandle))
            ' Reading stops at the first byte equal to 0 or 255 and leaves it out, so the zero
            ' padding from writeDeviceName ends the name. tmp holds the BinToDec result and is
            ' compared as a number.
            If tmp = 0 Or tmp = 255 Then
                Exit For
            End If
            DeviceName &= Chr(tmp)
        Next
        Return DeviceName
    End Function
    ''' <summary>
    ''' Eight characters at addresses 33 to 40; the text needs at least eight characters, or Asc
    ''' fails on an empty Mid result.
    ''' </summary>
    Public Sub writeManufacturedDate(ByRef lngHandle As Integer, ByRef manufacturedDate As String)
        Dim toWrite As Boolean
        For i As Int16 = 33 To 40
            toWrite = eepromSetAddress(lngHandle, i)
            toWrite = eepromWrite(lngHandle, Asc(Mid(manufacturedDate, i - 32, 1)))
        Next
    End Sub
    Public Function readManufacturedDate(ByRef lngHandle As Integer) As String
        Dim toRead As Boolean
        Dim manufacturedDate As String = ""
        For i As Int16 = 33 To 40
            toRead = eepromSetAddress(lngHandle, i)
            manufacturedDate &= Chr(BinToDec(eepromRead(lngHandle)))
        Next
        Return manufacturedDate
    End Function
    ''' <summary>
    ''' Two bytes at addresses 48 and 49, combined by eepromReadValue into a 16-bit word; nothing
    ''' here writes them.
    ''' </summary>
    Public Function readCO2CalibrationResult(ByRef lngHandle As Integer) As Integer
        Return eepromReadValue(lngHandle, 48, False)
    End Function
    ''' <summary>
    ''' Same two-byte word layout as the other eepromWriteValue calls, using addresses 50 and 51.
    ''' </summary>
    Public Sub writeCO2CalibMethod(ByRef lngHandle As Integer, ByRef Baro As Double)
        eepromWriteValue(lngHandle, 50, False, Baro)
    End Sub
    Public Function readCO2CalibMethod(ByRef lngHandle As Integer) As Int16
        Return eepromReadValue(lngHandle, 50, False)
    End Function
    ''' <summary>
    ''' Twelve characters at addresses 128 to 139, with character k at address k+127; shorter text
    ''' makes Asc fail.
    ''' </summary>
    Public Sub writeDeviceSerialNumber(ByRef lngHandle As Integer, ByRef SerialNumber As String)
        Dim toWrite As Boolean
        For i As Int16 = 128 To 139
            toWrite = eepromSetAddress(lngHandle, i)
            toWrite = eepromWrite(lngHandle, Asc(Mid(SerialNumber, i - 127, 1)))
        Next
    End Sub
    Public Function readDeviceSerialNumber(ByRef lngHandle As Integer) As String
        Dim toRead As Boolean
        Dim SerialNumber As String = ""
        For i As Int16 = 128 To 139
            toRead = eepromSetAddress(lngHandle, i)
            SerialNumber &= Chr(BinToDec(eepromRead(lngHandle)))
        Next
        Return SerialNumber
    End Function
    ''' <summary>
    ''' Eight characters at addresses 140 to 147, read back by readLMCDate in the same order.
    ''' </summary>
    Public Sub writeLMCDate(ByRef lngHandle As Integer, ByRef LMCDate As String)
        Dim toWrite As Boolean
        For i As Int16 = 140 To 147
            toWrite = eepromSetAddress(lngHandle, i)
            toWrite = eepromWrite(lngHandle, Asc(Mid(LMCDate, i - 139, 1)))
        Next
    End Sub
    Public Function readLMCDate(ByRef lngHandle As Integer) As String
        Dim toRead As Boolean
        Dim LmcDate As String = ""
        For i As Int16 = 140 To 147
            toRead = eepromSetAddress(lngHandle, i)
            LmcDate &= Chr(BinToDec(eepromRead(lngHandle)))
        Next
        Return LmcDate
    End Function
    Public Sub writeLMCBaro(ByRef lngHandle As Integer, ByRef Baro As Double)
        eepromWriteValue(lngHandle, 148, False, Baro)
    End Sub
    ''' <summary>
    ''' Like every two-byte reader below, it returns Int16. A stored word above 32767 therefore
    ''' raises an OverflowException when the Double from eepromReadValue is converted.
    ''' </summary>
    Public Function readLMCBaro(ByRef lngHandle As Integer) As Int16
        Return eepromReadValue(lngHandle, 148, False)
    End Function
    Public Sub writeLMCTemp(ByRef lngHandle As Integer, ByRef Temp As Double)
        eepromWriteValue(lngHandle, 150, False, Temp)
    End Sub
    Public Function readLMCTemp(ByRef lngHandle As Integer) As Int16
        Return eepromReadValue(lngHandle, 150, False)
    End Function
    Public Sub writeLMCHumid(ByRef lngHandle As Integer, ByRef Humid As Double)
        eepromWriteValue(lngHandle, 152, False, Humid)
    End Sub
    Public Function readLMCHumid(ByRef lngHandle As Integer) As Int16
        Return eepromReadValue(lngHandle, 152, False)
    End Function
    ''' <summary>
    ''' Twenty-two characters at addresses 154 to 175, zero padded past the end of the text, as
    ''' writeDeviceName does.
    ''' </summary>
    Public Sub writeLMCPerson(ByRef lngHandle As Integer, ByRef PersonName As String)
        Dim toWrite As Boolean
        For i As Int16 = 154 To 175
            toWrite = eepromSetAddress(lngHandle, i)
            If Len(PersonName) < i - 153 Then
                toWrite = eepromWrite(lngHandle, 0)
            Else
                toWrite = eepromWrite(lngHandle, Asc(Mid(PersonName, i - 153, 1)))
            End If
        Next
    End Sub
    ''' <summary>
    ''' Unlike readDeviceName, this does not stop at zero bytes, so a short name comes back padded
    ''' with Chr(0) to 22 characters.
    ''' </summary>
    Public Function readLMCPerson(ByRef lngHandle As Integer) As String
        Dim toRead As Boolean
        Dim LmcPerson As String = ""
        For i As Int16 = 154 To 175
            toRead = eepromSetAddress(lngHandle, i)
            LmcPerson &= Chr(BinToDec(eepromRead(lngHandle)))
        Next
        Return LmcPerson
    End Function
    ''' <summary>
    ''' Eight characters at addresses 176 to 183; readLCCDate and readLCCDateAsDate read the same
    ''' bytes.
    ''' </summary>
    Public Sub writeLCCDate(ByRef lngHandle As Integer, ByRef LCCDate As String)
        Dim toWrite As Boolean
        For i As Int16 = 176 To 183
            toWrite = eepromSetAddress(lngHandle, i)
            toWrite = eepromWrite(lngHandle, Asc(Mid(LCCDate, i - 175, 1)))
        Next
    End Sub
    Public Function readLCCDate(ByRef lngHandle As Integer) As String
        Dim toRead As Boolean
        Dim LccDate As String = ""
        For i As Int16 = 176 To 183
            toRead = eepromSetAddress(lngHandle, i)
            LccDate &= Chr(BinToDec(eepromRead(lngHandle)))
        Next
        Return LccDate
    End Function
    ''' <summary>
    ''' Parses the eight characters as two day digits, two month digits and four year digits, in
    ''' that order. Val turns non-digit text into 0 or a partial number, and an out-of-range day,
    ''' month or year makes the Date constructor throw.
    ''' </summary>
    Public Function readLCCDateAsDate(ByRef lngHandle As Integer) As Date
        Dim toRead As Boolean
        Dim LccDate As String = ""
        For i As Int16 = 176 To 183
            toRead = eepromSetAddress(lngHandle, i)
            LccDate &= Chr(BinToDec(eepromRead(lngHandle)))
        Next
        Dim d, m, y As Int16
        y = Val(LccDate.Substring(4, 4))
        m = Val(LccDate.Substring(2, 2))
        d = Val(LccDate.Substring(0, 2))
        Return New Date(y, m, d)
    End Function
    Public Sub writeLCCBaro(ByRef lngHandle As Integer, ByRef Baro As Double)
        eepromWriteValue(lngHandle, 184, False, Baro)
    End Sub
    Public Function readLCCBaro(ByRef lngHandle As Integer) As Int16
        Return eepromReadValue(lngHandle, 184, False)
    End Function
    Public Sub writeLCCTemp(ByRef lngHandle As Integer, ByRef Temp As Double)
        eepromWriteValue(lngHandle, 186, False, Temp)
    End Sub
    Public Function readLCCTemp(ByRef lngHandle As Integer) As Int16
        Return eepromReadValue(lngHandle, 186, False)
    End Function
    Public Sub writeLCCHumid(ByRef lngHandle As Integer, ByRef Humid As Double)
        eepromWriteValue(lngHandle, 188, False, Humid)
    End Sub
    Public Function readLCCHumid(ByRef lngHandle As Integer) As Int16
        Return eepromReadValue(lngHandle, 188, False)
    End Function
    Public Sub writeHighPumpSpeed(ByRef lngHandle As Integer, ByRef pumpSpeed As Double)
        eepromWriteValue(lngHandle, 190, False, pumpSpeed)
    End Sub
    Public Function readHighPumpSpeed(ByRef lngHandle As Integer) As Int16
        Return eepromReadValue(lngHandle, 190, False)
    End Function
    Public Sub writeLowPumpSpeed(ByRef lngHandle As Integer, ByRef pumpSpeed As Double)
        eepromWriteValue(lngHandle, 192, False, pumpSpeed)
    End Sub
    Public Function readLowPumpSpeed(ByRef lngHandle As Integer) As Int16
        Return eepromReadValue(lngHandle, 192, False)
    End Function
    ''' <summary>
    ''' The flow constant and the two correction factors use the four-byte layout, at addresses 194
    ''' to 197, 198 to 201 and 202 to 205.
    ''' </summary>
    Public Sub writeFlowConst(ByRef lngHandle As Integer, ByRef FlowConst As Double)
        eepromWriteValue(lngHandle, 194, True, FlowConst)
    End Sub
    Public Function readFlowConst(ByRef lngHandle As Integer) As Double
        Return eepromReadValue(lngHandle, 194, True)
    End Function
    Public Sub writeO2CorrectionFactor(ByRef lngHandle As Integer, ByRef CorrectionFactor As Double)
        eepromWriteValue(lngHandle, 198, True, CorrectionFactor)
    End Sub
    Public Function readO2CorrectionFactor(ByRef lngHandle As Integer) As Double
        Return eepromReadValue(lngHandle, 198, True)
    End Function
    Public Sub writeCO2CorrectionFactor(ByRef lngHandle As Integer, ByRef CorrectionFactor As Double)
        eepromWriteValue(lngHandle, 202, True, CorrectionFactor)
    End Sub
    Public Function readCO2CorrectionFactor(ByRef lngHandle As Integer) As Double
        Return eepromReadValue(lngHandle, 202, True)
    End Function

    ''' <summary>
    ''' fp32Bit picks one of two layouts. The four-byte layout rounds Value to five decimals,
    ''' converts it with ConvertDecToBin and writes digits 1-8, 9-16, 17-24 and 25-32 to
    ''' startAddress through startAddress+3. The two-byte layout writes the 16-digit padded Bin form
    ''' as two bytes.
    ''' </summary>
    Public Function eepromWriteValue(ByRef lngHandle As Integer, ByRef startAddress As Int16, ByRef fp32Bit As Boolean, ByRef Value As Double) As Boolean
        Dim fpStr As String
        Dim toWrite As Boolean
        If fp32Bit = True Then
            fpStr = ConvertDecToBin(Math.Round(Value, 5))
            toWrite = eepromSetAddress(lngHandle, startAddress)
            toWrite = eepromWrite(lngHandle, BinToDec(Mid(fpStr, 1, 8)))
            toWrite = eepromSetAddress(lngHandle, startAddress + 1)
            toWrite = eepromWrite(lngHandle, BinToDec(Mid(fpStr, 9, 8)))
            toWrite = eepromSetAddress(lngHandle, startAddress + 2)
            toWrite = eepromWrite(lngHandle, BinToDec(Mid(fpStr, 17, 8)))
            toWrite = eepromSetAddress(lngHandle, startAddress + 3)
            toWrite = eepromWrite(lngHandle, BinToDec(Mid(fpStr, 25, 8)))
            Exit Function
        End If
        Dim dVal1, dVal2 As Integer
        ' The first eight digits become the byte at startAddress, which eepromReadValue weights by
        ' 256, so they are the more significant byte.
        dVal1 = BinToDec(Mid(padbin(16, Bin(Value)), 1, 8))
        dVal2 = BinToDec(Mid(padbin(16, Bin(Value)), 9, 8))
        toWrite = eepromSetAddress(lngHandle, startAddress)
        toWrite = eepromWrite(lngHandle, dVal1)
        toWrite = eepromSetAddress(lngHandle, startAddress + 1)
        toWrite = eepromWrite(lngHandle, dVal2)
    End Function
    ''' <summary>
    ''' Reverses eepromWriteValue. Each byte's text is padded to eight digits so the four bytes join
    ''' into one 32-digit string. That string goes to ConvertBinToDec as the first digit, digits 2
    ''' to 9 and digits 10 to 30, and the result is rounded to five decimals.
    ''' </summary>
    Public Function eepromReadValue(ByRef lngHandle As Integer, ByRef startAddress As Int16, ByRef fp32Bit As Boolean) As Double
        Dim fpStr As String
        Dim V1, V2 As Object
        Dim Toread As Boolean

        If fp32Bit = True Then
            Toread = eepromSetAddress(lngHandle, startAddress)
            fpStr = padbin(8, eepromRead(lngHandle))
            Toread = eepromSetAddress(lngHandle, startAddress + 1)
            fpStr &= padbin(8, eepromRead(lngHandle))
            Toread = eepromSetAddress(lngHandle, startAddress + 2)
            fpStr &= padbin(8, eepromRead(lngHandle))
            Toread = eepromSetAddress(lngHandle, startAddress + 3)
            fpStr &= padbin(8, eepromRead(lngHandle))
            eepromReadValue = Math.Round(CDbl(ConvertBinToDec(Mid(fpStr, 1, 1), Mid(fpStr, 2, 8), Mid(fpStr, 10, 21))), 5)
            Exit Function
        End If

        Toread = eepromSetAddress(lngHandle, startAddress)
        V1 = BinToDec(eepromRead(lngHandle))
        Toread = eepromSetAddress(lngHandle, startAddress + 1)
        V2 = BinToDec(eepromRead(lngHandle))
        ' The byte at startAddress is the high byte: values 1 and 44 give 44 + 256 * 1 = 300.
        eepromReadValue = V2 + (256 * V1)
    End Function
    ''' <summary>
    ''' Prefixes &amp;H so Val reads the text as hexadecimal; for example "1F" gives 31.
    ''' </summary>
    Public Function HexToDec(ByRef Value As String) As Int16
        Dim tmpStr As String
        tmpStr = Value
        Dim ret As Integer
        ret = Val("&H" & tmpStr)
        HexToDec = ret
    End Function
#End Region

End Module
