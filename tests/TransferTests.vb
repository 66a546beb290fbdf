' Laden aus dem und Speichern in den Antrieb (Menü Antrieb, TransferWizzard) gegen den Ersatzantrieb
Public Class TransferTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so these fields and the constructor run again
    ''' before every test.
    ''' </summary>
    Private ReadOnly m As Main = Hauptfenster()
    Private ReadOnly smart As Smart = Feld(m, "fmSmart")
    Private ReadOnly tw As TransferWizzard = Feld(m, "fmTransferWizzard")
    Private ReadOnly Werte() As Integer = Ersatzparameter()
    Private ReadOnly Notbremse As Timer

    Public Sub New()
        ' Each test starts against the stub in its default mode.
        Ersatzantrieb.Starten()
        ' Ein Ablauf, der hängen bleibt, wird nach 60 s abgebrochen, damit der Test fehlschlägt statt zu hängen
        Dim Ende As Date = Now.AddSeconds(60)
        Notbremse = Sobald(Function() Now > Ende, Sub() tw.Close())
        ' Column 1 and the form are zeroed, so a value seen after a load comes from the drive, and
        ' a value of 0 in slot 4 means nothing was loaded.
        For n As Integer = 0 To 300
            m.pL(n, 1) = 0
        Next
        Aufruf(m, "ParameterToForm", 1)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Stopped, so the timer cannot close the wizard of a later test.
        Notbremse.Stop()
        Ersatzantrieb.Starten()
    End Sub

    Private Function Formular() As Integer()
        ' Reads the form into column 2, which leaves column 1 as it was.
        Aufruf(m, "FormToParameter", 2)
        Return Enumerable.Range(0, 301).Select(Function(n) m.pL(n, 2)).ToArray()
    End Function

    <Fact>
    Public Sub LadenZeigtDenAntriebUndSpeichernAendertNurKundenparameter()
        m.mLoadParameter.PerformClick()
        Dim Geladen() As Integer = Formular()
        For n As Integer = 0 To 299
            ' Compares parameters 0 to 299 except 97 to 99.
            If n < 97 Or n > 99 Then Assert.True(Werte(n) = Geladen(n), "Parameter " & n)
        Next
        ' One customer field (slot 4) and LCD contrast (slot 296, a system parameter) are changed;
        ' only the first may reach the drive.
        smart.fmfAufOrt.Value = smart.fmfAufOrt.Value + 1
        smart.fmLCDKontrast.Value = smart.fmLCDKontrast.Value + 1
        ' Queued before the menu click, because the transfer wizard runs modally.
        Sobald(Function() tw.bCW22Save.Visible, Sub() tw.bCW22Save.PerformClick())
        m.mSafeParameter.PerformClick()
        Assert.Contains("parameter 4 = " & Formular()(4), Protokoll())
        Assert.DoesNotContain("parameter 296 =", Protokoll())
    End Sub

    ' Der Assistent liest Kennung und Seriencode mit: kein neuer Seriencode, Speichern gleich danach ist derselbe Antrieb (2.2)
    <Fact>
    Public Sub AssistentLiestOhneNeuenSeriencodeUndSpeichertInDenselbenAntrieb()
        Sobald(Function() tw.bCW20Read.Visible, Sub() tw.bCW20Read.PerformClick())
        m.mCustomerWizzard.PerformClick()
        ' Reading must not write back the identification and serial-code parameters.
        For Each n As Integer In {48, 49, 58, 59}
            Assert.DoesNotContain("parameter " & n & " =", Protokoll())
        Next
        smart.fmfAufOrt.Value = smart.fmfAufOrt.Value + 1
        Dim Art As String = Nothing
        Sobald(Function() tw.bCW20Write.Visible, Sub() tw.bCW20Write.PerformClick())
        ' The capture happens while the save step is running.
        Sobald(Function() tw.fmTimerStatus.Text = "2.2-Save", Sub() Art = tw.fmArt.Text)
        m.mCustomerWizzard.PerformClick()
        Assert.Equal("2.2", Art)
        Assert.Contains("parameter 4 = " & Formular()(4), Protokoll())
    End Sub

    <Fact>
    Public Sub EineSeiteLadenUndSpeichern()
        smart.Panel.SelectedTab = smart.TabPageSpeed
        m.mLoadParameterSingle.PerformClick()
        Assert.Equal(Werte(5), Formular()(5))
        ' Parameter 2 is not on the speed page, so it keeps the 0 from the constructor.
        Assert.Equal(0, Formular()(2))
        smart.fmfZuOrt.Value = smart.fmfZuOrt.Value + 1
        m.mSaveParameterSingle.PerformClick()
        Assert.Contains("parameter 5 = " & Formular()(5), Protokoll())
    End Sub

    ' Eine System-Registerkarte wird nur geschrieben, wenn SecuritySettings sie freigeschaltet hat
    <Fact>
    Public Sub SystemseiteWirdNurFreigeschaltetGeschrieben()
        ' A copy of the lock table, so the finally block can restore it.
        Dim Gesperrt() As Byte = CType(Feld(m, "ap"), Byte()).Clone()
        smart.Panel.SelectedTab = smart.TabPageSystem1
        m.mLoadParameterSingle.PerformClick()
        smart.fmLCDKontrast.Value = smart.fmLCDKontrast.Value + 1
        m.mSaveParameterSingle.PerformClick()
        ' While the system page is locked, its save leaves parameter 296 unwritten.
        Assert.DoesNotContain("parameter 296 =", Protokoll())
        Try
            FeldSetzen(m, "mySystemParameter1Visible", CByte(1))
            Aufruf(m, "ParameterFreigeben")
            m.mSaveParameterSingle.PerformClick()
        Finally
            ' Restored, so the page is locked again for later tests.
            FeldSetzen(m, "mySystemParameter1Visible", CByte(0))
            FeldSetzen(m, "ap", Gesperrt)
        End Try
        Assert.Contains("parameter 296 = " & Formular()(296), Protokoll())
    End Sub

    <Fact>
    Public Sub OhneWahlschalterAufFernWartetDasLesen()
        Ersatzantrieb.Starten("--switch", "2")
        Dim Ende As Date = Date.MaxValue
        Dim Stand As String = Nothing
        ' One second after the switch check starts, the second timer records the state and
        ' cancels. Date.MaxValue keeps it idle until then.
        Sobald(Function() tw.fmTimerStatus.Text = "2.1-checkSwitch", Sub() Ende = Now.AddSeconds(1))
        Sobald(Function() Now > Ende, Sub()
                                          Stand = tw.fmTimerStatus.Text & " " & tw.fmCW21OK3.Visible & " " & tw.fmCW21OK4.Visible
                                          tw.bCancel.PerformClick()
                                      End Sub)
        m.mLoadParameter.PerformClick()
        ' With the switch on 2, OK3 is shown, OK4 is not, and the wizard stays at the switch
        ' check.
        Assert.Equal("2.1-checkSwitch True False", Stand)
        Assert.Equal(0, Formular()(4))
    End Sub

    <Fact>
    Public Sub AbbruchBeimSchreibenSchliesstDenPort()
        Dim Offen As Boolean = True
        m.mLoadParameter.PerformClick()
        ' The abort comes once saving passes 5 % progress. The port state is taken at the moment
        ' the wizard closes.
        Sobald(Function() tw.fmTimerStatus.Text = "2.2-Save" AndAlso tw.fmCW22Progress.Value > 5,
               Sub()
                   tw.bCW22Abort.PerformClick()
                   AddHandler tw.FormClosing, Sub() Offen = CType(Feld(Feld(m, "comm"), "ComPort"), IO.Ports.SerialPort).IsOpen
               End Sub)
        Sobald(Function() tw.bCW22Save.Visible, Sub() tw.bCW22Save.PerformClick())
        smart.fmPIDSollFix.Text = "12.3"
        m.mSafeParameter.PerformClick()
        Assert.False(Offen)
        ' The aborted save never reaches parameter 288, the field set to 12.3 below.
        Assert.DoesNotContain("parameter 288 =", Protokoll())
    End Sub

    <Fact>
    Public Sub OhneAntriebMeldetDasLesenDenFehler()
        Ersatzantrieb.Stoppen()
        Sobald(Function() tw.fmIrdaError.Text <> "", Sub() tw.bCancel.PerformClick())
        m.mLoadParameter.PerformClick()
        ' With the stub stopped, the wizard shows error code "6" and loads nothing.
        Assert.Equal("6", tw.fmIrdaError.Text)
        Assert.Equal(0, Formular()(4))
    End Sub

End Class
