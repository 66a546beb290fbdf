' Stand-in for the valve actuator, the device at the other end of src/SerialClass.vb. It answers
' the IrDA frames (8 bytes: cmd, id, number, value, additive checksum) or, with --bt, the
' Bluetooth frames (11 bytes: 2, 128, cmd, id, number, value, CRC-16) on a serial port, normally
' end B of a socat pty pair (see ../start-actuator.sh; needs LD_PRELOAD=../modemlines.so).
' Aufruf: mono Actuator.exe PORT [--bt] [--switch N] [--params FILE] [--id FULLID]
Module Program

    Private Port As New SerialPort
    Private BTActive As Boolean = False
    Private SwitchPos As Integer = 3
    Private pL(300) As Integer
    Private Staged As New Dictionary(Of Integer, Integer)
    Private Hist20 As Integer = 0

    Private Const ShortId As Integer = 17
    Private LongId As Long = 1234567
    Private Const Firmware As Integer = 1450

    Function Main(ByVal args() As String) As Integer
        Dim i As Integer
        Dim portName As String = ""
        Dim paramFile As String = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "parameters.dat")

        While i < args.Length
            Select Case args(i)
                Case "--bt"
                    BTActive = True
                Case "--switch"
                    i = i + 1
                    SwitchPos = CInt(args(i))
                Case "--params"
                    i = i + 1
                    paramFile = args(i)
                Case "--id"
                    i = i + 1
                    LongId = CLng(args(i))
                Case Else
                    portName = args(i)
            End Select
            i = i + 1
        End While
        If portName = "" Then
            Console.Error.WriteLine("usage: Actuator.exe PORT [--bt] [--switch N] [--params FILE] [--id FULLID]")
            Return 2
        End If

        ' Parameterdatei wie Wizzard SaveParameterToDisk: " n :  value"; other lines are skipped
        For Each line As String In System.IO.File.ReadAllLines(paramFile)
            Dim parts() As String = line.Split(":"c)
            If parts.Length = 2 AndAlso IsNumeric(parts(0)) AndAlso IsNumeric(parts(1)) Then
                If Val(parts(0)) >= 0 And Val(parts(0)) <= 300 Then pL(CInt(Val(parts(0)))) = CInt(Val(parts(1))) And &HFFFF
            End If
        Next

        Port.PortName = portName
        Port.BaudRate = 115200
        Port.DataBits = 8
        Port.StopBits = StopBits.One
        Port.Parity = Parity.None
        Port.Handshake = Handshake.None
        Port.Open()
        Port.DiscardInBuffer() 'frames left on the pty from an earlier session get no answer
        Console.WriteLine("ready " & portName & If(BTActive, " bluetooth", " irda") & " switch " & SwitchPos)
        Try
            Serve()
        Catch ex As System.IO.IOException
            Console.WriteLine("link closed") 'socat stopped
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Collects bytes and answers each complete frame. Leading bytes that do not start a frame with
    ''' a valid checksum are dropped one at a time, and an incomplete rest older than 50 ms is
    ''' dropped (the NUL and ChrW(6) of OpenPortIrda arrive alone). A bad frame gets no answer.
    ''' </summary>
    Private Sub Serve()
        Dim buf As New List(Of Byte)
        Dim last As DateTime = DateTime.Now
        Dim frameLen As Integer = If(BTActive, 11, 8)
        Dim n As Integer

        Do
            If buf.Count > 0 AndAlso (DateTime.Now - last).TotalMilliseconds > 50 Then buf.Clear()
            n = Port.BytesToRead
            If n = 0 Then
                System.Threading.Thread.Sleep(1)
                Continue Do
            End If
            Dim data(n - 1) As Byte
            n = Port.Read(data, 0, n)
            For i As Integer = 0 To n - 1
                buf.Add(data(i))
            Next
            last = DateTime.Now

            While buf.Count >= frameLen
                Dim f() As Byte = buf.GetRange(0, frameLen).ToArray()
                If FrameValid(f) Then
                    buf.RemoveRange(0, frameLen)
                    Dim offset As Integer = If(BTActive, 2, 0)
                    Answer(f(offset), 256 * f(offset + 3) + f(offset + 4), 256 * f(offset + 5) + f(offset + 6))
                Else
                    buf.RemoveAt(0)
                End If
            End While
        Loop
    End Sub

    Private Function FrameValid(ByVal f() As Byte) As Boolean
        If BTActive Then
            Return f(0) = 2 And f(1) = 128 And Crc16(f, 9) = 256 * f(9) + f(10)
        End If
        Dim sum As Integer = 0
        For i As Integer = 0 To 6
            sum = sum + f(i)
        Next
        Return (sum And &HFF) = f(7)
    End Function

    ' Antwort: command Xor &HC0, own short id, number and value as below
    Private Sub Answer(ByVal command As Integer, ByVal number As Integer, ByVal value As Integer)
        Dim rNumber As Integer = number
        Dim rValue As Integer = value

        Select Case command
            Case 1, 2 'Parameter lesen / verifizieren
                If number <= 300 Then rValue = pL(number) Else rValue = 0
            Case 3 'Parameter vormerken
                Staged(number) = value
            Case 4 'Parameter übernehmen
                If Staged.ContainsKey(number) And number <= 300 Then
                    pL(number) = Staged(number)
                    Staged.Remove(number)
                    Console.WriteLine("parameter " & number & " = " & pL(number))
                End If
            Case 5 'volle Id
                rNumber = (LongId >> 16) And &HFFFF
                rValue = LongId And &HFFFF
            Case 6 'Istwerte
                rValue = CurrentValue(number)
            Case 7 'Historie: value 0 = Wert, 1 = Zeit
                rValue = HistoryValue(number, value)
            Case 12, 13 'Kommandos
                Console.WriteLine("command " & command & ": number " & number & ", value " & value)
        End Select

        Dim reply(10) As Byte
        Dim offset As Integer = 0
        If BTActive Then
            reply(0) = 2
            reply(1) = 128
            offset = 2
        End If
        reply(offset) = (command Xor &HC0) And &HFF
        reply(offset + 1) = ShortId >> 8
        reply(offset + 2) = ShortId And &HFF
        reply(offset + 3) = (rNumber >> 8) And &HFF
        reply(offset + 4) = rNumber And &HFF
        reply(offset + 5) = (rValue >> 8) And &HFF
        reply(offset + 6) = rValue And &HFF
        If BTActive Then
            Dim crc As UShort = Crc16(reply, 9)
            reply(9) = crc >> 8
            reply(10) = crc And &HFF
            Port.Write(reply, 0, 11)
        Else
            Dim sum As Integer = 0
            For i As Integer = 0 To 6
                sum = sum + reply(i)
            Next
            reply(7) = sum And &HFF
            Port.Write(reply, 0, 8)
        End If
    End Sub

    Private Function CurrentValue(ByVal number As Integer) As Integer
        Select Case number
            Case 7 : Return 462 'Drehmoment-Offset (Wizzard AutoDEL/DEROffset -> P133/134)
            Case 16 : Return 16384 'Sollwert, 32767 = 20 mA
            Case 19 : Return SwitchPos * 256 'Wahlschalter im High-Byte, 3 = bereit
            Case 24 : Return Firmware
            Case 25 : Return pL(98) 'Smartcode-Worte
            Case 26 : Return pL(99)
        End Select
        Return 0
    End Function

    ' Entry 20 counts up on every value read, so it changes from read to read.
    Private Function HistoryValue(ByVal number As Integer, ByVal which As Integer) As Integer
        If which = 0 Then
            If number = 20 Then
                Hist20 = Hist20 + 1
                Return 1000 + Hist20
            End If
            Return (number * 7 + 3) And &HFFFF
        End If
        Return (number * 60 + If(number = 20, Hist20, 0)) And &HFFFF
    End Function

    ' same as SerialClass.Crc16
    Private Function Crc16(ByRef data() As Byte, ByVal dataLength As Integer) As UShort
        Dim i As Integer
        Dim crc As UShort
        crc = &H0

        For i = 0 To dataLength - 1
            crc = crc >> 8 Or crc << 8
            crc = crc Xor data(i)
            crc = crc Xor (crc And &HFF) >> 4
            crc = crc Xor crc << 8 << 4
            crc = crc Xor (crc And &HFF) << 4 << 1
        Next

        Return crc
    End Function

End Module
