' Der Abgleich-Assistent (Wizzard) am Ersatzantrieb
Public Class WizzardTests

    ''' <summary>
    ''' Collects the text of every message box closed during the test.
    ''' </summary>
    Private Meldungen As New List(Of String)

    ' Öffnet den Assistenten wie Main.mMaxauto_Click, aber nicht modal (Load öffnet den Port), führt Aktion
    ' aus und schließt ihn wieder (Closing schließt den Port). Meldungsfenster werden gesammelt und geschlossen.
    Private Sub MitWizzard(ByVal Aktion As Action(Of Wizzard))
        Dim m As Main = Hauptfenster()
        Dim w As New Wizzard()
        ' Unlike Sobald, this timer keeps running, so it catches every message box, including the
        ' one raised while the wizard loads.
        Dim Uhr As New Timer With {.Interval = 50}
        AddHandler Uhr.Tick, Sub()
                                 ' A snapshot is taken because closing a form changes OpenForms
                                 ' during the loop.
                                 For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                     If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                                         Meldungen.Add(Feld(f, "msgbox_text"))
                                         f.Close()
                                     End If
                                 Next
                             End Sub
        Uhr.Start()
        ' Port and standard path are copied from the main window before Show, because loading
        ' opens the port.
        w.fmMyCom.Text = Feld(m, "myCOM")
        w.myStandardPath.Text = Feld(m, "myStandardPath")
        Try
            w.Show()
            Aktion(w)
        Finally
            ' Closing in finally also closes the wizard's port when an assertion fails.
            w.Close()
            Uhr.Dispose()
        End Try
    End Sub

    ' Lässt die Timer des Assistenten laufen, bis Bedingung gilt oder die Frist um ist
    Private Function Warten(ByVal Bedingung As Func(Of Boolean), ByVal Sekunden As Integer) As Boolean
        Dim Frist As Date = Now.AddSeconds(Sekunden)
        While Not Bedingung() AndAlso Now < Frist
            ' Pumps messages on this thread, so the wizard's timers keep ticking while the test
            ' waits.
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
        ' Checked once more, so a condition met right at the deadline still counts.
        Return Bedingung()
    End Function

    ' Jeder Set-Knopf schreibt sein Feld in den Parameter, den "Parameter laden" in dieses Feld liest;
    ' die Fabriknummer nur vollständig. Ohne Antrieb (Port nicht zu öffnen) zeigen sie Error.
    <Fact>
    Public Sub SetKnoepfeSchreibenIhrenParameterUndZeigenOKOderError()
        Ersatzantrieb.Starten()
        MitWizzard(Sub(w)
                       w.TabControl1.SelectedTab = w.TabPage7
                       ' Each tuple is the set button, its field, the parameter number, the value
                       ' and the status label. For example, SetLCD writes 200 to parameter 296.
                       For Each k In {Tuple.Create(w.SetRot, w.fmPotiSinn, 11, 1, w.StatePotiSinn), Tuple.Create(w.SetLCD, w.fmLCDKontrast, 296, 200, w.StateLCDKontrast),
                                      Tuple.Create(w.SetLCDGain, w.fmLCDGain, 298, 700, w.StateLCDGain), Tuple.Create(w.SetGMRType, w.fmGMRType, 47, 2, w.StateGMRType),
                                      Tuple.Create(w.SetFUnr, w.fmFUnr, 136, 7, w.StateFUnr), Tuple.Create(w.SetAntriebsnr, w.fmAntriebsnr, 297, 9, w.StateAntriebsnr)}
                           k.Item2.Value = k.Item4
                           k.Item1.PerformClick()
                           Assert.Equal("OK", k.Item5.Text)
                           ' The trailing vbLf pins the exact value, so 200 cannot match a logged
                           ' 2000.
                           Assert.Contains("parameter " & k.Item3 & " = " & k.Item4 & vbLf, Ersatzantrieb.Protokoll())
                       Next
                       w.fmProjektSub.SelectedValue = 1
                       w.SetProjekt.PerformClick()
                       Assert.Equal("OK", w.StateProjekt.Text)
                       Assert.Contains("parameter 88 = 1" & vbLf, Ersatzantrieb.Protokoll())
                       w.TabControl1.SelectedTab = w.TabPage2
                       w.fmFabNrL.Text = "4712"
                       ' Without the high part the factory number is refused, and nothing is
                       ' written to parameter 20.
                       w.fmFabNrH.Text = ""
                       w.SetFabNo.PerformClick()
                       Assert.Equal("Error", w.StateFabNo.Text)
                       Assert.DoesNotContain("parameter 20 =", Ersatzantrieb.Protokoll())
                       w.fmFabNrH.Text = "13"
                       w.SetFabNo.PerformClick()
                       Assert.Equal("OK", w.StateFabNo.Text)
                       ' With both parts set, the low part 4712 goes to parameter 20.
                       Assert.Contains("parameter 20 = 4712" & vbLf, Ersatzantrieb.Protokoll())
                   End Sub)
        Ersatzantrieb.Stoppen()
        Try
            MitWizzard(Sub(w)
                           ' The failed port open during Show raised one box, which the timer has
                           ' already closed and recorded.
                           Assert.Equal({"Error opening IRDA"}, Meldungen)
                           w.TabControl1.SelectedTab = w.TabPage7
                           w.SetLCD.PerformClick()
                           Assert.Equal("Error", w.StateLCDKontrast.Text)
                       End Sub)
        Finally
            Ersatzantrieb.Starten()
        End Try
    End Sub

    ' Wort -> Kästchen beim Verlassen des Feldes, Kästchen -> Wort bei jedem Haken; Kästchen n ist Bit n-1
    <Fact>
    Public Sub SmartcodeKaestchenUndWortBleibenImGleichschritt()
        MitWizzard(Sub(w)
                       w.TabControl1.SelectedTab = w.TabPage6
                       Dim Kaestchen() As CheckBox = {w.fmcb01, w.fmcb02, w.fmcb03, w.fmcb04, w.fmcb05, w.fmcb06, w.fmcb07, w.fmcb08,
                                                      w.fmcb09, w.fmcb10, w.fmcb11, w.fmcb12, w.fmcb13, w.fmcb14, w.fmcb15, w.fmcb16}
                       ' &H8013 has bits 0, 1, 4 and 15 set, so boxes 1, 2, 5 and 16 must be
                       ' ticked.
                       w.fmSmartcodeLow.Value = &H8013
                       ' OnLeave is called by reflection to act as if the field lost focus.
                       Aufruf(w.fmSmartcodeLow, "OnLeave", EventArgs.Empty)
                       For n As Integer = 0 To 15
                           Assert.True(Kaestchen(n).Checked = ((&H8013 >> n And 1) = 1), "fmcb" & (n + 1))
                       Next
                       w.fmcb03.Checked = True
                       ' Box 3 is bit 2: &H8013 + 4 = &H8017.
                       Assert.Equal(&H8017, CInt(w.fmSmartcodeLow.Value))
                       w.fmcb16.Checked = False
                       ' Clearing box 16 removes bit 15: &H8017 − &H8000 = &H17.
                       Assert.Equal(&H17, CInt(w.fmSmartcodeLow.Value))
                       w.lbselectall.PerformClick()
                       Assert.Equal(65535D, w.fmSmartcodeLow.Value)
                       Assert.True(Kaestchen.All(Function(c) c.Checked))
                       w.lbselectnone.PerformClick()
                       Assert.Equal(0D, w.fmSmartcodeLow.Value)
                       Assert.True(Kaestchen.All(Function(c) Not c.Checked))
                   End Sub)
    End Sub

    ' Timer_Work: Port, Kommunikation (mit Firmware), dann das letzte OK nur mit dem Wahlschalter auf 3
    <Fact>
    Public Sub MaxautoStatusErreichtDasLetzteOKNurMitSchalterAuf3()
        Try
            For Each Schalter As Integer In {2, 3}
                Ersatzantrieb.Starten("--switch", Schalter)
                MitWizzard(Sub(w)
                               ' Waits up to 10 s for the communication step; by then port and
                               ' firmware must also be confirmed.
                               Assert.True(Warten(Function() w.fmMaxautoWizzardOK3.Visible, 10), "Kommunikation")
                               Assert.True(w.fmMaxautoWizzardOK1.Visible AndAlso w.fmMaxautoWizzardOK2.Visible)
                               Assert.Contains("Firmware: 1.450", w.lbMaxautoWizzardText5.Text)
                               ' The last OK must appear within 1 s with the switch on 3, and must
                               ' not appear with the switch on 2.
                               Assert.Equal(Schalter = 3, Warten(Function() w.fmMaxautoWizzardOK4.Visible, 1))
                           End Sub)
            Next
        Finally
            Ersatzantrieb.Starten()
        End Try
    End Sub

    ' "Parameter laden" zeigt die Werte des Antriebs, "Parameter speichern" schreibt genau sie zurück.
    ' Drehmomente im Bereich der Felder (30 bis 100, größere begrenzen sie), dazu Werte für die Umrechnungen
    ' (Kalibrierung, 20mA, KKS).
    <Fact>
    Public Sub ParameterLadenUndSpeichernStellenDenAntriebWiederHer()
        Dim Werte() As Integer = Ersatzparameter()
        ' Torques 100, 80 and 90 lie in the fields' range. 125 and 65411 test the conversions:
        ' 65411 taken as signed 16 bits is 65411 − 65536 = −125, hence −1.25.
        Werte(15) = 100 : Werte(2) = 80 : Werte(3) = 90 : Werte(138) = 125 : Werte(163) = 65411 : Werte(90) = 1641
        Dim Datei As String = IO.Path.Combine(IO.Path.GetTempPath(), "smarttool-wizzard.dat")
        ' Written as "n : value" for parameters 0 to 300, which the stub loads through --params.
        IO.File.WriteAllLines(Datei, Enumerable.Range(0, 301).Select(Function(n) n & " : " & Werte(n)))
        Try
            Ersatzantrieb.Starten("--params", Datei)
            MitWizzard(Sub(w)
                           w.Button27.PerformClick()
                           Assert.Equal(80D, w.fmMaxMAuf.Value)
                           Assert.Equal(1.25D, w.fmDrehmoKalibLinks.Value)
                           Assert.Equal(-1.25D, w.fmOut20mAKorr2.Value)
                           Assert.StartsWith("AAA ", w.fmKKS.Text)
                           Assert.Equal("4711", w.fmFabNrL.Text)
                           ' The drive's parameter 296 is changed after loading, so the save has
                           ' to put back the loaded value.
                           Hauptfenster().IRDASetParameter(296, 99)
                           ' Only log text written after this point is compared.
                           Dim Vorher As Integer = Ersatzantrieb.Protokoll().Length
                           w.Button28.PerformClick()
                           ' The test expects exactly one write, 296 back to 128; everything
                           ' unchanged since loading stays unwritten.
                           Assert.Equal("parameter 296 = 128" & vbLf, Ersatzantrieb.Protokoll().Substring(Vorher))
                           Assert.Empty(Meldungen)
                       End Sub)
        Finally
            Ersatzantrieb.Starten()
        End Try
    End Sub

    ' Extras > Smartcode bietet nur die Smartcode-Seite: keine andere Seite, kein Speichern, nichts wird
    ' geschrieben; der Abgleich-Assistent gibt "Smartcode setzen" nur mit dem Lizenzbit frei
    <Fact>
    Public Sub SmartcodeMenueOeffnetNurDieSmartcodeSeite()
        Dim m As Main = Hauptfenster()
        Dim Seiten As New List(Of String)
        Dim Speichern As Boolean = True
        Dim Setzen As Boolean = True
        Ersatzantrieb.Starten()
        ' Armed before the menu click because the wizard opens modally. Selecting every page in
        ' turn shows where the selection actually ends up.
        BeiFenster("Wizzard", Sub(f)
                                  Dim w As Wizzard = f
                                  For Each Seite As TabPage In w.TabControl1.TabPages
                                      w.TabControl1.SelectedTab = Seite
                                      Seiten.Add(w.TabControl1.SelectedTab.Name)
                                  Next
                                  Speichern = w.Button28.Visible
                                  w.Close()
                              End Sub)
        m.mSmartcode.PerformClick()
        ' Whatever page is chosen, only TabPage6 is ever selected.
        Assert.Equal({"TabPage6"}, Seiten.Distinct())
        Assert.False(Speichern)
        Assert.DoesNotContain("parameter", Ersatzantrieb.Protokoll())
        BeiFenster("Wizzard", Sub(f)
                                  Setzen = CType(f, Wizzard).SetSmartcode.Enabled
                                  f.Close()
                              End Sub)
        ' Opened the normal way, the wizard must still keep "set Smartcode" disabled.
        m.mMaxauto.PerformClick()
        Assert.False(Setzen)
    End Sub

    ' Der Parameterauszug liest die Parameter des Antriebs und speichert sie mit der Firmware über den Dialog als .dat
    <Fact>
    Public Sub ParameterauszugSchreibtEineDatDatei()
        Dim Datei As String = IO.Path.Combine(IO.Path.GetTempPath(), "smarttool-auszug.dat")
        Dim Vorschlag As String = Nothing
        IO.File.Delete(Datei)
        Ersatzantrieb.Starten()
        MitWizzard(Sub(w)
                       w.TabControl1.SelectedTab = w.TabPage14
                       BeiFenster("DialogForm", Sub(f)
                                                    ' The name box is the ComboBox whose suggested text
                                                    ' ends in ".dat".
                                                    Dim Name As ComboBox = f.Controls.OfType(Of ComboBox).First(Function(c) c.Text.EndsWith(".dat"))
                                                    Vorschlag = Name.Text
                                                    Name.Text = Datei
                                                    f.Controls.OfType(Of Button).First(Function(b) b.Text = "Save").PerformClick()
                                                    If f.Visible Then f.Close()
                                                End Sub)
                       w.Button1.PerformClick()
                       ' The extract is finished when WizzardTimer1 stops, within 20 s.
                       Assert.True(Warten(Function() Not w.WizzardTimer1.Enabled, 20))
                       Assert.Empty(Meldungen)
                   End Sub)
        Assert.Equal("0012 4711.dat", Vorschlag)
        Dim Zeilen() As String = IO.File.ReadAllLines(Datei)
        Dim Werte() As Integer = Ersatzparameter()
        For n As Integer = 0 To 299
            ' Str puts a space before non-negative numbers, so parameter 5 with 77 must appear as
            ' " 5 :  77".
            Assert.Contains(Str(n) & " : " & Str(Werte(n)), Zeilen)
        Next
        Assert.Contains(" Ver : 1.450", Zeilen)
    End Sub

End Class
