' Stand-in for the FTDI D2XX driver (FTD2XX.DLL) and the ZENLEREX device behind it.
' Neither the driver nor the device can be had here, so these functions simulate the one
' ZENLEREX device the program talks to: an FTDI chip described "ZENLEREX", the device's
' 256-byte EEPROM (seeded below), its command words and its replies. While streaming it sends
' 300 frames a second (CO2, O2, flow, barometer, temperature and humidity words), paced by the
' clock, from a plain text input file: the file named by the environment variable
' ZENLEREX_DEVICE_FILE, else zenlerex-device.txt beside the program. The device is attached
' exactly when that file exists and can be read.
'
' Input file: whitespace-separated, "#" starts a comment. "[name] hold" or "[name] loop" starts
' a section; each row is "t co2 o2 flow baro temp humidity": t in seconds from the
' start-transmission command, then the six raw 12-bit readings. Readings are interpolated
' linearly between rows; after the last row a hold section keeps the last row and a loop
' section starts again from its first row. Each start-transmission command plays the next
' section, wrapping to the first after the last. The file is read again when it changes, and
' then plays from its first section; another file counts as another device plugged in, so a
' handle still open on the previous one is dropped.
Imports System.IO
Imports System.Runtime.CompilerServices

Module modFTDICHIP

    Public Const FT_OK As Integer = 0
    Public Const FTDI_OK As Integer = 0
    Public Const FT_IO_ERROR As Integer = 4
    Public Const FT_LIST_NUMBER_ONLY As Integer = &H80000000
    Public Const FT_LIST_BY_INDEX As Integer = &H40000000
    Public Const FT_OPEN_BY_DESCRIPTION As Integer = 2
    Public Const FT_PURGE_RX As Integer = 1

    Private Const FT_INVALID_HANDLE As Integer = 1
    Private Const FT_DEVICE_NOT_FOUND As Integer = 2
    Private Const FT_DEVICE_NOT_OPENED As Integer = 3

    Private Const DeviceDescription As String = "ZENLEREX"
    Private Const FirmwareNumber As Integer = 100
    Private Const FramesPerSecond As Integer = 300

    Private Class DeviceSection
        Public Looping As Boolean
        Public Rows As New List(Of Double())
    End Class

    Private openHandle As Integer
    Private nextHandle As Integer = 1
    Private eeprom() As Byte = SeedEeprom()
    Private eepromAddress As Integer
    Private mode As Integer
    Private pumpSpeed As Integer
    Private readTimeout As Integer = 300
    Private rxQueue As New Queue(Of Byte)
    Private txLowByte As Integer = -1
    Private lastCO2 As Integer

    Private inputPath As String
    Private inputStamp As String
    Private sections As New List(Of DeviceSection)
    Private sectionCursor As Integer = -1
    Private playing As DeviceSection
    Private clock As New Stopwatch
    Private nextFrame As Long

#Region "Driver functions"

    Public Function FT_GetNumDevices(ByRef numDevs As Integer, ByVal serialBuffer As String, ByVal flags As Integer) As Integer
        Try
            numDevs = If(DevicePresent(), 1, 0)
            Return FT_OK
        Catch
            Return FT_IO_ERROR
        End Try
    End Function

    Public Function FT_ListDevices(ByVal index As Integer, ByVal buffer As Byte(), ByVal flags As Integer) As Integer
        Try
            If index <> 0 OrElse Not DevicePresent() Then Return FT_DEVICE_NOT_FOUND
            Dim text() As Byte = System.Text.Encoding.ASCII.GetBytes(DeviceDescription)
            Array.Copy(text, buffer, Math.Min(text.Length, buffer.Length - 1))
            buffer(Math.Min(text.Length, buffer.Length - 1)) = 0
            Return FT_OK
        Catch
            Return FT_IO_ERROR
        End Try
    End Function

    Public Function FT_Open(ByVal index As Integer, ByRef handle As Integer) As Integer
        Try
            If index <> 0 OrElse Not DevicePresent() Then Return FT_DEVICE_NOT_FOUND
            Return OpenDevice(handle)
        Catch
            Return FT_IO_ERROR
        End Try
    End Function

    Public Function FT_OpenEx(ByVal arg As String, ByVal flags As Integer, ByRef handle As Integer) As Integer
        Try
            Dim name As String = If(arg, "")
            If name.IndexOf(Chr(0)) >= 0 Then name = name.Substring(0, name.IndexOf(Chr(0)))
            If flags <> FT_OPEN_BY_DESCRIPTION OrElse name <> DeviceDescription OrElse Not DevicePresent() Then Return FT_DEVICE_NOT_FOUND
            Return OpenDevice(handle)
        Catch
            Return FT_IO_ERROR
        End Try
    End Function

    Public Function FT_Close(ByVal handle As Integer) As Integer
        If Not IsOpen(handle) Then Return FT_INVALID_HANDLE
        openHandle = 0
        rxQueue.Clear()
        Return FT_OK
    End Function

    Public Function FT_CyclePort(ByVal handle As Integer) As Integer
        Return If(IsOpen(handle), FT_OK, FT_INVALID_HANDLE)
    End Function

    Public Function FT_GetStatus(ByVal handle As Integer, ByRef rxBytes As Integer, ByRef txBytes As Integer, ByRef eventStatus As Integer) As Integer
        Try
            If Not IsOpen(handle) Then Return FT_INVALID_HANDLE
            GenerateFrames()
            rxBytes = rxQueue.Count
            txBytes = 0
            eventStatus = 0
            Return FT_OK
        Catch
            Return FT_IO_ERROR
        End Try
    End Function

    Public Function FT_SetBaudRate(ByVal handle As Integer, ByVal baudRate As Integer) As Integer
        Return If(IsOpen(handle), FT_OK, FT_INVALID_HANDLE)
    End Function

    Public Function FT_SetDataCharacteristics(ByVal handle As Integer, ByVal wordLength As Byte, ByVal stopBits As Byte, ByVal parity As Byte) As Integer
        Return If(IsOpen(handle), FT_OK, FT_INVALID_HANDLE)
    End Function

    Public Function FT_SetFlowControl(ByVal handle As Integer, ByVal flowControl As Integer, ByVal xon As Byte, ByVal xoff As Byte) As Integer
        Return If(IsOpen(handle), FT_OK, FT_INVALID_HANDLE)
    End Function

    Public Function FT_SetTimeouts(ByVal handle As Integer, ByVal readTimeoutMs As Integer, ByVal writeTimeoutMs As Integer) As Integer
        If Not IsOpen(handle) Then Return FT_INVALID_HANDLE
        readTimeout = readTimeoutMs
        Return FT_OK
    End Function

    Public Function FT_Purge(ByVal handle As Integer, ByVal mask As Integer) As Integer
        If Not IsOpen(handle) Then Return FT_INVALID_HANDLE
        If (mask And FT_PURGE_RX) <> 0 Then
            rxQueue.Clear()
            SkipDueFrames()
        End If
        Return FT_OK
    End Function

    ''' <summary>
    ''' Each character of buffer is one byte, as the callers build it with Chr; Asc gives the byte
    ''' back for all values 0 to 255 (AscW would not, for 128 to 159). Bytes pair into command
    ''' words, low byte first.
    ''' </summary>
    Public Function FT_Write(ByVal handle As Integer, ByVal buffer As String, ByVal count As Integer, ByRef bytesWritten As Integer) As Integer
        Try
            If Not IsOpen(handle) Then
                bytesWritten = 0
                Return FT_INVALID_HANDLE
            End If
            Dim n As Integer = Math.Min(count, Len(buffer))
            For i As Integer = 0 To n - 1
                Dim b As Integer = Asc(buffer.Chars(i)) And &HFF
                If txLowByte < 0 Then
                    txLowByte = b
                Else
                    DeviceCommand(txLowByte + 256 * b)
                    txLowByte = -1
                End If
            Next
            bytesWritten = n
            Return FT_OK
        Catch
            Return FT_IO_ERROR
        End Try
    End Function

    ''' <summary>
    ''' The driver writes the bytes read into the caller's array from the element passed by
    ''' reference on, so the bytes after the first go to the following elements. Only whole
    ''' 2-byte words are delivered. While streaming, waits for the next frame when nothing is
    ''' queued; otherwise returns at once with bytesRead 0.
    ''' </summary>
    Public Function FT_Read_Bytes(ByVal handle As Integer, ByRef buffer As Byte, ByVal count As Integer, ByRef bytesRead As Integer) As Integer
        Try
            bytesRead = 0
            If Not IsOpen(handle) Then Return FT_INVALID_HANDLE
            GenerateFrames()
            If rxQueue.Count < 2 AndAlso playing IsNot Nothing AndAlso (mode And 1) <> 0 Then
                Dim waitMs As Double = Math.Min(nextFrame * 1000.0 / FramesPerSecond - clock.Elapsed.TotalMilliseconds, readTimeout)
                If waitMs > 0 Then Threading.Thread.Sleep(CInt(Math.Ceiling(waitMs)))
                GenerateFrames()
            End If
            Dim n As Integer = Math.Min(count, rxQueue.Count)
            n -= n Mod 2
            For i As Integer = 0 To n - 1
                If i = 0 Then
                    buffer = rxQueue.Dequeue()
                Else
                    Unsafe.Add(buffer, i) = rxQueue.Dequeue()
                End If
            Next
            bytesRead = n
            Return FT_OK
        Catch
            Return FT_IO_ERROR
        End Try
    End Function

#End Region

#Region "Simulated device"

    Private Function IsOpen(ByVal handle As Integer) As Boolean
        Return openHandle <> 0 AndAlso handle = openHandle
    End Function

    Private Function OpenDevice(ByRef handle As Integer) As Integer
        ' The driver allows one open handle to a device at a time.
        If openHandle <> 0 Then Return FT_DEVICE_NOT_OPENED
        openHandle = nextHandle
        nextHandle += 1
        handle = openHandle
        rxQueue.Clear()
        txLowByte = -1
        ' Frames the device sent while nothing had the port open are lost.
        SkipDueFrames()
        Return FT_OK
    End Function

    Private Sub DeviceCommand(ByVal word As Integer)
        Dim value As Integer = word And &HFFF
        Select Case word And &HF000
            Case &H1000
                pumpSpeed = value
            Case &H2000
                ' Mode word: bit 0 = transmit, bit 2 = EEPROM steering, 8 = firmware version,
                ' &H10/&H20/&H40/&H80 = CO2 zero in 5 %, nitrogen, air, 4 %.
                mode = value
                If (value And 1) <> 0 Then StartNextSection()
                If value = &H8 Then Reply(&H7000 Or FirmwareNumber)
                If value = &H10 OrElse value = &H20 OrElse value = &H40 OrElse value = &H80 Then
                    eeprom(48) = CByte(lastCO2 \ 256)
                    eeprom(49) = CByte(lastCO2 Mod 256)
                End If
            Case &H3000
                Select Case value \ 256
                    Case 1
                        eepromAddress = value And &HFF
                    Case 2
                        Reply(&H7000 Or eeprom(eepromAddress))
                    Case 3
                        eeprom(eepromAddress) = CByte(value And &HFF)
                        Reply(&H7040)
                End Select
        End Select
    End Sub

    Private Sub Reply(ByVal word As Integer)
        rxQueue.Enqueue(CByte(word And &HFF))
        rxQueue.Enqueue(CByte(word \ 256))
    End Sub

    Private Sub StartNextSection()
        DevicePresent()
        playing = Nothing
        If sections.Count = 0 Then Exit Sub
        sectionCursor = (sectionCursor + 1) Mod sections.Count
        playing = sections(sectionCursor)
        clock.Restart()
        nextFrame = 0
    End Sub

    Private Function FramesDue() As Long
        Return CLng(Math.Floor(clock.ElapsedTicks * CDbl(FramesPerSecond) / Stopwatch.Frequency)) + 1
    End Function

    Private Sub SkipDueFrames()
        If playing IsNot Nothing Then nextFrame = Math.Max(nextFrame, FramesDue())
    End Sub

    ''' <summary>
    ''' Queues every frame that is due by now: frame k is due k/300 s after the start command.
    ''' </summary>
    Private Sub GenerateFrames()
        If playing Is Nothing OrElse (mode And 1) = 0 Then Exit Sub
        Dim due As Long = FramesDue()
        Do While nextFrame < due
            Dim reading() As Integer = ReadingAt(playing, nextFrame / FramesPerSecond)
            For channel As Integer = 0 To 5
                Reply(((channel + 1) << 12) Or reading(channel))
            Next
            lastCO2 = reading(0)
            nextFrame += 1
        Loop
    End Sub

    Private Function ReadingAt(ByVal section As DeviceSection, ByVal t As Double) As Integer()
        Dim rows As List(Of Double()) = section.Rows
        Dim last As Double = rows(rows.Count - 1)(0)
        If section.Looping AndAlso last > rows(0)(0) AndAlso t > last Then
            t = rows(0)(0) + (t - rows(0)(0)) Mod (last - rows(0)(0))
        End If
        Dim a() As Double = rows(0)
        Dim b() As Double = rows(0)
        For i As Integer = 0 To rows.Count - 1
            b = rows(i)
            If rows(i)(0) >= t Then Exit For
            a = rows(i)
        Next
        Dim f As Double = If(b(0) > a(0), (t - a(0)) / (b(0) - a(0)), 0)
        If f > 1 Then f = 1
        Dim reading(5) As Integer
        For channel As Integer = 0 To 5
            Dim v As Double = a(channel + 1) + (b(channel + 1) - a(channel + 1)) * f
            reading(channel) = CInt(Math.Max(0, Math.Min(4095, Math.Round(v))))
        Next
        Return reading
    End Function

    ''' <summary>
    ''' True when the input file exists and could be read; reads it again when it has changed.
    ''' </summary>
    Private Function DevicePresent() As Boolean
        Try
            Dim path As String = Environment.GetEnvironmentVariable("ZENLEREX_DEVICE_FILE")
            If String.IsNullOrEmpty(path) Then path = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "zenlerex-device.txt")
            If Not File.Exists(path) Then Return False
            Dim stamp As String = File.GetLastWriteTimeUtc(path).Ticks & " " & New FileInfo(path).Length
            If path = inputPath AndAlso stamp = inputStamp Then Return True
            Dim loaded As New List(Of DeviceSection)
            Dim section As DeviceSection = Nothing
            For Each line As String In File.ReadAllLines(path)
                If line.IndexOf("#"c) >= 0 Then line = line.Substring(0, line.IndexOf("#"c))
                line = line.Trim()
                If line.StartsWith("[") Then
                    section = New DeviceSection With {.Looping = line.ToLowerInvariant().EndsWith("loop")}
                    loaded.Add(section)
                    Continue For
                End If
                Dim fields() As String = line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                If fields.Length < 7 Then Continue For
                Dim row(6) As Double
                For i As Integer = 0 To 6
                    row(i) = Double.Parse(fields(i), Globalization.CultureInfo.InvariantCulture)
                Next
                If section Is Nothing Then
                    section = New DeviceSection
                    loaded.Add(section)
                End If
                section.Rows.Add(row)
            Next
            loaded.RemoveAll(Function(s) s.Rows.Count = 0)
            If path <> inputPath Then
                ' Another file is another device plugged in: the old one's handle and stream end.
                openHandle = 0
                mode = 0
                rxQueue.Clear()
            End If
            sections = loaded
            sectionCursor = -1
            inputPath = path
            inputStamp = stamp
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' EEPROM contents of a calibrated device; unused bytes are &amp;HFF, as erased.
    ''' </summary>
    Private Function SeedEeprom() As Byte()
        Dim rom(255) As Byte
        For i As Integer = 0 To 255
            rom(i) = &HFF
        Next
        Dim put = Sub(address As Integer, bytes() As Byte) Array.Copy(bytes, 0, rom, address, bytes.Length)
        Dim ascii = Function(text As String, size As Integer) System.Text.Encoding.ASCII.GetBytes(text.PadRight(size, Chr(0)))
        put(0, ascii("1.00", 4))
        put(5, ascii(DeviceDescription, 27))
        put(33, ascii("01012015", 8))
        put(48, {&H0, &H8, &H0, &H1})                    ' CO2 zero point 8, calibrated in air
        put(128, ascii("ZX0000000001", 12))
        put(140, ascii("01012015", 8))
        put(148, {&H7, &HFA, &H19, &H6C, &H4, &HB9})     ' factory baro, temp, humidity
        put(154, ascii("FACTORY", 22))
        put(176, ascii("01012015", 8))
        put(184, {&H7, &HFA, &H19, &H6C, &H4, &HB9})     ' 1013 mbar, 25 C, 40 % at last calibration
        put(190, {&H0, &HB4, &H0, &H50})                 ' pump high 180, low 80
        put(194, {&H3F, &H80, 0, 0, &H3F, &H80, 0, 0, &H3F, &H80, 0, 0}) ' flow, O2, CO2 factors 1.0
        Return rom
    End Function

#End Region

End Module
