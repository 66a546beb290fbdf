' serialClass gegen den Ersatzantrieb und gegen ein Gerät, das der Test selbst spielt; Info und Historie des Programms.
Public Class SerialTests

    ' Lesen, Schreiben und Zurücklesen, volle Id, Historie: IrDA (Vorgabe) und Bluetooth
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub SerialClassLiestUndSchreibtImAntrieb(ByVal Bluetooth As Boolean)
        Hauptfenster() ' serialClass protokolliert über Main
        ' The stub restarts in Bluetooth or default mode before the port is opened.
        Ersatzantrieb.Starten(If(Bluetooth, "--bt", ""))
        Dim s As New serialClass With {.BTActive = Bluetooth}
        Dim KurzId, Wert, Zeit As Integer
        Dim Id As UInteger
        Try
            Assert.Equal(serialClass.errorCodes.OK, s.OpenPort(Ersatzantrieb.Port))
            Assert.Equal(serialClass.errorCodes.OK, s.FullIdRead(KurzId, Id))
            ' The stub answers with short id 17 and full id 1234567.
            Assert.Equal(17, KurzId)
            Assert.Equal(1234567UI, Id)
            ' Later parameter calls address the drive by the short id just read.
            s.SetId(KurzId)
            Assert.Equal(serialClass.errorCodes.OK, s.ParameterRead(48, Wert))
            Assert.Equal(Ersatzparameter()(48), Wert)
            Assert.Equal(serialClass.errorCodes.OK, s.ParameterWrite(96, 40000))
            Assert.Equal(serialClass.errorCodes.OK, s.ParameterRead(96, Wert))
            Assert.Equal(40000, Wert)
            ' Cleared, so ParameterVerify has to fill in the value itself.
            Wert = 0
            Assert.Equal(serialClass.errorCodes.OK, s.ParameterVerify(96, Wert))
            Assert.Equal(40000, Wert)
            Assert.Equal(serialClass.errorCodes.OK, s.HistoryRead(5, Wert, Zeit))
            ' History entries follow value n*7+3 and time n*60: entry 5 gives 38 and 300.
            Assert.Equal(38, Wert)
            Assert.Equal(300, Zeit)
        Finally
            s.ClosePort()
            ' Restarts the stub in its default mode for the following tests.
            Ersatzantrieb.Starten()
        End Try
    End Sub

    ' Der Test spielt das Gerät: erst Antworten mit falscher Prüfsumme, dann nur das Echo, dann keine mehr; zuletzt fehlt der Port
    <Fact>
    Public Sub FalschePruefsummeStummerUndFehlenderPortGebenIhreFehler()
        Hauptfenster()
        ' socat links the pty ends X and Y. serialClass talks on X while the test plays the device
        ' on Y.
        Dim X As String = IO.Path.Combine(Ersatzantrieb.Ordner, "X"), Y As String = IO.Path.Combine(Ersatzantrieb.Ordner, "Y")
        ' Old links are removed, so the wait below sees only the new pair.
        IO.File.Delete(X)
        IO.File.Delete(Y)
        Dim Paar As Process = Process.Start(New ProcessStartInfo("socat", "pty,link=" & X & ",raw,echo=0 pty,link=" & Y & ",raw,echo=0") With {.UseShellExecute = False})
        Dim Geraet As New IO.Ports.SerialPort(Y, 115200)
        Dim s As New serialClass
        Dim Antworten As Boolean = True, Echo As Boolean = False
        Dim Wert As Integer
        Try
            ' Waits up to 50 × 100 ms = 5 s for socat to create both links.
            For i As Integer = 1 To 50
                If IO.File.Exists(X) And IO.File.Exists(Y) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Geraet.Open()
            ' Jeder Rahmen mit gültiger Prüfsumme bekommt die richtige Antwort mit Prüfsumme + 1
            Dim Spieler As New Threading.Thread(Sub()
                                                    ' Collects bytes across reads, because a frame can
                                                    ' arrive in pieces.
                                                    Dim Puffer As New List(Of Byte)
                                                    While Antworten
                                                        Dim n As Integer = Geraet.BytesToRead
                                                        If n = 0 Then
                                                            Threading.Thread.Sleep(2)
                                                            Continue While
                                                        End If
                                                        Dim Daten(n - 1) As Byte
                                                        n = Geraet.Read(Daten, 0, n)
                                                        If Echo Then
                                                            Geraet.Write(Daten, 0, n)
                                                            Continue While
                                                        End If
                                                        Puffer.AddRange(Daten.Take(n))
                                                        ' A frame is 8 bytes, and byte 7 is the low byte of
                                                        ' the sum of bytes 0 to 6. For example, a sum of
                                                        ' &H1F3 needs checksum &HF3.
                                                        While Puffer.Count >= 8
                                                            Dim Rahmen() As Byte = Puffer.Take(8).ToArray()
                                                            If (Rahmen.Take(7).Sum(Function(b) CInt(b)) And 255) = Rahmen(7) Then
                                                                Puffer.RemoveRange(0, 8)
                                                                ' The reply flips the top two bits of byte 0 and
                                                                ' then gets sum+1 as its checksum, so every answer
                                                                ' fails serialClass's check.
                                                                Rahmen(0) = Rahmen(0) Xor &HC0
                                                                Rahmen(7) = (Rahmen.Take(7).Sum(Function(b) CInt(b)) + 1) And 255
                                                                Geraet.Write(Rahmen, 0, 8)
                                                            Else
                                                                ' On a checksum mismatch one byte is dropped, to
                                                                ' find the next frame boundary.
                                                                Puffer.RemoveAt(0)
                                                            End If
                                                        End While
                                                    End While
                                                End Sub)
            Spieler.IsBackground = True
            Spieler.Start()
            ' Opening the port already exchanges a frame, so it reports the bad checksum.
            Assert.Equal(serialClass.errorCodes.ChecksumError, s.OpenPort(X))
            Assert.Equal(serialClass.errorCodes.ChecksumError, s.ParameterRead(20, Wert))
            Echo = True ' Bluetooth: das Echo ist keine Antwort auf die Verbindungsprüfung
            s.BTActive = True
            Assert.Equal(serialClass.errorCodes.Err, s.OpenPort(X))
            s.BTActive = False
            ' Stopping and joining the player leaves Y silent for the next calls.
            Antworten = False
            Spieler.Join()
            ' Stummer Port: die Wiederöffnung in SingleProtocol endet, spätestens nach 10 s
            Dim Lesen = Threading.Tasks.Task.Run(Function() s.ParameterRead(20, Wert))
            Assert.True(Lesen.Wait(10000), "ParameterRead endet nicht")
            Assert.Equal(serialClass.errorCodes.Err, Lesen.Result)
            s.BTActive = True ' Bluetooth öffnet nicht neu: NoAnswer
            Assert.Equal(serialClass.errorCodes.NoAnswer, s.ParameterRead(20, Wert))
            s.ClosePort()
            ' With the stub stopped, its port A no longer exists and cannot be opened.
            Ersatzantrieb.Stoppen()
            Assert.Equal(serialClass.errorCodes.ErrorOpenComPort, s.OpenPort(Ersatzantrieb.Port))
        Finally
            ' Runs even after a failed assertion: it ends the player loop and kills socat, which
            ' removes the pty pair.
            Antworten = False
            s.ClosePort()
            Geraet.Close()
            Paar.Kill()
            Paar.WaitForExit()
            Ersatzantrieb.Starten()
        End Try
    End Sub

    ' Info > Update: Fabriknummer und Firmware eines Antriebs mit oberstem Bit in der vollen Id; ohne Antrieb das Fehlerfenster, Port zu
    <Fact>
    Public Sub InfoUpdateZeigtDenAntriebOderMeldetDassErNichtAntwortet()
        Dim m As Main = Hauptfenster()
        Dim fmInfo As Info = Feld(m, "fmInfo")
        Dim Werte() As Integer = Ersatzparameter()
        Try
            Ersatzantrieb.Starten("--id 4294901761")
            fmInfo.fmUpdate.PerformClick()
            ' The factory number is parameter 21 then 20, each five digits; for example 12 and
            ' 4711 would give "00012 04711".
            Assert.Contains(Format(Werte(21), "00000") & " " & Format(Werte(20), "00000"), fmInfo.InfoText.Text)
            Assert.Contains("Firmware: 1.450", fmInfo.InfoText.Text)
            ' The port must be closed again after the update.
            Assert.False(Feld(Feld(m, "comm"), "ComPort").IsOpen)
            Assert.Empty(Application.OpenForms.OfType(Of ErrorBox)())
            Ersatzantrieb.Stoppen()
            fmInfo.fmUpdate.PerformClick()
            ' The error box is already open when the click returns, so it is not shown modally.
            Dim Fehler() As ErrorBox = Application.OpenForms.OfType(Of ErrorBox)().ToArray()
            Assert.Single(Fehler)
            Fehler(0).Close()
            Assert.False(Feld(Feld(m, "comm"), "ComPort").IsOpen)
        Finally
            Ersatzantrieb.Starten()
        End Try
    End Sub

    ' Historie > Update: Wert n*7+3 und Zeit n*60 jedes Eintrags des Ersatzantriebs
    <Fact>
    Public Sub HistorieListetDieEintraegeDesAntriebs()
        Dim m As Main = Hauptfenster()
        Dim fmHistory As History = Feld(m, "fmHistory")
        fmHistory.fmUpdate.PerformClick()
        Dim Zeilen() As String = fmHistory.HistoryText.Lines.Where(Function(z) z <> "").ToArray()
        ' Ten lines, or 100 when HistoryFull is set; only the first ten are checked.
        Assert.Equal(If(fmHistory.HistoryFull, 100, 10), Zeilen.Length)
        For n As Integer = 0 To 9
            Assert.StartsWith(Format(n + 1, "00") & ": ", Zeilen(n))
            ' For example, n = 2 gives a line starting "03: " that contains " 17, " and ends with
            ' " 120".
            Assert.Contains(" " & (n * 7 + 3) & ", ", Zeilen(n))
            Assert.EndsWith(" " & (n * 60), Zeilen(n))
        Next
        Assert.Empty(Application.OpenForms.OfType(Of ErrorBox)())
        Assert.False(Feld(Feld(m, "comm"), "ComPort").IsOpen)
    End Sub

End Class
