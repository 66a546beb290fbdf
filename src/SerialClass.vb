' Runs a request and reply exchange with a device over one serial port, either through the adapter
' path (OpenPortIrda) or a Bluetooth serial link, chosen by BTActive. OpenPort sets up and opens
' the shared SerialPort and proves the link with a test exchange. After that, each public read,
' write and command method fills a protocol structure with a command code, the id from SetId, a
' number and a value, and hands it to FullProtocol. FullProtocol retries SingleProtocol, which
' encodes the frame (eight bytes with an additive checksum, or eleven bytes with Crc16), reads the
' reply and decodes it into the same structure. The port, the iecho flag learned during the
' adapter test and the refreshing guard are shared state, so OpenPort must succeed before any
' exchange, and every exchange blocks the caller with reads and sleeps.
Imports System.IO.Ports
Imports System.Threading

Class serialClass
    ''' <summary>
    ''' Result codes for the public methods. Err is 0 and OK is 1, so callers must compare with OK
    ''' rather than treat the value as a Boolean, since every failure except Err is also nonzero.
    ''' </summary>
    Public Enum errorCodes
        Err = 0
        OK = 1
        NoDongle = 2
        NoHomePosition = 3
        NoAnswer = 4
        WrongAnswer = 5
        ErrorOpenComPort = 6
        ErrorCloseComPort = 7
        WrongCommand = 8
        ChecksumError = 9
        PortNotOpen = 10
    End Enum
    ''' <summary>
    ''' Timeouts in force just before the most recent open, put back by ClosePort. Each open records
    ''' them again, so after a reopen they hold the values the previous open had set.
    ''' </summary>
    Private oldReadTimeout, oldWriteTimeout As Integer
    ''' <summary>
    ''' Set to 1 by TestConnection when the device sent a copy of the request before its reply, and
    ''' to 0 when only one block came back. SingleProtocol's adapter path reads and sets aside eight
    ''' echo bytes first only when this is 1.
    ''' </summary>
    Private iecho As Integer = 0
    Private _msg As String = String.Empty
    ''' <summary>
    ''' The single port used by every method, so opening, reopening, timeout changes and every
    ''' exchange all act on it.
    ''' </summary>
    Private ComPort As New System.IO.Ports.SerialPort
    ''' <summary>
    ''' Id sent in each request, in bytes 1 and 2 of the adapter frame or bytes 3 and 4 of the
    ''' Bluetooth frame. It is 0 until SetId is called.
    ''' </summary>
    Private iId As Integer
    ''' <summary>
    ''' These values are applied on every open, including the reopen inside SingleProtocol after a
    ''' read failure, which afterwards puts the previous read timeout back.
    ''' </summary>
    Public newReadTimeout As Integer = 100
    Public newWriteTimeout As Integer = 100
    ''' <summary>
    ''' Chooses both the open sequence and the frame format, so it must be set before OpenPort and
    ''' left unchanged while the port is in use.
    ''' </summary>
    Public BTActive As Boolean = False

    ''' <summary>
    ''' The Bluetooth path opens up to three times and stops at the first OK. The adapter path opens
    ''' once, with refreshing set so that a failed read inside its test exchange does not start
    ''' PortRefresh's own reopen. The result of the last attempt is returned.
    ''' </summary>
    Public Function OpenPort(ByVal port As String) As errorCodes
        Dim fret As errorCodes = errorCodes.Err
        Dim i As Integer = 0

        If BTActive Then
            While i < 3
                fret = OpenPortBT(port)
                If fret = errorCodes.OK Then
                    i = 3
                Else
                    i = i + 1
                End If
            End While
        Else
            refreshing = True
            fret = OpenPortIrda(port)
            refreshing = False
        End If

        Return fret

    End Function

    Private Function OpenPortIrda(ByVal port As String) As errorCodes

        ' Closing first lets OpenPort be called on a port that is already open, to reconfigure and
        ' reprobe it.
        If ComPort.IsOpen = True Then ComPort.Close()
        'Init Com
        ComPort.BaudRate = 9600
        ComPort.DataBits = 8
        ComPort.StopBits = StopBits.One
        ComPort.Parity = Parity.None
        ComPort.PortName = port
        ComPort.Handshake = Handshake.None
        ' Both control lines start high. The steps below toggle them and check the status lines to
        ' detect the adapter before any data is sent.
        ComPort.DtrEnable = True
        ComPort.RtsEnable = True
        oldReadTimeout = ComPort.ReadTimeout
        oldWriteTimeout = ComPort.WriteTimeout
        ComPort.ReadTimeout = newReadTimeout
        ComPort.WriteTimeout = newWriteTimeout

        Try
            ComPort.Open()
        Catch ex As Exception
            Return errorCodes.ErrorOpenComPort
        End Try

        'FTDI Toggeln des Comports
        ComPort.DtrEnable = False
        If ComPort.CtsHolding = False Or ComPort.DsrHolding = True Then Return errorCodes.NoDongle

        Thread.Sleep(10)
        ' With DTR high again and RTS low, the lines must read the other way round: CTS low and
        ' DSR high.
        ComPort.DtrEnable = True
        Thread.Sleep(10)
        ComPort.RtsEnable = False
        If ComPort.CtsHolding = True Or ComPort.DsrHolding = False Then Return errorCodes.NoDongle

        Thread.Sleep(10)
        ' A single null byte goes out at 9600 baud while RTS is low. The link then switches to
        ' 115200 with RTS high and is tested at that rate.
        ComPort.Write(Constants.vbNullChar)
        Thread.Sleep(10)
        'Talk to SMART
        ComPort.BaudRate = 115200
        ComPort.RtsEnable = True
        Thread.Sleep(10)
        Dim ferr As errorCodes = TestConnection()
        ' If the test at 115200 fails, a byte of value 6 is sent with RTS low and the link is
        ' retested at 9600. The extra 100 ms pause follows only a successful 9600 test, and a
        ' failed retest returns that test's code.
        If ferr = errorCodes.OK Then
            'SMART found
            Return errorCodes.OK
        Else
            'Test Older SMART with 9600 Baud
            ComPort.RtsEnable = False
            Thread.Sleep(10)
            ComPort.Write(ChrW(6))
            Thread.Sleep(10)
            ComPort.RtsEnable = True
            Thread.Sleep(10)
            ComPort.BaudRate = 9600
            ferr = TestConnection()
            If ferr = errorCodes.OK Then
                Thread.Sleep(100)
                Return errorCodes.OK
            Else
                Return ferr
            End If
        End If

    End Function
    ''' <summary>
    ''' Opens at a fixed 115200 baud, 8 data bits, no parity, with no control-line checks. The link
    ''' counts as open only when TestConnectionBT returns OK.
    ''' </summary>
    Private Function OpenPortBT(ByVal port As String) As errorCodes

        If ComPort.IsOpen = True Then ComPort.Close()
        'Init Com
        ComPort.BaudRate = 115200
        ComPort.DataBits = 8
        ComPort.StopBits = StopBits.One
        ComPort.Parity = Parity.None
        ComPort.PortName = port
        oldReadTimeout = ComPort.ReadTimeout
        oldWriteTimeout = ComPort.WriteTimeout
        ComPort.ReadTimeout = newReadTimeout
        ComPort.WriteTimeout = newWriteTimeout

        Try
            ComPort.Open()
        Catch ex As Exception
            Return errorCodes.ErrorOpenComPort
        End Try

        Dim ferr As errorCodes = TestConnectionBT()

        Return ferr

    End Function
    ''' <summary>
    ''' Only ReadTotal and WriteTotal are applied, and only to an open port; OK is returned either
    ''' way. Any later OpenPort resets both timeouts to newReadTimeout and newWriteTimeout.
    ''' </summary>
    Public Function SetTimeouts(ByVal ReadInterval As Integer, ByVal ReadNull As Integer, ByVal ReadTotal As Integer, ByVal WriteNull As Integer, ByVal WriteTotal As Integer) As errorCodes
        If ComPort.IsOpen Then
            ComPort.ReadTimeout = ReadTotal
            ComPort.WriteTimeout = WriteTotal
        End If

        Return errorCodes.OK
    End Function
    ''' <summary>
    ''' Sends an eight-byte probe of bytes 0 to 6 plus their sum, 21, as the checksum. It reads up
    ''' to two eight-byte blocks to learn whether the device echoes, then confirms the link with a
    ''' command 0 exchange through FullProtocol, with up to three rounds in all.
    ''' </summary>
    Private Function TestConnection() As errorCodes
        Dim i As Integer
        Dim byteSum As Integer = 0
        Dim SendData(50) As Byte
        Dim RecData(50) As Byte
        Dim RecDataBuffer(50) As Byte
        Dim ferr As errorCodes
        Const RetryCount As Integer = 3
        Dim tryCount As Integer = 0

        Dim ReadCount As Integer
        Dim timeoutCount As Integer

        i = 0
        SendData(0) = Convert.ToByte(0) 'Dummy
        SendData(1) = Convert.ToByte(1)
        SendData(2) = Convert.ToByte(2)
        SendData(3) = Convert.ToByte(3)
        SendData(4) = Convert.ToByte(4)
        SendData(5) = Convert.ToByte(5)
        SendData(6) = Convert.ToByte(6)

        ' The sum 0+1+2+3+4+5+6 = 21 fits in a byte, so ToByte cannot overflow here.
        While i < 7
            byteSum = byteSum + Val(SendData(i))
            i = i + 1
        End While
        SendData(7) = Convert.ToByte(byteSum)

        While tryCount < RetryCount

            ' Stale input is dropped so that the bytes read next belong to this probe.
            ComPort.ReadExisting()
            ComPort.Write(SendData, 0, 8)
            Try
                ' Read throws a timeout exception when nothing arrives within ReadTimeout. A short
                ' read gets up to ten follow-up reads, 10 ms apart. Received bytes land in
                ' SendData, over the probe bytes.
                ReadCount = ComPort.Read(SendData, 0, 8)
                timeoutCount = 0
                While ReadCount < 8 And timeoutCount < 10
                    Thread.Sleep(10)
                    ReadCount = ReadCount + ComPort.Read(SendData, ReadCount, 8 - ReadCount)
                    'Increment Timeout Counter
                    timeoutCount = timeoutCount + 1
                End While

                i = 0
                While i < 8 'Echo
                    RecData(i) = SendData(i)
                    i = i + 1
                End While

                ' A second complete block after the first is taken as the reply following an echo,
                ' so iecho becomes 1. If this read times out, only one block came back and iecho
                ' becomes 0.
                Try 'Read again
                    ReadCount = ComPort.Read(SendData, 0, 8)
                    timeoutCount = 0
                    While ReadCount < 8 And timeoutCount < 10
                        Thread.Sleep(10)
                        ReadCount = ReadCount + ComPort.Read(SendData, ReadCount, 8 - ReadCount)
                        'Increment Timeout Counter
                        timeoutCount = timeoutCount + 1
                    End While

                    iecho = 1 'If smart is returning echo
                    i = 0
                    While i < 8
                        RecDataBuffer(i) = SendData(i)
                        i = i + 1
                    End While

                Catch ex As Exception
                    iecho = 0
                    i = 0
                    While i < 8 'Copy Echo to readdata if no second read aswer
                        RecDataBuffer(i) = RecData(i)
                        i = i + 1
                    End While
                End Try

            Catch ex As Exception
                ComPort.ReadExisting()
            End Try

            ' Command 0 with id, number and value all 0. FullProtocol accepts it only if the
            ' reply's command byte is 0 Xor &H40 Xor &H80 = &HC0.
            Dim frame As protocol
            frame.command = 0
            frame.id = 0
            frame.number = 0
            frame.value = 0
            frame.readCommand = 0
            frame.readId = 0
            frame.readNumber = 0
            frame.readValue = 0
            frame.checksum = 0

            ferr = FullProtocol(frame)
            If ferr = errorCodes.OK Then
                Return errorCodes.OK
            End If
            tryCount = tryCount + 1
        End While

        Return ferr

    End Function
    ''' <summary>
    ''' Same idea over eleven-byte frames: header bytes 2 and 128, command 0, bytes 1 to 6, then a
    ''' CRC. Unlike the adapter test, an exception while writing or reading returns NoAnswer at once
    ''' with no further rounds, and the follow-up reads are not spaced by sleeps.
    ''' </summary>
    Private Function TestConnectionBT() As errorCodes
        Dim i As Integer
        Dim timeoutCount As Integer
        Dim crc As UShort
        Dim SendData(50) As Byte
        Dim RecData(50) As Byte
        Dim RecDataBuffer(50) As Byte
        Dim ferr As errorCodes
        Const RetryCount As Integer = 3
        Dim tryCount As Integer = 0

        Dim ReadCount As Integer

        i = 0
        SendData(0) = Convert.ToByte(2)
        SendData(1) = Convert.ToByte(128)
        SendData(2) = Convert.ToByte(0)
        SendData(3) = Convert.ToByte(1)
        SendData(4) = Convert.ToByte(2)
        SendData(5) = Convert.ToByte(3)
        SendData(6) = Convert.ToByte(4)
        SendData(7) = Convert.ToByte(5)
        SendData(8) = Convert.ToByte(6)

        ' The CRC covers bytes 0 to 8 and is stored high byte first in bytes 9 and 10.
        crc = Crc16(SendData, 9)
        SendData(9) = Convert.ToByte(crc >> 8)
        SendData(10) = Convert.ToByte(crc And 255)

        While tryCount < RetryCount

            Try
                ComPort.ReadExisting()
                ComPort.Write(SendData, 0, 11)
                ReadCount = ComPort.Read(SendData, 0, 11) 'read Header
                timeoutCount = 0
                While ReadCount < 11 And timeoutCount < 10
                    ReadCount = ReadCount + ComPort.Read(SendData, ReadCount, 11 - ReadCount)
                    'Increment Timeout Counter
                    timeoutCount = timeoutCount + 1
                End While
            Catch ex As Exception
                ComPort.ReadExisting()
                Return errorCodes.NoAnswer
            End Try

            Dim frame As protocol
            frame.command = 0
            frame.id = 0
            frame.number = 0
            frame.value = 0
            frame.readCommand = 0
            frame.readId = 0
            frame.readNumber = 0
            frame.readValue = 0
            frame.checksum = 0

            ferr = FullProtocol(frame)
            If ferr = errorCodes.OK Then
                Return errorCodes.OK
            End If

            tryCount = tryCount + 1
        End While

        Return ferr

    End Function

    ''' <summary>
    ''' Restores the timeouts recorded at the last open. On a port that is already closed it does
    ''' nothing and still returns OK.
    ''' </summary>
    Public Function ClosePort() As errorCodes
        If ComPort.IsOpen = True Then
            ComPort.Close()
            ComPort.ReadTimeout = oldReadTimeout
            ComPort.WriteTimeout = oldWriteTimeout
        End If

        Return errorCodes.OK
    End Function
    ''' <summary>
    ''' Uses command 1 with the parameter number. On OK, the reply's value word (0 to 65535) goes to
    ''' parameterValue. On failure, parameterValue is left unchanged and the failure code is
    ''' returned.
    ''' </summary>
    Public Function ParameterRead(ByVal parameterNo As Integer, ByRef parameterValue As Integer) As errorCodes

        Dim frame As protocol
        Dim ferr As errorCodes
        frame.command = 1
        frame.id = iId
        frame.number = parameterNo
        frame.value = 0

        ferr = FullProtocol(frame)
        If ferr = errorCodes.OK Then
            parameterValue = frame.readValue
        Else
            Return ferr
        End If

        Return errorCodes.OK

    End Function
    ''' <summary>
    ''' Uses command 2 and carries parameterValue in the value field. On OK, parameterValue is
    ''' replaced by the reply's value, so the caller can compare what it sent with what came back.
    ''' </summary>
    Public Function ParameterVerify(ByVal parameterNo As Integer, ByRef parameterValue As Integer) As errorCodes

        Dim frame As protocol
        Dim ferr As errorCodes
        frame.command = 2
        frame.id = iId
        frame.number = parameterNo
        frame.value = parameterValue

        ferr = FullProtocol(frame)
        If ferr = errorCodes.OK Then
            parameterValue = frame.readValue
        Else
            Return ferr
        End If

        Return errorCodes.OK

    End Function
    ''' <summary>
    ''' Reads first and returns OK without writing when the value already matches. Otherwise it
    ''' sends command 3 and then command 4 with the same number and value, the second only if the
    ''' first succeeded, and returns the last result. The comparison uses the full Integer while
    ''' only the low 16 bits are sent, so 70000 never matches a read value and is sent as 70000 And
    ''' &amp;HFFFF = 4464.
    ''' </summary>
    Public Function ParameterWrite(ByVal parameterNo As Integer, ByVal parameterValue As Integer) As errorCodes

        Dim frame As protocol
        Dim ferr As errorCodes
        Dim currentValue As Integer

        'Write only if parameterValue different from one read
        ferr = ParameterRead(parameterNo, currentValue)
        If ferr = errorCodes.OK Then
            If currentValue = parameterValue Then Return errorCodes.OK
        Else
            Return ferr
        End If

        frame.command = 3
        frame.id = iId
        frame.number = parameterNo
        frame.value = parameterValue

        ferr = FullProtocol(frame)
        If ferr = errorCodes.OK Then
            frame.command = 4
            ferr = FullProtocol(frame)
            Return ferr
        Else
            Return ferr
        End If

    End Function
    ''' <summary>
    ''' Makes two command 7 exchanges for the same entry: value field 0 returns the value and 1
    ''' returns the time. value is set after the first exchange succeeds even if the second fails,
    ''' time only when both succeed, and the code of the last exchange made is returned.
    ''' </summary>
    Public Function HistoryRead(ByVal number As Integer, ByRef value As Integer, ByRef time As Integer) As errorCodes

        Dim frame As protocol
        Dim ferr As errorCodes
        frame.command = 7
        frame.id = iId
        frame.number = number
        frame.value = 0

        'Read History Value
        ferr = FullProtocol(frame)
        If ferr = errorCodes.OK Then
            value = frame.readValue
            'Read History Time
            frame.command = 7
            frame.value = 1
            ferr = FullProtocol(frame)
            If ferr = errorCodes.OK Then
                time = frame.readValue
            End If

        End If

        Return ferr

    End Function
    ''' <summary>
    ''' Uses command 6 with the given number. value is written only on OK.
    ''' </summary>
    Public Function CurrentValueRead(ByVal number As Integer, ByRef value As Integer) As errorCodes

        Dim frame As protocol
        Dim ferr As errorCodes
        frame.command = 6
        frame.id = iId
        frame.number = number
        frame.value = 0

        ferr = FullProtocol(frame)
        If ferr = errorCodes.OK Then
            value = frame.readValue
        End If

        Return ferr

    End Function
    ''' <summary>
    ''' Sends command 5 with id 0 instead of iId, so it works before the device's id is known. The
    ''' reply's id word becomes shortId, and its number and value words are joined into fullId; for
    ''' example, readNumber 1 and readValue 2 give 65538.
    ''' </summary>
    Public Function FullIdRead(ByRef shortId As Integer, ByRef fullId As UInteger) As errorCodes

        Dim frame As protocol
        Dim ferr As errorCodes
        frame.command = 5
        frame.id = 0 'available ids= 1...65535
        frame.number = 0
        frame.value = 0


        ferr = FullProtocol(frame)
        If ferr = errorCodes.OK Then
            shortId = frame.readId
            ' The parentheses matter, because + binds tighter than << in Visual Basic. Without
            ' them, readNumber would be shifted by 16 + readValue.
            fullId = (CUInt(frame.readNumber) << 16) + frame.readValue
        Else
            Return ferr
        End If

        Return errorCodes.OK

    End Function

    ''' <summary>
    ''' Uses command 12. The reply's fields are decoded but not passed back; only the status is
    ''' returned.
    ''' </summary>
    Public Function CommandSet(ByVal number As Integer, ByVal value As Integer) As errorCodes
        Dim ferr As errorCodes
        Dim frame As protocol

        'Write
        frame.command = 12
        frame.id = iId
        frame.number = number
        frame.value = value

        ferr = FullProtocol(frame)

        Return ferr

    End Function
    ''' <summary>
    ''' Uses command 13. On OK, number and value are overwritten with the number and value words
    ''' from the reply. On failure they keep the caller's values.
    ''' </summary>
    Public Function CommandSetSplitted(ByRef number As Integer, ByRef value As Integer) As errorCodes
        Dim ferr As errorCodes
        Dim frame As protocol

        'Write
        frame.command = 13
        frame.id = iId
        frame.number = number
        frame.value = value

        'Store number and value in variables for verification
        ferr = FullProtocol(frame)
        If ferr = errorCodes.OK Then
            number = frame.readNumber
            value = frame.readValue
        End If

        Return ferr

    End Function
    ''' <summary>
    ''' Sends the same command 12 frame as CommandSet, but the read timeout is raised to 2000 ms for
    ''' the whole FullProtocol call and restored afterwards. This applies to each of the up to three
    ''' tries, so a silent device can hold the caller for several seconds.
    ''' </summary>
    Public Function CommandSetSlow(ByVal number As Integer, ByVal value As Integer) As errorCodes
        Dim ferr As errorCodes
        Dim frame As protocol
        Dim ReadTimeoutTemp As Integer
        'Write
        frame.command = 12
        frame.id = iId
        frame.number = number
        frame.value = value

        ReadTimeoutTemp = ComPort.ReadTimeout
        ComPort.ReadTimeout = 2000
        ferr = FullProtocol(frame)
        ComPort.ReadTimeout = ReadTimeoutTemp

        Return ferr

    End Function
    ''' <summary>
    ''' Accepts 0 to 65535, the range the two id bytes can carry. An out-of-range id returns Err and
    ''' keeps the previous id.
    ''' </summary>
    Public Function SetId(ByVal id As Integer) As errorCodes
        If id >= 0 And id <= 65535 Then
            iId = id
        Else
            Return errorCodes.Err
        End If

        Return errorCodes.OK
    End Function

    Public Function GetErrorNumber() As Integer
        Return 0
    End Function
    Public Function GetDllVersion() As Integer
        Return 0
    End Function
    Public Function GetErrorCount() As Integer
        Return 0
    End Function

    ''' <summary>
    ''' command, id, number and value form the request; the read fields and checksum are filled from
    ''' the reply by SingleProtocol. Only the low byte of command and the low 16 bits of the other
    ''' request fields are sent, and the decoded reply words range from 0 to 65535.
    ''' </summary>
    Public Structure protocol
        Dim command As Integer
        Dim id As Integer
        Dim number As Integer
        Dim value As Integer
        Dim readCommand As Integer
        Dim readId As Integer
        Dim readNumber As Integer
        Dim readValue As Integer
        Dim checksum As Integer
    End Structure
    ''' <summary>
    ''' Makes up to three SingleProtocol attempts. An attempt counts only when its checksum matched
    ''' and the reply's command equals the request's command Xor &amp;HC0; for example, request 1
    ''' expects &amp;HC1 and request 12 expects &amp;HCC. A mismatch is retried and, on the third
    ''' try, ends as Err. Otherwise the last attempt's code is returned.
    ''' </summary>
    Private Function FullProtocol(ByRef frame As protocol) As errorCodes
        Dim tryCount As Integer
        Dim expectedReadCommand As Integer = 0
        Dim fret As errorCodes = errorCodes.Err

        tryCount = 0
        While tryCount < 3
            fret = SingleProtocol(frame)
            If fret = errorCodes.OK Then
                expectedReadCommand = frame.command Xor &H40
                expectedReadCommand = expectedReadCommand Xor &H80
                If expectedReadCommand = frame.readCommand Then
                    'Protocol OK
                    tryCount = 3
                Else
                    tryCount = tryCount + 1
                    fret = errorCodes.Err
                End If
            Else
                tryCount = tryCount + 1
            End If

        End While
        Return fret

    End Function

    ' Reopens the port after a failed read. A failed read inside an open's TestConnection (OpenPort
    ' or this reopen) does not reopen again, so a port that stays silent ends in Err instead of an
    ' endless chain of reopens. The read timeout in force before the reopen (CommandSetSlow's
    ' 2000 ms) is put back for the remaining tries.
    Private refreshing As Boolean = False
    ''' <summary>
    ''' The reopen always uses the adapter sequence and is reached only from SingleProtocol's
    ''' adapter branch. Its result is ignored: the caller returns Err, and FullProtocol's next try
    ''' runs on the reopened port.
    ''' </summary>
    Private Sub PortRefresh()
        If refreshing Then Return
        refreshing = True
        Dim readTimeout As Integer = ComPort.ReadTimeout
        OpenPortIrda(ComPort.PortName)
        ComPort.ReadTimeout = readTimeout
        refreshing = False
    End Sub

    ''' <summary>
    ''' Performs one write and read exchange and fills frame's read fields. It returns OK only when
    ''' the reply's checksum is right and leaves the command match to FullProtocol.
    ''' </summary>
    Private Function SingleProtocol(ByRef frame As protocol) As errorCodes
        Dim i As Integer
        Dim byteSum As Integer
        Dim bytesRead As Integer
        Dim timeoutCount As Integer
        Dim SendData(50) As Byte
        Dim RecData(50) As Byte
        Dim RecDataBuffer(50) As Byte

        If ComPort.IsOpen = False Then
            Main.LogfileWrite("ComPort.IsOpen:" + ComPort.IsOpen.ToString())
            Return errorCodes.PortNotOpen
        End If

        ' Input left over from earlier exchanges is dropped so that the reply is read from its
        ' first byte.
        ComPort.ReadExisting()

        'Check correct command
        If frame.command < 0 Or frame.command > 255 Then Return errorCodes.WrongCommand

        ' A command outside 0 to 255 has already returned WrongCommand. The adapter frame is the
        ' command, the id, number and value words high byte first, then the low byte of the sum of
        ' those seven bytes. For example, command 1, id 5, number 10, value 0 gives 01 00 05 00 0A
        ' 00 00 with checksum 16.
        If BTActive = False Then

            'IrDA---> ----------------------------------------------------------------------------------------
            'IrDA---> 
            SendData(0) = Convert.ToByte(frame.command And &HFF)
            SendData(1) = Convert.ToByte((frame.id And &HFF00) >> 8)
            SendData(2) = Convert.ToByte(frame.id And &HFF)
            SendData(3) = Convert.ToByte((frame.number And &HFF00) >> 8)
            SendData(4) = Convert.ToByte(frame.number And &HFF)
            SendData(5) = Convert.ToByte((frame.value And &HFF00) >> 8)
            SendData(6) = Convert.ToByte(frame.value And &HFF)

            'Calculate Checksum
            i = 0
            While i <= 6
                byteSum = byteSum + Val(SendData(i))
                i = i + 1
            End While
            SendData(7) = Convert.ToByte(byteSum And &HFF)
            ComPort.Write(SendData, 0, 8)
            'Read Echo
            Thread.Sleep(10)
            ' When iecho is 1, the first eight bytes are the echo. They are copied to RecData and
            ' never parsed. If the first read fails, the port is reopened through PortRefresh and
            ' Err is returned. A short read gets one more read after 10 ms, and a failure there
            ' returns NoAnswer without reopening.
            If iecho = 1 Then
                bytesRead = 0
                Try
                    bytesRead = ComPort.Read(SendData, 0, 8)
                    Main.LogfileWrite("ReadEcho1: " + bytesRead.ToString)
                Catch ex As Exception
                    Main.LogfileWrite("ReadEcho1.Exception:" + ex.ToString + " BytesRead:" + bytesRead.ToString + " ComportState: " + ComPort.IsOpen.ToString)
                    'maybe we solve the problem but reopening port
                    Main.LogfileWrite("Start PortRefresh")
                    PortRefresh()
                    Return errorCodes.Err
                End Try
                timeoutCount = 0
                While bytesRead < 8 And timeoutCount < 1
                    Thread.Sleep(10)
                    Try
                        bytesRead = bytesRead + ComPort.Read(SendData, bytesRead, 8 - bytesRead)
                        Main.LogfileWrite("ReadEcho2: " + bytesRead.ToString)
                    Catch ex As Exception
                        Main.LogfileWrite("ReadEcho2.Exception:" + ex.ToString + "BytesRead:" + bytesRead.ToString + " ComportState: " + ComPort.IsOpen.ToString)
                        Return errorCodes.NoAnswer
                    End Try
                    'Increment Timeout Counter
                    timeoutCount = timeoutCount + 1
                End While

                i = 0
                While i < 8
                    RecData(i) = SendData(i)
                    i = i + 1
                End While
            End If
            bytesRead = 0

            Thread.Sleep(10)
            Try
                ' The reply is read the same way: a failed first read reopens the port and returns
                ' Err, a short read gets one more try, and a failure on that try returns NoAnswer.
                bytesRead = ComPort.Read(SendData, 0, 8)
                Main.LogfileWrite("Read1: " + bytesRead.ToString)
            Catch ex As Exception
                Main.LogfileWrite("Read1.Exception:" + ex.ToString + "BytesRead:" + bytesRead.ToString + " ComportState: " + ComPort.IsOpen.ToString)
                Main.LogfileWrite("Start PortRefresh")
                PortRefresh()
                Return errorCodes.Err
            End Try
            timeoutCount = 0
            While bytesRead < 8 And timeoutCount < 1
                Thread.Sleep(10)
                Try
                    bytesRead = bytesRead + ComPort.Read(SendData, bytesRead, 8 - bytesRead)
                    Main.LogfileWrite("Read2: " + bytesRead.ToString)
                Catch ex As Exception
                    Main.LogfileWrite("Read2.Exception:" + ex.ToString + "BytesRead:" + bytesRead.ToString + " ComportState: " + ComPort.IsOpen.ToString)
                    Return errorCodes.NoAnswer
                End Try
                'Increment Timeout Counter
                timeoutCount = timeoutCount + 1
            End While

            i = 0
            While i < 8
                RecDataBuffer(i) = SendData(i)
                i = i + 1
            End While

            ' Words are decoded high byte first; for example, bytes 1 and 244 at positions 5 and 6
            ' give readValue 500.
            frame.readCommand = RecDataBuffer(0)
            frame.readId = 256 * RecDataBuffer(1) + RecDataBuffer(2)
            frame.readNumber = 256 * RecDataBuffer(3) + RecDataBuffer(4)
            frame.readValue = 256 * RecDataBuffer(5) + RecDataBuffer(6)
            frame.checksum = RecDataBuffer(7)

            'Calculate Readbus Checksum
            byteSum = 0
            ' The same additive check as on sending. For example, a reply C1 00 05 00 0A 01 F4
            ' sums to 453, whose low byte 197 must equal byte 7.
            i = 0
            While i <= 6
                byteSum = byteSum + Val(RecDataBuffer(i))
                i = i + 1
            End While
            byteSum = byteSum And 255

            'Compare Checksums
            If byteSum = RecDataBuffer(7) Then Return errorCodes.OK
            Return errorCodes.ChecksumError

        Else
            'Bluetooth   ----------------------------------------------------------------------------------------
            'Bluetooth          
            SendData(0) = Convert.ToByte(2)
            ' The Bluetooth frame is header bytes 2 and 128, then the command and the id, number
            ' and value words high byte first, then the CRC of those nine bytes high byte first:
            ' eleven bytes in all.
            SendData(1) = Convert.ToByte(128)
            SendData(2) = Convert.ToByte(frame.command And &HFF)
            SendData(3) = Convert.ToByte((frame.id And &HFF00) >> 8)
            SendData(4) = Convert.ToByte(frame.id And &HFF)
            SendData(5) = Convert.ToByte((frame.number And &HFF00) >> 8)
            SendData(6) = Convert.ToByte(frame.number And &HFF)
            SendData(7) = Convert.ToByte((frame.value And &HFF00) >> 8)
            SendData(8) = Convert.ToByte(frame.value And &HFF)

            Dim crc As UShort = Crc16(SendData, 9)
            SendData(9) = Convert.ToByte(crc >> 8)
            SendData(10) = Convert.ToByte(crc And &HFF)

            Try
                ComPort.Write(SendData, 0, 11)
                ' The reply goes straight into RecDataBuffer. A short read gets up to ten
                ' follow-up reads, 10 ms apart. Any exception flushes input and returns NoAnswer;
                ' this path never reopens the port.
                bytesRead = ComPort.Read(RecDataBuffer, 0, 11)
                timeoutCount = 0
                While bytesRead < 11 And timeoutCount < 10
                    Thread.Sleep(10)
                    bytesRead = bytesRead + ComPort.Read(RecDataBuffer, bytesRead, 11 - bytesRead)
                    'Increment Timeout Counter
                    timeoutCount = timeoutCount + 1
                End While
            Catch ex As Exception
                ComPort.ReadExisting()
                Return errorCodes.NoAnswer
            End Try

            ' The reply has the request's layout: command at byte 2, words at bytes 3 and 4, 5 and
            ' 6, and 7 and 8, and the CRC at bytes 9 and 10. The CRC is recomputed over the first
            ' nine received bytes, header included.
            frame.readCommand = RecDataBuffer(2)
            frame.readId = 256 * RecDataBuffer(3) + RecDataBuffer(4)
            frame.readNumber = 256 * RecDataBuffer(5) + RecDataBuffer(6)
            frame.readValue = 256 * RecDataBuffer(7) + RecDataBuffer(8)
            frame.checksum = 256 * RecDataBuffer(9) + RecDataBuffer(10)

            crc = Crc16(RecDataBuffer, 9)

            If frame.checksum = crc Then Return errorCodes.OK

            Return errorCodes.ChecksumError
        End If


    End Function

    ''' <summary>
    ''' Applies the byte-wise CCITT polynomial &amp;H1021 update, starting from 0, over data(0) to
    ''' data(dataLength - 1) and leaves the array unchanged. Each step swaps the two bytes, folds
    ''' the data byte into the low byte, then applies three shift-and-xor steps.
    ''' </summary>
    Private Function Crc16(ByRef data() As Byte, ByVal dataLength As Integer) As UShort
        Dim i As Integer
        Dim crc As UShort
        crc = &H0

        For i = 0 To dataLength - 1
            ' UShort shifts drop bits beyond 16, so OR-ing the two shifts rotates the value by
            ' eight bits, swapping its bytes.
            crc = crc >> 8 Or crc << 8
            crc = crc Xor data(i)
            crc = crc Xor (crc And &HFF) >> 4
            crc = crc Xor crc << 8 << 4
            crc = crc Xor (crc And &HFF) << 4 << 1
        Next

        Return crc
    End Function

End Class
