Partial Public Class Wizzard
    Inherits System.Windows.Forms.Form

    ' Gerätebefehle, deren Nummern in keiner Quelle stehen: hier einmal festgelegt (der
    ' Ersatz-Antrieb in stubs/ zeichnet die Befehle 12/13 auf, die er erhält).
    ' Displaymenü wählen: Kommando 13 (IRDACommandSetSplitted, wie GMR Kalib. mit Nummer 0),
    ' Wert = Menünummer (S2 -> 2, S4 -> 4).
    Private Const CmdGotoMenu As Integer = 1
    ' Logik - Reset und Backup: Kommando 12 (IRDACommandSet, langsame Antwort bis 2 s), Wert 0.
    Private Const CmdLogikReset As Integer = 2
    Private Const CmdBackup As Integer = 3

    ''' <summary>
    ''' Von Extras > Smartcode geöffnet (Main.mSmartcode_Click): nur die Smartcode-Seite TabPage6.
    ''' </summary>
    Public NurSmartcode As Boolean

    Private Sub TabControl1_Selecting(sender As Object, e As TabControlCancelEventArgs) Handles TabControl1.Selecting
        If NurSmartcode AndAlso e.TabPage IsNot TabPage6 Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' Zustandsanzeige wie bei den Set-Knöpfen: OK blau, sonst Error rot mit Beep.
    ''' </summary>
    Private Sub SetState(ByVal State As Label, ByVal ok As Boolean)
        If ok Then
            State.Text = "OK"
            State.ForeColor = System.Drawing.Color.Blue
        Else
            State.Text = "Error"
            State.ForeColor = System.Drawing.Color.Red
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Projektlisten für fmProjekt (PN(k,0)) und fmProjektSub (PN(k,j>=1)); jede Liste endet an
    ''' einem leeren Eintrag. Die Projektdaten stehen nicht in den Quellen: eine Zeile "Standard".
    ''' </summary>
    Private Sub SetPN()
        PN(0, 0) = "Standard"
        PN(0, 1) = "Standard"
        PN(0, 2) = ""
        PN(1, 0) = ""
    End Sub

    Private Function SmartcodeBoxes() As CheckBox()
        Return New CheckBox() {fmcb01, fmcb02, fmcb03, fmcb04, fmcb05, fmcb06, fmcb07, fmcb08, fmcb09, fmcb10, fmcb11, fmcb12, fmcb13, fmcb14, fmcb15, fmcb16}
    End Function

    ''' <summary>
    ''' Smartcode Low in die 16 Kästchen: fmcb01 = 0x0001 (Zeichen 16) bis fmcb16 = 0x8000 (Zeichen 1).
    ''' Gelesen wird Value, das auch eine eben getippte Eingabe schon übernommen hat.
    ''' </summary>
    Private Sub SmartcodeValuechange()
        Dim cb() As CheckBox = SmartcodeBoxes()
        SmartCodeUpdate = 1
        For n As Integer = 0 To 15
            cb(n).Checked = (Mid(Main.ConvertDecimalToBinaryDouble(fmSmartcodeLow.Value), 16 - n, 1) = "1")
        Next
        SmartCodeUpdate = 0
    End Sub

    ''' <summary>
    ''' Die Kästchen zurück in Smartcode Low: Kästchen n zählt 2^(n-1).
    ''' </summary>
    Private Sub SmartcodeCBchange()
        Dim cb() As CheckBox = SmartcodeBoxes()
        Dim a As Integer = 0
        For n As Integer = 0 To 15
            If cb(n).Checked Then a = a + 2 ^ n
        Next
        fmSmartcodeLow.Value = a
    End Sub

    Private Sub fmcb_CheckedChanged(sender As Object, e As EventArgs) Handles fmcb01.CheckedChanged, fmcb02.CheckedChanged, fmcb03.CheckedChanged, fmcb04.CheckedChanged, fmcb05.CheckedChanged, fmcb06.CheckedChanged, fmcb07.CheckedChanged, fmcb08.CheckedChanged, fmcb09.CheckedChanged, fmcb10.CheckedChanged, fmcb11.CheckedChanged, fmcb12.CheckedChanged, fmcb13.CheckedChanged, fmcb14.CheckedChanged, fmcb15.CheckedChanged, fmcb16.CheckedChanged
        If SmartCodeUpdate = 0 Then SmartcodeCBchange()
    End Sub

    Private Sub fmSmartcodeLowHigh_Leave(sender As Object, e As EventArgs) Handles fmSmartcodeLow.Leave, fmSmartcodeHigh.Leave
        SmartcodeValuechange()
    End Sub

    Private Sub SmartcodeSelect(ByVal Checked As Boolean)
        SmartCodeUpdate = 1
        For Each cb As CheckBox In SmartcodeBoxes()
            cb.Checked = Checked
        Next
        SmartCodeUpdate = 0
        SmartcodeCBchange()
    End Sub

    Private Sub lbselectall_Click(sender As Object, e As EventArgs) Handles lbselectall.Click
        SmartcodeSelect(True)
    End Sub

    Private Sub lbselectnone_Click(sender As Object, e As EventArgs) Handles lbselectnone.Click
        SmartcodeSelect(False)
    End Sub

    ''' <summary>
    ''' Beim Betreten von TabPage4/TabPage5: Displaymenü S4 bzw. S2 am Antrieb wählen.
    ''' </summary>
    Private Sub IRDAGotoMenu(ByVal menu As String)
        Dim State As Label = StateS4Set
        If menu = "S2" Then State = StateS2Set
        SetState(State, Main.IRDACommandSetSplitted(CmdGotoMenu, Val(Mid(menu, 2))) = IRDAOK)
    End Sub

    Private Sub SetRot_Click(sender As Object, e As EventArgs) Handles SetRot.Click
        SetState(StatePotiSinn, SetOneParameter(11, fmPotiSinn.Text) = IRDAOK)
    End Sub

    Private Sub SetLCD_Click(sender As Object, e As EventArgs) Handles SetLCD.Click
        SetState(StateLCDKontrast, SetOneParameter(296, fmLCDKontrast.Text) = IRDAOK)
    End Sub

    Private Sub SetLCDGain_Click(sender As Object, e As EventArgs) Handles SetLCDGain.Click
        SetState(StateLCDGain, SetOneParameter(298, fmLCDGain.Text) = IRDAOK)
    End Sub

    Private Sub SetGMRType_Click(sender As Object, e As EventArgs) Handles SetGMRType.Click
        SetState(StateGMRType, SetOneParameter(47, fmGMRType.Text) = IRDAOK)
    End Sub

    Private Sub SetFUnr_Click(sender As Object, e As EventArgs) Handles SetFUnr.Click
        SetState(StateFUnr, SetOneParameter(136, fmFUnr.Text) = IRDAOK)
    End Sub

    Private Sub SetAntriebsnr_Click(sender As Object, e As EventArgs) Handles SetAntriebsnr.Click
        SetState(StateAntriebsnr, SetOneParameter(297, fmAntriebsnr.Text) = IRDAOK)
    End Sub

    Private Sub SetProjekt_Click(sender As Object, e As EventArgs) Handles SetProjekt.Click
        SetState(StateProjekt, (SetOneParameter(87, fmProjekt.SelectedValue) = IRDAOK) AndAlso (SetOneParameter(88, fmProjektSub.SelectedValue) = IRDAOK))
    End Sub

    ''' <summary>
    ''' Wie SetElSerie: ID holen und setzen, kein Feld leer, dann 20, 21, 198, 27, 28, 199; Abbruch
    ''' beim ersten Fehler.
    ''' </summary>
    Private Sub SetFabNo_Click(sender As Object, e As EventArgs) Handles SetFabNo.Click
        Dim ok As Boolean = False
        If (Main.IRDAGetFullID(ShortID, LongID) = IRDAOK) AndAlso (Main.IRDASetID(ShortID) = IRDAOK) Then
            If fmFabNrL.Text <> "" And fmFabNrH.Text <> "" And fmElFabNrL.Text <> "" And fmElFabNrH.Text <> "" Then
                ok = (SetOneParameter(20, fmFabNrL.Text) = IRDAOK) AndAlso (SetOneParameter(21, fmFabNrH.Text) = IRDAOK) AndAlso (SetOneParameter(198, fmFabNrCode.SelectedValue) = IRDAOK) AndAlso
                     (SetOneParameter(27, fmElFabNrL.Text) = IRDAOK) AndAlso (SetOneParameter(28, fmElFabNrH.Text) = IRDAOK) AndAlso (SetOneParameter(199, fmElFabNrCode.SelectedValue) = IRDAOK)
            End If
        End If
        SetState(StateFabNo, ok)
    End Sub

    ''' <summary>
    ''' Gegenstück zu Button27 (Parameter laden): dieselbe Liste mit den Umrechnungen rückwärts.
    ''' Smartcode Low/High gehen nur bei alter Firmware als 98/99 zurück; neue Firmware zeigt dort
    ''' die Werte 25/26, deren Kodierung (Main.SmartcodeNew) nicht in den Quellen steht.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        Dim n As Integer
        Dim pNr() As Integer = {15, 2, 3, 133, 134, 138, 139, 163, 277, 289, 19, 135, 11, 296, 20, 21, 198, 27, 28, 199, 29, 30, 48, 49, 58, 59, 131, 130, 298, 47, 136, 297, 87, 88, 90, 91, 92, 93, 94, 95, 98, 99}
        Dim pVal() As Integer = {fmLimitM.Text, fmMaxMAuf.Text, fmMaxMZu.Text, fmDrehmoOffsetLinks.Text, fmDrehmoOffsetRechts.Text,
            CDbl(fmDrehmoKalibLinks.Text) * 100, CDbl(fmDrehmoKalibRechts.Text) * 100,
            Main.ConvFormToParam(fmOut20mAKorr2.Text * 100), Main.ConvFormToParam(fmSRG20mAKorr2.Text * 100), Main.ConvFormToParam(fmPID20mAKorr2.Text * 100),
            fmSprache.SelectedValue, fmInfozeile.Text, fmPotiSinn.Text, fmLCDKontrast.Text,
            Val(fmFabNrL.Text), Val(fmFabNrH.Text), fmFabNrCode.SelectedValue, Val(fmElFabNrL.Text), Val(fmElFabNrH.Text), fmElFabNrCode.SelectedValue,
            Val(fmElCodeL.Text), Val(fmElCodeH.Text), Val(fmElSerie1.Text), Val(fmElSerie2.Text), Val(fmElSerie3.Text), Val(fmElSerie4.Text),
            fmHWConfig.Value, fmBasisConf.Value, fmLCDGain.Text, fmGMRType.Text, fmFUnr.Text, fmAntriebsnr.Text,
            fmProjekt.SelectedValue, fmProjektSub.SelectedValue,
            Main.ConvKKSFormToParam(Mid(fmKKS.Text, 1, 3)), Main.ConvKKSFormToParam(Mid(fmKKS.Text, 4, 3)), Main.ConvKKSFormToParam(Mid(fmKKS.Text, 7, 3)),
            Main.ConvKKSFormToParam(Mid(fmKKS.Text, 10, 3)), Main.ConvKKSFormToParam(Mid(fmKKS.Text, 13, 3)), Main.ConvKKSFormToParam(Mid(fmKKS.Text, 16, 3)),
            fmSmartcodeLow.Text, fmSmartcodeHigh.Text}

        Panel6.Width = 0
        WizzardTimer1.Enabled = False
        Timer_Work.Enabled = False
        If Main.IRDAGetFullID(ShortID, LongID) <> IRDAOK Then GoTo ErrorSetP
        If Main.IRDASetID(ShortID) <> IRDAOK Then GoTo ErrorSetP
        FirmwareVersion = 0
        If Main.IRDAReadValue(24, FirmwareVersion) <> IRDAOK Then GoTo ErrorSetP
        n = UBound(pNr)
        If FirmwareVersion >= Main.Firmware_Smartcodes Then n = n - 2
        For i As Integer = 0 To n
            If SetOneParameter(pNr(i), pVal(i)) <> IRDAOK Then GoTo ErrorSetP
            Panel6.Width = Panel5.Width / (n + 1) * (i + 1)
        Next
        Panel6.Width = 0
        Timer_Work.Enabled = True
        Exit Sub
ErrorSetP:
        Panel6.Width = 0
        MsgBox("Error nicht alle Parameter wurden gesetzt")
        Timer_Work.Enabled = True
    End Sub

    ''' <summary>
    ''' Zufallswort 1..65534 wie der Seriencode in Main (MainTimer1_Tick).
    ''' </summary>
    Private Function RndWord() As Integer
        Return Int((&HFFFE - 1 + 1) * Rnd()) + 1
    End Function

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        Randomize()
        fmElCodeL.Text = RndWord()
        fmElCodeH.Text = RndWord()
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        Randomize()
        ' Das erste Wort liegt wie in Main bei &HFF01..&HFFFE.
        fmElSerie1.Text = &HFF00 + (Int((&HFE - 1 + 1) * Rnd()) + 1)
        fmElSerie2.Text = RndWord()
        fmElSerie3.Text = RndWord()
        fmElSerie4.Text = RndWord()
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        If Main.IRDACommandSet(CmdLogikReset, 0) <> IRDAOK Then Beep()
    End Sub

    Private Sub fmBackup_Click(sender As Object, e As EventArgs) Handles fmBackup.Click
        SetState(StateBackup, Main.IRDACommandSet(CmdBackup, 0) = IRDAOK)
    End Sub

    ''' <summary>
    ''' Druckt die mit "Speichern" gelesenen Parameter über Main: pL in Main.pL(x,1), dann
    ''' Seitenansicht von Main.PrintDocument1, aus der gedruckt wird.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        For x As Integer = 0 To 300
            Main.pL(x, 1) = pL(x)
        Next
        Main.PrintDocument1.PrintController = New Printing.PreviewPrintController()
        Main.PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub TrackBar3_Scroll(sender As Object, e As EventArgs) Handles TrackBar3.Scroll
        fmOut20mAKorr2.Text = (TrackBar3.Value / 100)
    End Sub

    ''' <summary>
    ''' Feld zurück auf den Schieber, in Hundertsteln (wie fmDrehmoKalibLinks_ValueChanged). Value
    ''' übernimmt beim Lesen auch getippten Text; Text ist in ValueChanged noch der alte.
    ''' </summary>
    Private Sub Korrektur_LeaveOrValueChanged(sender As Object, e As EventArgs) Handles fmOut20mAKorr2.ValueChanged, fmOut20mAKorr2.Leave, fmDrehmoKalibLinks.Leave, fmDrehmoKalibRechts.Leave
        If sender Is fmOut20mAKorr2 Then TrackBar3.Value = fmOut20mAKorr2.Value * 100
        If sender Is fmDrehmoKalibLinks Then TrackBar1.Value = fmDrehmoKalibLinks.Value * 100
        If sender Is fmDrehmoKalibRechts Then TrackBar2.Value = fmDrehmoKalibRechts.Value * 100
    End Sub

    ''' <summary>
    ''' WizzardTimer2 ist im Designer eingeschaltet, wird aber nirgends benutzt: er schaltet sich
    ''' beim ersten Tick ab.
    ''' </summary>
    Private Sub WizzardTimer2_Tick(sender As Object, e As EventArgs) Handles WizzardTimer2.Tick
        WizzardTimer2.Enabled = False
    End Sub

    Private Sub Wizzard_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        WizzardTimer1.Enabled = False
        WizzardTimer2.Enabled = False
        Timer_Work.Enabled = False
        ' Erzwungenen 20mA Ausgang zurücknehmen, dann den in Load geöffneten Port schließen.
        If AutoISTCall.Checked Then Set20mAOut()
        Main.IRDAComPortClose()
    End Sub

End Class
