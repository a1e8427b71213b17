' Drives the device over the FT_ USB driver calls: establishUSBConnection opens and configures the
' handle, then each command function sends a two-byte frame built from a 4-bit command code and a
' 12-bit argument and reports whether FT_Write returned 0. Callers share the handle through the
' ByRef lngHandle argument, so the connection must be established before any command is sent. The
' two stop commands also purge the driver's buffers after writing. The last three functions turn
' raw sensor readings into temperature, humidity and pressure with linear or quadratic formulas.
Imports System.IO.Ports
Imports System
Module modZenlerex

#Region "USB Connection Subroutines"

    Public Function establishUSBConnection(ByRef machineID As String, ByRef lngHandle As Integer) As Boolean

        Dim lngEventStatus As Integer
        Dim lngRx As Integer
        Dim lngTx As Integer
        Dim lngStatus As Integer

        establishUSBConnection = False

        ' A nonzero status from FT_GetStatus means the handle is not usable, so only then is the
        ' device opened and configured; a handle that already answers skips all setup and the
        ' function returns True.
        If FT_GetStatus(lngHandle, lngRx, lngTx, lngEventStatus) <> 0 Then
            ' On success FT_OpenEx writes the new handle back into lngHandle, which the caller
            ' keeps for every later command.
            lngStatus = FT_OpenEx(machineID, FT_OPEN_BY_DESCRIPTION, lngHandle)
            'Open by description: machineID is the description listed in combMachines
            If (lngStatus <> 0) Then
                MsgBox("Error opening connection to ZenleRex Machine.  Error Code: " + lngStatus.ToString)
                establishUSBConnection = False
                Exit Function
            End If

            ' Each setup step after the open closes the handle before returning False, so a failed
            ' configuration does not leave a half-configured port open.
            lngStatus = FT_SetBaudRate(lngHandle, ZenlerexBaudRate)
            If (lngStatus <> 0) Then
                MsgBox("Error setting baud rate.  Error Code: " + lngStatus.ToString)
                FT_Close(lngHandle)
                establishUSBConnection = False
                Exit Function
            End If

            ' Sets 8 data bits, one stop bit and no parity; the next calls turn off flow control
            ' and set 300 ms read and write timeouts.
            lngStatus = FT_SetDataCharacteristics(lngHandle, 8, 0, 0)
            If (lngStatus <> 0) Then
                MsgBox("Error configuring Zenlerex connection.  Error Code: " + lngStatus.ToString)
                FT_Close(lngHandle)
                establishUSBConnection = False
                Exit Function
            End If

            lngStatus = FT_SetFlowControl(lngHandle, 0, 0, 0)
            If (lngStatus <> 0) Then
                MsgBox("Error configuring Zenlerex connection.  Error Code: " + lngStatus.ToString)
                FT_Close(lngHandle)
                establishUSBConnection = False
                Exit Function
            End If

            lngStatus = FT_SetTimeouts(lngHandle, 300, 300)
            If (lngStatus <> 0) Then
                MsgBox("Error configuring Zenlerex connection.  Error Code: " + lngStatus.ToString)
                FT_Close(lngHandle)
                establishUSBConnection = False
                Exit Function
            End If
        End If

        establishUSBConnection = True

    End Function

    Public Function stopZenlerexTransmission(ByRef lngHandle As Integer) As Boolean

        Dim numWritten As Integer

        Dim dataString As String
        Dim dataString_complete As String

        ' The 4-character command code and 12-character argument make a 16-character bit string;
        ' characters 9-16 become the first byte sent and 1-8 the second, so the low byte goes out
        ' before the high byte. Code 0010 with argument 0 stops transmission.
        dataString_complete = padbin(4, "0010") + padbin(12, Bin(0))

        'Convert the string into a char.
        dataString = Chr(BinToDec(Mid(dataString_complete, 9, 8))) + Chr(BinToDec(Mid(dataString_complete, 1, 8)))

        ' numWritten asks for two bytes and also receives the count actually written; only
        ' FT_Write's status decides the result.
        numWritten = 2
        If (FT_Write(lngHandle, dataString, numWritten, numWritten) = 0) Then
            stopZenlerexTransmission = True
        Else
            stopZenlerexTransmission = False
        End If

        ' Purging runs whether or not the write succeeded and its status is ignored; mask 2 clears
        ' the transmit buffer and 1 the receive buffer, dropping readings queued before the stop.
        FT_Purge(lngHandle, 2) 'Purge the incoming and outgoing ports
        FT_Purge(lngHandle, 1)
    End Function

    Public Function startZenlerexTransmission(ByRef lngHandle As Integer) As Boolean

        Dim numWritten As Integer

        Dim dataString As String
        Dim dataString_complete As String

        ' Same frame as the stop command but with argument 1; nothing is purged here, so incoming
        ' data can be read straight after.
        dataString_complete = padbin(4, "0010") + padbin(12, Bin(1))

        'Convert the string into a char.
        dataString = Chr(BinToDec(Mid(dataString_complete, 9, 8))) + Chr(BinToDec(Mid(dataString_complete, 1, 8)))

        numWritten = 2
        If (FT_Write(lngHandle, dataString, numWritten, numWritten) = 0) Then
            startZenlerexTransmission = True
        Else
            startZenlerexTransmission = False
        End If
    End Function

    Public Function stopZenlerexTransmissionTestMode(ByRef lngHandle As Integer) As Boolean

        Dim lngStatus As Integer
        Dim numWritten As Integer
        Dim dataString As String
        Dim dataString_complete As String

        ' Test mode uses argument 16 to stop and 17 to start, differing from the normal commands
        ' only in the bit worth 16.
        dataString_complete = padbin(4, "0010") + padbin(12, Bin(16))
        'Convert the string into a char.
        dataString = Chr(BinToDec(Mid(dataString_complete, 9, 8))) + Chr(BinToDec(Mid(dataString_complete, 1, 8)))

        numWritten = 2
        If (FT_Write(lngHandle, dataString, numWritten, numWritten) <> 0) Then
            stopZenlerexTransmissionTestMode = False
        Else
            stopZenlerexTransmissionTestMode = True
        End If

        lngStatus = FT_Purge(lngHandle, 2) 'Purge the incoming and outgoing ports
        lngStatus = FT_Purge(lngHandle, 1)
    End Function

    Public Function startZenlerexTransmissionTestMode(ByRef lngHandle As Integer) As Boolean

        Dim numWritten As Integer

        Dim dataString As String
        Dim dataString_complete As String

        dataString_complete = padbin(4, "0010") + padbin(12, Bin(17))

        'Convert the string into a char.
        dataString = Chr(BinToDec(Mid(dataString_complete, 9, 8))) + Chr(BinToDec(Mid(dataString_complete, 1, 8)))

        numWritten = 2
        If (FT_Write(lngHandle, dataString, numWritten, numWritten) = 0) Then
            startZenlerexTransmissionTestMode = True
        Else
            startZenlerexTransmissionTestMode = False
        End If
    End Function

    Public Function setZenlerexPumpSpeed(ByVal pumpSpeed As Short, ByRef lngHandle As Integer) As Boolean

        Dim numWritten As Integer

        Dim dataString As String
        Dim dataString_complete As String

        ' Code 0001 carries the speed in the 12-bit argument; for 1000 (hex 3E8) the full word is
        ' hex 13E8, so bytes 232 then 19 are sent.
        dataString_complete = padbin(4, "0001") + padbin(12, Bin(pumpSpeed))
        dataString = Chr(BinToDec(Mid(dataString_complete, 9, 8))) + Chr(BinToDec(Mid(dataString_complete, 1, 8)))

        numWritten = 2
        If (FT_Write(lngHandle, dataString, numWritten, numWritten) = 0) Then
            setZenlerexPumpSpeed = True
        Else
            setZenlerexPumpSpeed = False
        End If
    End Function

    Public Function zeroCO2InNitrogen(ByRef lngHandle As Integer) As Boolean
        '"100% Nitrogen, not 0% Oxegen..."

        Dim dataString
        Dim dataString_complete
        Dim numToWrite

        ' The zero commands share code 0010 and each sets a single argument bit: 00100000 here,
        ' 01000000 for air, 10000000 for four percent and 00010000 for five percent. Unlike the
        ' stop commands they do not purge the buffers afterwards.
        dataString_complete = padbin(4, "0010") + padbin(12, "00100000")
        dataString = Chr(BinToDec(Mid(dataString_complete, 9, 8))) + Chr(BinToDec(Mid(dataString_complete, 1, 8)))

        numToWrite = 2
        If (FT_Write(lngHandle, dataString, numToWrite, numToWrite) <> 0) Then
            zeroCO2InNitrogen = False
        Else
            zeroCO2InNitrogen = True
        End If

    End Function

    Public Function zeroCO2InAir(ByRef lngHandle As Integer) As Boolean

        Dim dataString
        Dim dataString_complete
        Dim numToWrite

        dataString_complete = padbin(4, "0010") + padbin(12, "01000000")
        dataString = Chr(BinToDec(Mid(dataString_complete, 9, 8))) + Chr(BinToDec(Mid(dataString_complete, 1, 8)))

        numToWrite = 2
        If (FT_Write(lngHandle, dataString, numToWrite, numToWrite) <> 0) Then
            zeroCO2InAir = False
        Else
            zeroCO2InAir = True
        End If

    End Function

    Public Function zeroCO2InFourPercent(ByRef lngHandle As Integer) As Boolean

        Dim dataString
        Dim dataString_complete
        Dim numToWrite

        dataString_complete = padbin(4, "0010") + padbin(12, "10000000")
        dataString = Chr(BinToDec(Mid(dataString_complete, 9, 8))) + Chr(BinToDec(Mid(dataString_complete, 1, 8)))

        numToWrite = 2
        If (FT_Write(lngHandle, dataString, numToWrite, numToWrite) <> 0) Then
            zeroCO2InFourPercent = False
        Else
            zeroCO2InFourPercent = True
        End If

    End Function

    Public Function zeroCO2InFivePercent(ByRef lngHandle As Integer) As Boolean

        Dim dataString
        Dim dataString_complete
        Dim numToWrite

        dataString_complete = padbin(4, "0010") + padbin(12, "00010000")
        dataString = Chr(BinToDec(Mid(dataString_complete, 9, 8))) + Chr(BinToDec(Mid(dataString_complete, 1, 8)))

        numToWrite = 2
        If (FT_Write(lngHandle, dataString, numToWrite, numToWrite) <> 0) Then
            zeroCO2InFivePercent = False
        Else
            zeroCO2InFivePercent = True
        End If

    End Function
#End Region

    Public Function SHT15TempRawToDegrees(ByVal raw As Integer) As Double
        ' Linear scale of 0.01 per count; raw 6000 gives -40.1 + 60 = 19.9 degrees.
        Return (-40.1 + (0.01 * raw)) '5v
    End Function

    Public Function SHT15TempHumidityToPercent(ByVal raw As Integer) As Double
        ' Quadratic fit; raw 1000 gives -2.0468 + 36.7 - 1.5955 = 33.06 percent.
        Return (-2.0468 + (0.0367 * raw) + (-0.0000015955 * raw * raw)) '12bit
    End Function

    Public Function pressureRawToMMHg(ByVal raw As Integer) As Double
        ' Raw 1500 gives (0.6 + 0.095) / 0.009 * 10 = 772.2 mmHg, close to the 760 used as
        ' AmbientPressure.
        Return (((2 * raw / 5000 + 0.095) / 0.009) * 10)
    End Function

End Module
