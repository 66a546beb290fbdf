''' <summary>
''' Parameter form, shown by Main as an MDI child. Main copies pL into the fields (ParameterToForm)
''' and back (FormToParameter); this class only labels the fields, fills the drop-down lists and
''' sets the limits and units that depend on the actuator type.
''' </summary>
Public Class Smart

    ' Set while one field of a pair is copied into its twin, so the twin's change event does not
    ' copy the value back.
    Private Spiegel As Boolean

    '**************************************************************************************
    ' Beschriftung: captions in the current UI language. A control with a Tag is labelled with
    ' the key in its Tag (tab pages, check boxes, labels sharing a key), any other Label named
    ' lb... with the key of its own name. Unit labels (eh...) are set by ActuatorTypeChange.
    Public Sub Beschriftung()
        Dim RM As New System.Resources.ResourceManager(GetType(Dictionary))
        Me.Text = RM.GetString("lbParameterlist")
        Beschriften(Me, RM)
    End Sub

    Private Sub Beschriften(ByVal Feld As Control, ByVal RM As System.Resources.ResourceManager)
        Dim c As Control
        For Each c In Feld.Controls
            If Not c.Tag Is Nothing Then
                c.Text = RM.GetString(c.Tag)
            ElseIf TypeOf c Is Label And c.Name.StartsWith("lb") Then
                c.Text = RM.GetString(c.Name)
            End If
            Beschriften(c, RM)
        Next
    End Sub

    '**************************************************************************************
    ' FillItems: every drop-down list as Parameter items (Name = text, Value = parameter value).
    Public Sub FillItems()
        Dim RM As New System.Resources.ResourceManager(GetType(Dictionary))
        Dim cmb As ComboBox

        Fuellen(fmBoolLiArm, Reihe(RM, "BoolLiArm", 2))
        Fuellen(fmDichtZu, Texte(RM, "lbFalse", "lbTrue"))
        Fuellen(fmDichtAuf, Texte(RM, "lbFalse", "lbTrue"))
        Fuellen(fmBoolNSH, Texte(RM, "Aus", "Ein"))
        Fuellen(fmSprache, Reihe(RM, "Language", 4))
        Fuellen(fmTaktfunktion, Reihe(RM, "Takten", 5))
        Fuellen(fmBoolSRGUeber, Reihe(RM, "SollConfig", 5))
        Fuellen(fmBoolPIDUeber, Reihe(RM, "SollConfig", 5))
        Fuellen(fmBoolPID, Reihe(RM, "PIDConfig", 3))
        Fuellen(fmBoolProfibus, Reihe(RM, "ProfiConfig", 4))
        Fuellen(fmPosDisplay, Texte(RM, "lbProzent", "lbKlappe"))
        Fuellen(fmPosMode, Texte(RM, "Aus", "lbPoti", "lbESM"))
        Fuellen(fmLUXOperation, Texte(RM, "LUXOperation100", "LUXOperation75", "LUXOperation50", "LUXOperation25", "LUXOperation0"))
        Fuellen(fmLUXIdle, Texte(RM, "LUXIdle100", "LUXIdle75", "LUXIdle50", "LUXIdle25", "LUXIdle0"))
        ' Code 2 of the torque characteristic is printed with the text Takten4 (Main.PrintPage).
        For Each cmb In New ComboBox() {fmDrehmoKennAuf, fmDrehmoKennZu}
            Fuellen(cmb, Texte(RM, "Takten0", "Takten1", "Takten4"))
        Next
        For Each cmb In New ComboBox() {fmDER, fmDEL, fmWER, fmWEL}
            Fuellen(cmb, Texte(RM, "Aus", "lbFernInput1", "lbFernInput2", "lbFernInput3", "lbFernInput4"))
        Next
        For Each cmb In New ComboBox() {fmFernInput1, fmFernInput2, fmFernInput3, fmFernInput4, fmFernInput5, fmFernInput6, fmFernInput7, fmFernInput8}
            Fuellen(cmb, Reihe(RM, "FernInput", 21))
        Next
        For Each cmb In New ComboBox() {fmRel10MaskSelect, fmRel11MaskSelect, fmRel12MaskSelect, fmRel13MaskSelect, fmRel14MaskSelect, fmRel15MaskSelect, fmRel16MaskSelect, fmRel17MaskSelect, _
                                        fmRelOut1Mask, fmRelOut2Mask, fmRelOut3Mask, fmRelOut4Mask, fmRelOut5Mask, fmRelOut6Mask}
            Fuellen(cmb, Reihe(RM, "FernOutput", 37))
        Next
        For Each cmb In New ComboBox() {fmReal10ConfSelect, fmReal11ConfSelect, fmReal12ConfSelect, fmReal13ConfSelect, fmReal14ConfSelect, fmReal15ConfSelect, fmReal16ConfSelect, fmReal17ConfSelect, _
                                        fmRelOut1Conf, fmRelOut2Conf, fmRelOut3Conf, fmRelOut4Conf, fmRelOut5Conf, fmRelOut6Conf}
            Fuellen(cmb, Reihe(RM, "FernOutputMask", 4))
        Next
        ' No texts for these codes exist: the codes themselves are listed.
        For Each cmb In New ComboBox() {fmLEDfunct, fmHystereseM, fmTakeTimeBase, fmSetpointSource, fmPhaseDetection, fmFailSafeUnit}
            Fuellen(cmb, Reihe(Nothing, "", 10))
        Next
        FillItemsFabNrCode(fmFabNrCode)
        FillItemsFabNrCode(fmElFabNrCode)
    End Sub

    ' Factory number code (parameters 198, 199); also used by Wizzard. No texts exist: codes 0 to 9.
    Public Sub FillItemsFabNrCode(ByVal cmb As ComboBox)
        Fuellen(cmb, Reihe(Nothing, "", 10))
    End Sub

    ' Binds cmb to the texts Liste(0), Liste(1), ... with the values 0, 1, ...; the value
    ' selected before stays selected when it is in the new list.
    Private Sub Fuellen(ByVal cmb As ComboBox, ByVal Liste() As String)
        Dim items As New ArrayList()
        Dim Wert As Object = cmb.SelectedValue
        Dim i As Integer

        For i = 0 To Liste.Length - 1
            items.Add(New Parameter(Liste(i), i))
        Next
        cmb.DropDownStyle = ComboBoxStyle.DropDownList
        cmb.DataSource = items
        cmb.DisplayMember = "Name"
        cmb.ValueMember = "Value"
        If Not Wert Is Nothing Then cmb.SelectedValue = Wert
    End Sub

    ' Texts of the keys Prefix & 0 to Prefix & (Anzahl - 1); without RM the numbers themselves.
    Private Function Reihe(ByVal RM As System.Resources.ResourceManager, ByVal Prefix As String, ByVal Anzahl As Integer) As String()
        Dim Liste(Anzahl - 1) As String
        Dim i As Integer
        For i = 0 To Anzahl - 1
            If RM Is Nothing Then Liste(i) = CStr(i) Else Liste(i) = RM.GetString(Prefix & i)
        Next
        Return Liste
    End Function

    Private Function Texte(ByVal RM As System.Resources.ResourceManager, ByVal ParamArray Keys() As String) As String()
        Dim Liste(Keys.Length - 1) As String
        Dim i As Integer
        For i = 0 To Keys.Length - 1
            Liste(i) = RM.GetString(Keys(i))
        Next
        Return Liste
    End Function

    '**************************************************************************************
    ' ActuatorTypeChange: limits, step, decimal places and unit of the scaled fields for the
    ' actuator type (tables in Main.Menus). Values already in a field are clamped to the new limits;
    ' ParameterToForm widens the limits again for values outside them.
    Public Sub ActuatorTypeChange(ByVal Antriebsnummer As Integer)
        Dim n As Integer = Antriebsnummer

        Grenzen(Main.A_Min_Endlage(n), Main.A_Max_Endlage(n), Main.A_Sprung_Endlage(n), Main.A_EH_Endlage(n), fmPosZu, fmPosAuf)
        Grenzen(Main.A_Min_Abschaltmoment(n), Main.A_Max_Abschaltmoment(n), Main.A_Sprung_Abschaltmoment(n), Main.A_EH_Abschaltmoment(n), fmMaxMAuf, fmMaxMZu, fmLimitM)
        Grenzen(Main.A_Min_Drehzahl(n), Main.A_Max_Drehzahl(n), Main.A_Sprung_Drehzahl(n), Main.A_EH_Drehzahl(n), _
                fmfAufOrt, fmfZuOrt, fmfAufFern, fmfZuFern, fmfAufNot, fmfZuNot, fmfDicht, fmfMin, fmfAufLimit, fmfZuLimit)
        Grenzen(Main.A_Min_Rampe(n), Main.A_Max_Rampe(n), Main.A_Sprung_Rampe(n), Main.A_EH_Rampe(n), fmRampOrt, fmRampFern, fmRampNot)
    End Sub

    ' For a type outside the tables every value is 0 (Choose gives Nothing): the step is then
    ' left as it is.
    Private Sub Grenzen(ByVal Min As Double, ByVal Max As Double, ByVal Sprung As Double, ByVal Einheit As String, ByVal ParamArray Felder() As NumericUpDown)
        Dim Feld As NumericUpDown
        For Each Feld In Felder
            Feld.Minimum = Min
            Feld.Maximum = Max
            If Sprung > 0 Then Feld.Increment = Sprung
            If Sprung = 0.01 Then
                Feld.DecimalPlaces = 2
            ElseIf Sprung = 0.1 Then
                Feld.DecimalPlaces = 1
            Else
                Feld.DecimalPlaces = 0
            End If
            ' Each field has its unit label beside it: fmPosZu -> ehPosZu.
            Feld.Parent.Controls("eh" & Mid(Feld.Name, 3)).Text = Einheit
        Next
    End Sub

    '**************************************************************************************
    ' SmartcodeChange: ParameterToForm ends with the two smartcode words (pL 98, 99). The form
    ' shows them in fmSmartcodeLow/High; nothing else on it depends on them.
    Public Sub SmartcodeChange(ByVal low As Integer, ByVal high As Integer)
        Setzen(fmSmartcodeLow, low)
        Setzen(fmSmartcodeHigh, high)
    End Sub

    ' verChange: ParameterToForm calls it when variant values (Main.VerVal) were loaded from a
    ' .dat file. No field of this form shows variant values, so there is nothing to change.
    Public Sub verChange()
    End Sub

    ' Sets a NumericUpDown, widening its limits first as SetParameterToForm (Main.Versions) does.
    Private Sub Setzen(ByVal Feld As NumericUpDown, ByVal Wert As Decimal)
        If Feld.Maximum < Wert Then Feld.Maximum = Wert
        If Feld.Minimum > Wert Then Feld.Minimum = Wert
        Feld.Value = Wert
    End Sub

    '**************************************************************************************
    ' Fields showing the same parameter twice follow each other. FormToParameter reads only one
    ' of each pair (fmPotiSinn, fmOut20mAKorr, fmSRG20mAKorr, fmPID20mAKorr, fmPIDMinImp1,
    ' fmPIDPer1, fmSRGPosNot3), so a change in the other one is not lost.
    Private Sub Paar_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles _
            fmPotiSinn.ValueChanged, fmPotiSinn2.ValueChanged, fmOut20mAKorr.TextChanged, fmOut20mAKorr2.ValueChanged, _
            fmSRG20mAKorr.TextChanged, fmSRG20mAKorr2.ValueChanged, fmPID20mAKorr.TextChanged, fmPID20mAKorr2.ValueChanged, _
            fmPIDMinImp1.TextChanged, fmPIDMinImp2.TextChanged, fmPIDPer1.TextChanged, fmPIDPer2.TextChanged, _
            fmSRGPosNot1.TextChanged, fmSRGPosNot3.TextChanged
        Dim Paare() As Control = {fmPotiSinn, fmPotiSinn2, fmOut20mAKorr, fmOut20mAKorr2, fmSRG20mAKorr, fmSRG20mAKorr2, _
                                  fmPID20mAKorr, fmPID20mAKorr2, fmPIDMinImp1, fmPIDMinImp2, fmPIDPer1, fmPIDPer2, fmSRGPosNot1, fmSRGPosNot3}
        ' Pairs sit side by side in the array, so index Xor 1 is the twin.
        Dim Ziel As Control = Paare(Array.IndexOf(Paare, sender) Xor 1)
        Dim Wert As String

        If TypeOf sender Is NumericUpDown Then Wert = CStr(CType(sender, NumericUpDown).Value) Else Wert = CType(sender, Control).Text
        If Spiegel Or Ziel Is Nothing Or Not IsNumeric(Wert) Then Exit Sub
        Spiegel = True
        If TypeOf Ziel Is NumericUpDown Then
            Setzen(Ziel, CDec(Wert))
        Else
            Ziel.Text = Wert
        End If
        Spiegel = False
    End Sub

    '**************************************************************************************
    ' Random electronic serial and code, with the ranges Main uses for a new serial code
    ' (Main.TransferTimer): &HFF01 to &HFFFE for the first word, 1 to 65534 for the others.
    Private Sub lbElSerieRandom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lbElSerieRandom.Click
        Randomize()
        fmElSerie1.Text = &HFF00 + Int(&HFE * Rnd()) + 1
        fmElSerie2.Text = Int(&HFFFE * Rnd()) + 1
        fmElSerie3.Text = Int(&HFFFE * Rnd()) + 1
        fmElSerie4.Text = Int(&HFFFE * Rnd()) + 1
    End Sub

    Private Sub lbElCodeRandom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lbElCodeRandom.Click
        Randomize()
        fmElCodeH.Text = Int(&HFFFE * Rnd()) + 1
        fmElCodeL.Text = Int(&HFFFE * Rnd()) + 1
    End Sub

End Class
