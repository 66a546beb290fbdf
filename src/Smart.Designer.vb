<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Smart
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel As System.Windows.Forms.TabControl
    Friend WithEvents TabPageEndLimit As System.Windows.Forms.TabPage
    Friend WithEvents TabPageTorque As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSpeed As System.Windows.Forms.TabPage
    Friend WithEvents TabPageRamp As System.Windows.Forms.TabPage
    Friend WithEvents TabPagePassword As System.Windows.Forms.TabPage
    Friend WithEvents TabPagePosition As System.Windows.Forms.TabPage
    Friend WithEvents TabPageInput As System.Windows.Forms.TabPage
    Friend WithEvents TabPageOutput As System.Windows.Forms.TabPage
    Friend WithEvents TabPagePositionSignal As System.Windows.Forms.TabPage
    Friend WithEvents TabPageStepMode As System.Windows.Forms.TabPage
    Friend WithEvents TabPagePositioner As System.Windows.Forms.TabPage
    Friend WithEvents TabPagePID As System.Windows.Forms.TabPage
    Friend WithEvents TabPageProfibus As System.Windows.Forms.TabPage
    Friend WithEvents TabPageCharacteristics As System.Windows.Forms.TabPage
    Friend WithEvents TabPageIdentification As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSystem1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSystem2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSystem3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSystem4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPageMiscanellanous As System.Windows.Forms.TabPage
    Friend WithEvents TabPageMotor As System.Windows.Forms.TabPage
    Friend WithEvents lbPosZu As System.Windows.Forms.Label
    Friend WithEvents fmPosZu As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehPosZu As System.Windows.Forms.Label
    Friend WithEvents lbPosAuf As System.Windows.Forms.Label
    Friend WithEvents fmPosAuf As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehPosAuf As System.Windows.Forms.Label
    Friend WithEvents lbPosHyst As System.Windows.Forms.Label
    Friend WithEvents fmPosHyst As System.Windows.Forms.TextBox
    Friend WithEvents lbPotiSinn As System.Windows.Forms.Label
    Friend WithEvents fmPotiSinn As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbDichtZu As System.Windows.Forms.Label
    Friend WithEvents fmDichtZu As System.Windows.Forms.ComboBox
    Friend WithEvents lbDichtAuf As System.Windows.Forms.Label
    Friend WithEvents fmDichtAuf As System.Windows.Forms.ComboBox
    Friend WithEvents lbBoolLiArm As System.Windows.Forms.Label
    Friend WithEvents fmBoolLiArm As System.Windows.Forms.ComboBox
    Friend WithEvents lbLEDfunct As System.Windows.Forms.Label
    Friend WithEvents fmLEDfunct As System.Windows.Forms.ComboBox
    Friend WithEvents lbMaxMAuf As System.Windows.Forms.Label
    Friend WithEvents fmMaxMAuf As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehMaxMAuf As System.Windows.Forms.Label
    Friend WithEvents lbMaxMZu As System.Windows.Forms.Label
    Friend WithEvents fmMaxMZu As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehMaxMZu As System.Windows.Forms.Label
    Friend WithEvents lbLimitM As System.Windows.Forms.Label
    Friend WithEvents fmLimitM As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehLimitM As System.Windows.Forms.Label
    Friend WithEvents lbBoolNSH As System.Windows.Forms.Label
    Friend WithEvents fmBoolNSH As System.Windows.Forms.ComboBox
    Friend WithEvents lbHystereseM As System.Windows.Forms.Label
    Friend WithEvents fmHystereseM As System.Windows.Forms.ComboBox
    Friend WithEvents lbBoostAUF As System.Windows.Forms.Label
    Friend WithEvents fmBoostAUF As System.Windows.Forms.TextBox
    Friend WithEvents lbBoostZU As System.Windows.Forms.Label
    Friend WithEvents fmBoostZU As System.Windows.Forms.TextBox
    Friend WithEvents lbfAufOrt As System.Windows.Forms.Label
    Friend WithEvents fmfAufOrt As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehfAufOrt As System.Windows.Forms.Label
    Friend WithEvents lbfZuOrt As System.Windows.Forms.Label
    Friend WithEvents fmfZuOrt As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehfZuOrt As System.Windows.Forms.Label
    Friend WithEvents lbfAufFern As System.Windows.Forms.Label
    Friend WithEvents fmfAufFern As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehfAufFern As System.Windows.Forms.Label
    Friend WithEvents lbfZuFern As System.Windows.Forms.Label
    Friend WithEvents fmfZuFern As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehfZuFern As System.Windows.Forms.Label
    Friend WithEvents lbfAufNot As System.Windows.Forms.Label
    Friend WithEvents fmfAufNot As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehfAufNot As System.Windows.Forms.Label
    Friend WithEvents lbfZuNot As System.Windows.Forms.Label
    Friend WithEvents fmfZuNot As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehfZuNot As System.Windows.Forms.Label
    Friend WithEvents lbfDicht As System.Windows.Forms.Label
    Friend WithEvents fmfDicht As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehfDicht As System.Windows.Forms.Label
    Friend WithEvents lbfMin As System.Windows.Forms.Label
    Friend WithEvents fmfMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehfMin As System.Windows.Forms.Label
    Friend WithEvents lbRampOrt As System.Windows.Forms.Label
    Friend WithEvents fmRampOrt As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehRampOrt As System.Windows.Forms.Label
    Friend WithEvents lbRampFern As System.Windows.Forms.Label
    Friend WithEvents fmRampFern As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehRampFern As System.Windows.Forms.Label
    Friend WithEvents lbRampNot As System.Windows.Forms.Label
    Friend WithEvents fmRampNot As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehRampNot As System.Windows.Forms.Label
    Friend WithEvents lblPasswort As System.Windows.Forms.Label
    Friend WithEvents fmlPasswort As System.Windows.Forms.TextBox
    Friend WithEvents lbsPasswort As System.Windows.Forms.Label
    Friend WithEvents fmsPasswort As System.Windows.Forms.TextBox
    Friend WithEvents lbPosZwi1 As System.Windows.Forms.Label
    Friend WithEvents fmPosZwi1 As System.Windows.Forms.TextBox
    Friend WithEvents lbPosZwi2 As System.Windows.Forms.Label
    Friend WithEvents fmPosZwi2 As System.Windows.Forms.TextBox
    Friend WithEvents lbPosZwi3 As System.Windows.Forms.Label
    Friend WithEvents fmPosZwi3 As System.Windows.Forms.TextBox
    Friend WithEvents lbPosZwi4 As System.Windows.Forms.Label
    Friend WithEvents fmPosZwi4 As System.Windows.Forms.TextBox
    Friend WithEvents lbPosZwiHyst As System.Windows.Forms.Label
    Friend WithEvents fmPosZwiHyst As System.Windows.Forms.TextBox
    Friend WithEvents lbSRGPosNot1 As System.Windows.Forms.Label
    Friend WithEvents fmSRGPosNot1 As System.Windows.Forms.TextBox
    Friend WithEvents lbFernInput1 As System.Windows.Forms.Label
    Friend WithEvents fmFernInput1 As System.Windows.Forms.ComboBox
    Friend WithEvents lbFernInput2 As System.Windows.Forms.Label
    Friend WithEvents fmFernInput2 As System.Windows.Forms.ComboBox
    Friend WithEvents lbFernInput3 As System.Windows.Forms.Label
    Friend WithEvents fmFernInput3 As System.Windows.Forms.ComboBox
    Friend WithEvents lbFernInput4 As System.Windows.Forms.Label
    Friend WithEvents fmFernInput4 As System.Windows.Forms.ComboBox
    Friend WithEvents lbFernInput5 As System.Windows.Forms.Label
    Friend WithEvents fmFernInput5 As System.Windows.Forms.ComboBox
    Friend WithEvents lbRel10MaskSelect As System.Windows.Forms.Label
    Friend WithEvents fmRel10MaskSelect As System.Windows.Forms.ComboBox
    Friend WithEvents fmReal10ConfSelect As System.Windows.Forms.ComboBox
    Friend WithEvents lbRel11MaskSelect As System.Windows.Forms.Label
    Friend WithEvents fmRel11MaskSelect As System.Windows.Forms.ComboBox
    Friend WithEvents fmReal11ConfSelect As System.Windows.Forms.ComboBox
    Friend WithEvents lbRel12MaskSelect As System.Windows.Forms.Label
    Friend WithEvents fmRel12MaskSelect As System.Windows.Forms.ComboBox
    Friend WithEvents fmReal12ConfSelect As System.Windows.Forms.ComboBox
    Friend WithEvents lbRel13MaskSelect As System.Windows.Forms.Label
    Friend WithEvents fmRel13MaskSelect As System.Windows.Forms.ComboBox
    Friend WithEvents fmReal13ConfSelect As System.Windows.Forms.ComboBox
    Friend WithEvents lbRel14MaskSelect As System.Windows.Forms.Label
    Friend WithEvents fmRel14MaskSelect As System.Windows.Forms.ComboBox
    Friend WithEvents fmReal14ConfSelect As System.Windows.Forms.ComboBox
    Friend WithEvents lbRel15MaskSelect As System.Windows.Forms.Label
    Friend WithEvents fmRel15MaskSelect As System.Windows.Forms.ComboBox
    Friend WithEvents fmReal15ConfSelect As System.Windows.Forms.ComboBox
    Friend WithEvents lbRel16MaskSelect As System.Windows.Forms.Label
    Friend WithEvents fmRel16MaskSelect As System.Windows.Forms.ComboBox
    Friend WithEvents fmReal16ConfSelect As System.Windows.Forms.ComboBox
    Friend WithEvents lbRel17MaskSelect As System.Windows.Forms.Label
    Friend WithEvents fmRel17MaskSelect As System.Windows.Forms.ComboBox
    Friend WithEvents fmReal17ConfSelect As System.Windows.Forms.ComboBox
    Friend WithEvents lbBoolOut20mA As System.Windows.Forms.Label
    Friend WithEvents fmBoolOut20mA As System.Windows.Forms.CheckBox
    Friend WithEvents lbOut20mAAnf As System.Windows.Forms.Label
    Friend WithEvents fmOut20mAAnf As System.Windows.Forms.TextBox
    Friend WithEvents lbOut20mAEnd As System.Windows.Forms.Label
    Friend WithEvents fmOut20mAEnd As System.Windows.Forms.TextBox
    Friend WithEvents lbOut20mAKorr As System.Windows.Forms.Label
    Friend WithEvents fmOut20mAKorr As System.Windows.Forms.TextBox
    Friend WithEvents lbTaktfunktion As System.Windows.Forms.Label
    Friend WithEvents fmTaktfunktion As System.Windows.Forms.ComboBox
    Friend WithEvents lbTaktBeginnAuf As System.Windows.Forms.Label
    Friend WithEvents fmTaktBeginnAuf As System.Windows.Forms.TextBox
    Friend WithEvents lbTaktEndeAuf As System.Windows.Forms.Label
    Friend WithEvents fmTaktEndeAuf As System.Windows.Forms.TextBox
    Friend WithEvents lbTaktLaufAuf As System.Windows.Forms.Label
    Friend WithEvents fmTaktLaufAuf As System.Windows.Forms.TextBox
    Friend WithEvents lbTaktPauseAuf As System.Windows.Forms.Label
    Friend WithEvents fmTaktPauseAuf As System.Windows.Forms.TextBox
    Friend WithEvents lbTakeTimeBase As System.Windows.Forms.Label
    Friend WithEvents fmTakeTimeBase As System.Windows.Forms.ComboBox
    Friend WithEvents lbTaktBeginnZu As System.Windows.Forms.Label
    Friend WithEvents fmTaktBeginnZu As System.Windows.Forms.TextBox
    Friend WithEvents lbTaktEndeZu As System.Windows.Forms.Label
    Friend WithEvents fmTaktEndeZu As System.Windows.Forms.TextBox
    Friend WithEvents lbTaktLaufZu As System.Windows.Forms.Label
    Friend WithEvents fmTaktLaufZu As System.Windows.Forms.TextBox
    Friend WithEvents lbTaktPauseZu As System.Windows.Forms.Label
    Friend WithEvents fmTaktPauseZu As System.Windows.Forms.TextBox
    Friend WithEvents lbBoolSRG As System.Windows.Forms.Label
    Friend WithEvents fmBoolSRG As System.Windows.Forms.CheckBox
    Friend WithEvents lbBoolSRGUeber As System.Windows.Forms.Label
    Friend WithEvents fmBoolSRGUeber As System.Windows.Forms.ComboBox
    Friend WithEvents lbSRG20mAAnf As System.Windows.Forms.Label
    Friend WithEvents fmSRG20mAAnf As System.Windows.Forms.TextBox
    Friend WithEvents lbSRG20mAEnd As System.Windows.Forms.Label
    Friend WithEvents fmSRG20mAEnd As System.Windows.Forms.TextBox
    Friend WithEvents lbSRG20mAKorr As System.Windows.Forms.Label
    Friend WithEvents fmSRG20mAKorr As System.Windows.Forms.TextBox
    Friend WithEvents lbSRGTot As System.Windows.Forms.Label
    Friend WithEvents fmSRGTot As System.Windows.Forms.TextBox
    Friend WithEvents lbSRGSteig As System.Windows.Forms.Label
    Friend WithEvents fmSRGSteig As System.Windows.Forms.TextBox
    Friend WithEvents lbSRGPosNot3 As System.Windows.Forms.Label
    Friend WithEvents fmSRGPosNot3 As System.Windows.Forms.TextBox
    Friend WithEvents lbSRGPosProzAnf As System.Windows.Forms.Label
    Friend WithEvents fmSRGPosProzAnf As System.Windows.Forms.TextBox
    Friend WithEvents lbSRGPosProzEnd As System.Windows.Forms.Label
    Friend WithEvents fmSRGPosProzEnd As System.Windows.Forms.TextBox
    Friend WithEvents lbSRGSollProzAnf As System.Windows.Forms.Label
    Friend WithEvents fmSRGSollProzAnf As System.Windows.Forms.TextBox
    Friend WithEvents lbSRGSollProzEnd As System.Windows.Forms.Label
    Friend WithEvents fmSRGSollProzEnd As System.Windows.Forms.TextBox
    Friend WithEvents lbPIDMinImp1 As System.Windows.Forms.Label
    Friend WithEvents fmPIDMinImp1 As System.Windows.Forms.TextBox
    Friend WithEvents lbPIDPer1 As System.Windows.Forms.Label
    Friend WithEvents fmPIDPer1 As System.Windows.Forms.TextBox
    Friend WithEvents lbBoolPID As System.Windows.Forms.Label
    Friend WithEvents fmBoolPID As System.Windows.Forms.ComboBox
    Friend WithEvents fmBoolPIDSollExt As System.Windows.Forms.CheckBox
    Friend WithEvents lbBoolPIDUeber As System.Windows.Forms.Label
    Friend WithEvents fmBoolPIDUeber As System.Windows.Forms.ComboBox
    Friend WithEvents lbPIDSollFix As System.Windows.Forms.Label
    Friend WithEvents fmPIDSollFix As System.Windows.Forms.TextBox
    Friend WithEvents lbPID20mAAnf As System.Windows.Forms.Label
    Friend WithEvents fmPID20mAAnf As System.Windows.Forms.TextBox
    Friend WithEvents lbPID20mAEnd As System.Windows.Forms.Label
    Friend WithEvents fmPID20mAEnd As System.Windows.Forms.TextBox
    Friend WithEvents lbPID20mAKorr As System.Windows.Forms.Label
    Friend WithEvents fmPID20mAKorr As System.Windows.Forms.TextBox
    Friend WithEvents lbPIDExtIstAnf As System.Windows.Forms.Label
    Friend WithEvents fmPIDExtIstAnf As System.Windows.Forms.TextBox
    Friend WithEvents lbPIDExtIstEnd As System.Windows.Forms.Label
    Friend WithEvents fmPIDExtIstEnd As System.Windows.Forms.TextBox
    Friend WithEvents lbPIDP As System.Windows.Forms.Label
    Friend WithEvents fmPIDP As System.Windows.Forms.TextBox
    Friend WithEvents lbPIDI As System.Windows.Forms.Label
    Friend WithEvents fmPIDI As System.Windows.Forms.TextBox
    Friend WithEvents lbPIDD As System.Windows.Forms.Label
    Friend WithEvents fmPIDD As System.Windows.Forms.TextBox
    Friend WithEvents lbPIDS As System.Windows.Forms.Label
    Friend WithEvents fmPIDS As System.Windows.Forms.TextBox
    Friend WithEvents lbPIDPer2 As System.Windows.Forms.Label
    Friend WithEvents fmPIDPer2 As System.Windows.Forms.TextBox
    Friend WithEvents lbPIDMinImp2 As System.Windows.Forms.Label
    Friend WithEvents fmPIDMinImp2 As System.Windows.Forms.TextBox
    Friend WithEvents lbBoolProfibus As System.Windows.Forms.Label
    Friend WithEvents fmBoolProfibus As System.Windows.Forms.ComboBox
    Friend WithEvents lbProfibusAdr1 As System.Windows.Forms.Label
    Friend WithEvents fmProfibusAdr1 As System.Windows.Forms.TextBox
    Friend WithEvents lbProfibusAdr2 As System.Windows.Forms.Label
    Friend WithEvents fmProfibusAdr2 As System.Windows.Forms.TextBox
    Friend WithEvents lbProfibusWDT As System.Windows.Forms.Label
    Friend WithEvents fmProfibusWDT As System.Windows.Forms.TextBox
    Friend WithEvents lbSetpointSource As System.Windows.Forms.Label
    Friend WithEvents fmSetpointSource As System.Windows.Forms.ComboBox
    Friend WithEvents lbProfibusInfo2 As System.Windows.Forms.Label
    Friend WithEvents fmProfibusInfo2 As System.Windows.Forms.TextBox
    Friend WithEvents lbProfibusInfo3 As System.Windows.Forms.Label
    Friend WithEvents fmProfibusInfo3 As System.Windows.Forms.TextBox
    Friend WithEvents lbProfibusInfo4 As System.Windows.Forms.Label
    Friend WithEvents fmProfibusInfo4 As System.Windows.Forms.TextBox
    Friend WithEvents lbDrehmoKennAuf As System.Windows.Forms.Label
    Friend WithEvents fmDrehmoKennAuf As System.Windows.Forms.ComboBox
    Friend WithEvents lbDrehmoKennZu As System.Windows.Forms.Label
    Friend WithEvents fmDrehmoKennZu As System.Windows.Forms.ComboBox
    Friend WithEvents V00 As System.Windows.Forms.TextBox
    Friend WithEvents V01 As System.Windows.Forms.TextBox
    Friend WithEvents V02 As System.Windows.Forms.TextBox
    Friend WithEvents V03 As System.Windows.Forms.TextBox
    Friend WithEvents V04 As System.Windows.Forms.TextBox
    Friend WithEvents V05 As System.Windows.Forms.TextBox
    Friend WithEvents V06 As System.Windows.Forms.TextBox
    Friend WithEvents V07 As System.Windows.Forms.TextBox
    Friend WithEvents V08 As System.Windows.Forms.TextBox
    Friend WithEvents V09 As System.Windows.Forms.TextBox
    Friend WithEvents V10 As System.Windows.Forms.TextBox
    Friend WithEvents V11 As System.Windows.Forms.TextBox
    Friend WithEvents V12 As System.Windows.Forms.TextBox
    Friend WithEvents V13 As System.Windows.Forms.TextBox
    Friend WithEvents V14 As System.Windows.Forms.TextBox
    Friend WithEvents V15 As System.Windows.Forms.TextBox
    Friend WithEvents V16 As System.Windows.Forms.TextBox
    Friend WithEvents V17 As System.Windows.Forms.TextBox
    Friend WithEvents V18 As System.Windows.Forms.TextBox
    Friend WithEvents V19 As System.Windows.Forms.TextBox
    Friend WithEvents V20 As System.Windows.Forms.TextBox
    Friend WithEvents V21 As System.Windows.Forms.TextBox
    Friend WithEvents V22 As System.Windows.Forms.TextBox
    Friend WithEvents V23 As System.Windows.Forms.TextBox
    Friend WithEvents V24 As System.Windows.Forms.TextBox
    Friend WithEvents V25 As System.Windows.Forms.TextBox
    Friend WithEvents V26 As System.Windows.Forms.TextBox
    Friend WithEvents V27 As System.Windows.Forms.TextBox
    Friend WithEvents V28 As System.Windows.Forms.TextBox
    Friend WithEvents V29 As System.Windows.Forms.TextBox
    Friend WithEvents V30 As System.Windows.Forms.TextBox
    Friend WithEvents V31 As System.Windows.Forms.TextBox
    Friend WithEvents V32 As System.Windows.Forms.TextBox
    Friend WithEvents V33 As System.Windows.Forms.TextBox
    Friend WithEvents V34 As System.Windows.Forms.TextBox
    Friend WithEvents V35 As System.Windows.Forms.TextBox
    Friend WithEvents V36 As System.Windows.Forms.TextBox
    Friend WithEvents V37 As System.Windows.Forms.TextBox
    Friend WithEvents V38 As System.Windows.Forms.TextBox
    Friend WithEvents V39 As System.Windows.Forms.TextBox
    Friend WithEvents V40 As System.Windows.Forms.TextBox
    Friend WithEvents V41 As System.Windows.Forms.TextBox
    Friend WithEvents V42 As System.Windows.Forms.TextBox
    Friend WithEvents V43 As System.Windows.Forms.TextBox
    Friend WithEvents lbKKS As System.Windows.Forms.Label
    Friend WithEvents fmKKS As System.Windows.Forms.TextBox
    Friend WithEvents PanelSystem As System.Windows.Forms.Panel
    Friend WithEvents lbAntriebsnr As System.Windows.Forms.Label
    Friend WithEvents fmAntriebsnr As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbProjekt As System.Windows.Forms.Label
    Friend WithEvents fmProjekt As System.Windows.Forms.NumericUpDown
    Friend WithEvents fmProjektSub As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbFUnr As System.Windows.Forms.Label
    Friend WithEvents fmFUnr As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbGMRType As System.Windows.Forms.Label
    Friend WithEvents fmGMRType As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbLCDKontrast As System.Windows.Forms.Label
    Friend WithEvents fmLCDKontrast As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbLCDGain As System.Windows.Forms.Label
    Friend WithEvents fmLCDGain As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbPotiSinn2 As System.Windows.Forms.Label
    Friend WithEvents fmPotiSinn2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbSmartcodeLow As System.Windows.Forms.Label
    Friend WithEvents fmSmartcodeLow As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbSmartcode As System.Windows.Forms.Label
    Friend WithEvents fmSmartcode As System.Windows.Forms.TextBox
    Friend WithEvents lbDrehmoKalibLinks As System.Windows.Forms.Label
    Friend WithEvents fmDrehmoKalibLinks As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbDrehmoKalibRechts As System.Windows.Forms.Label
    Friend WithEvents fmDrehmoKalibRechts As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbDrehmoOffsetLinks As System.Windows.Forms.Label
    Friend WithEvents fmDrehmoOffsetLinks As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbDrehmoOffsetRechts As System.Windows.Forms.Label
    Friend WithEvents fmDrehmoOffsetRechts As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbOut20mAKorr2 As System.Windows.Forms.Label
    Friend WithEvents fmOut20mAKorr2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbSRG20mAKorr2 As System.Windows.Forms.Label
    Friend WithEvents fmSRG20mAKorr2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbPID20mAKorr2 As System.Windows.Forms.Label
    Friend WithEvents fmPID20mAKorr2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbSmartcodeHigh As System.Windows.Forms.Label
    Friend WithEvents fmSmartcodeHigh As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbFabNr As System.Windows.Forms.Label
    Friend WithEvents fmFabNrH As System.Windows.Forms.TextBox
    Friend WithEvents fmFabNrL As System.Windows.Forms.TextBox
    Friend WithEvents fmFabNrCode As System.Windows.Forms.ComboBox
    Friend WithEvents lbElFabNr As System.Windows.Forms.Label
    Friend WithEvents fmElFabNrH As System.Windows.Forms.TextBox
    Friend WithEvents fmElFabNrL As System.Windows.Forms.TextBox
    Friend WithEvents fmElFabNrCode As System.Windows.Forms.ComboBox
    Friend WithEvents lbElSerie As System.Windows.Forms.Label
    Friend WithEvents fmElSerie1 As System.Windows.Forms.TextBox
    Friend WithEvents fmElSerie2 As System.Windows.Forms.TextBox
    Friend WithEvents fmElSerie3 As System.Windows.Forms.TextBox
    Friend WithEvents fmElSerie4 As System.Windows.Forms.TextBox
    Friend WithEvents lbElSerieRandom As System.Windows.Forms.Label
    Friend WithEvents lbElCode As System.Windows.Forms.Label
    Friend WithEvents fmElCodeH As System.Windows.Forms.TextBox
    Friend WithEvents fmElCodeL As System.Windows.Forms.TextBox
    Friend WithEvents lbElCodeRandom As System.Windows.Forms.Label
    Friend WithEvents lbFirmware As System.Windows.Forms.Label
    Friend WithEvents fmFirmware As System.Windows.Forms.TextBox
    Friend WithEvents lbBFirmware As System.Windows.Forms.Label
    Friend WithEvents fmBFirmware As System.Windows.Forms.TextBox
    Friend WithEvents lbSerialSMART As System.Windows.Forms.Label
    Friend WithEvents fmSerialSMART As System.Windows.Forms.TextBox
    Friend WithEvents PanelSystem3 As System.Windows.Forms.Panel
    Friend WithEvents lbfAufLimit As System.Windows.Forms.Label
    Friend WithEvents fmfAufLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehfAufLimit As System.Windows.Forms.Label
    Friend WithEvents lbfZuLimit As System.Windows.Forms.Label
    Friend WithEvents fmfZuLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents ehfZuLimit As System.Windows.Forms.Label
    Friend WithEvents lbPosDisplay As System.Windows.Forms.Label
    Friend WithEvents fmPosDisplay As System.Windows.Forms.ComboBox
    Friend WithEvents lbDisplayInfo As System.Windows.Forms.Label
    Friend WithEvents fmDisplayInfo As System.Windows.Forms.TextBox
    Friend WithEvents lbDER As System.Windows.Forms.Label
    Friend WithEvents fmDER As System.Windows.Forms.ComboBox
    Friend WithEvents lbDEL As System.Windows.Forms.Label
    Friend WithEvents fmDEL As System.Windows.Forms.ComboBox
    Friend WithEvents lbWER As System.Windows.Forms.Label
    Friend WithEvents fmWER As System.Windows.Forms.ComboBox
    Friend WithEvents lbWEL As System.Windows.Forms.Label
    Friend WithEvents fmWEL As System.Windows.Forms.ComboBox
    Friend WithEvents lbPosMode As System.Windows.Forms.Label
    Friend WithEvents fmPosMode As System.Windows.Forms.ComboBox
    Friend WithEvents PanelSystem4 As System.Windows.Forms.Panel
    Friend WithEvents lbRelOut1 As System.Windows.Forms.Label
    Friend WithEvents fmRelOut1Mask As System.Windows.Forms.ComboBox
    Friend WithEvents fmRelOut1Conf As System.Windows.Forms.ComboBox
    Friend WithEvents lbRelOut2 As System.Windows.Forms.Label
    Friend WithEvents fmRelOut2Mask As System.Windows.Forms.ComboBox
    Friend WithEvents fmRelOut2Conf As System.Windows.Forms.ComboBox
    Friend WithEvents lbRelOut3 As System.Windows.Forms.Label
    Friend WithEvents fmRelOut3Mask As System.Windows.Forms.ComboBox
    Friend WithEvents fmRelOut3Conf As System.Windows.Forms.ComboBox
    Friend WithEvents lbRelOut4 As System.Windows.Forms.Label
    Friend WithEvents fmRelOut4Mask As System.Windows.Forms.ComboBox
    Friend WithEvents fmRelOut4Conf As System.Windows.Forms.ComboBox
    Friend WithEvents lbRelOut5 As System.Windows.Forms.Label
    Friend WithEvents fmRelOut5Mask As System.Windows.Forms.ComboBox
    Friend WithEvents fmRelOut5Conf As System.Windows.Forms.ComboBox
    Friend WithEvents lbRelOut6 As System.Windows.Forms.Label
    Friend WithEvents fmRelOut6Mask As System.Windows.Forms.ComboBox
    Friend WithEvents fmRelOut6Conf As System.Windows.Forms.ComboBox
    Friend WithEvents lbFernInput6 As System.Windows.Forms.Label
    Friend WithEvents fmFernInput6 As System.Windows.Forms.ComboBox
    Friend WithEvents lbFernInput7 As System.Windows.Forms.Label
    Friend WithEvents fmFernInput7 As System.Windows.Forms.ComboBox
    Friend WithEvents lbFernInput8 As System.Windows.Forms.Label
    Friend WithEvents fmFernInput8 As System.Windows.Forms.ComboBox
    Friend WithEvents lbBasisConf As System.Windows.Forms.Label
    Friend WithEvents fmBasisConf As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbHWConf As System.Windows.Forms.Label
    Friend WithEvents fmHWConf As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbFailSafe As System.Windows.Forms.Label
    Friend WithEvents fmFailSafe As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbFailSafeUnit As System.Windows.Forms.Label
    Friend WithEvents fmFailSafeUnit As System.Windows.Forms.ComboBox
    Friend WithEvents lbFSUnitVerz As System.Windows.Forms.Label
    Friend WithEvents fmFSUnitVerz As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbfFSLimit As System.Windows.Forms.Label
    Friend WithEvents fmfFSLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbScaleNm As System.Windows.Forms.Label
    Friend WithEvents fmScaleNm As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbUser24VOut As System.Windows.Forms.Label
    Friend WithEvents fmUser24VOut As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbSprache As System.Windows.Forms.Label
    Friend WithEvents fmSprache As System.Windows.Forms.ComboBox
    Friend WithEvents lbInfozeile As System.Windows.Forms.Label
    Friend WithEvents fmInfozeile As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbLUXOperation As System.Windows.Forms.Label
    Friend WithEvents fmLUXOperation As System.Windows.Forms.ComboBox
    Friend WithEvents lbLUXIdle As System.Windows.Forms.Label
    Friend WithEvents fmLUXIdle As System.Windows.Forms.ComboBox
    Friend WithEvents fmLCDMirror As System.Windows.Forms.CheckBox
    Friend WithEvents fmLCDInvers As System.Windows.Forms.CheckBox
    Friend WithEvents lbBereitVerz As System.Windows.Forms.Label
    Friend WithEvents fmBereitVerz As System.Windows.Forms.TextBox
    Friend WithEvents lbPhaseDetection As System.Windows.Forms.Label
    Friend WithEvents fmPhaseDetection As System.Windows.Forms.ComboBox

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel = New System.Windows.Forms.TabControl
        Me.TabPageEndLimit = New System.Windows.Forms.TabPage
        Me.TabPageTorque = New System.Windows.Forms.TabPage
        Me.TabPageSpeed = New System.Windows.Forms.TabPage
        Me.TabPageRamp = New System.Windows.Forms.TabPage
        Me.TabPagePassword = New System.Windows.Forms.TabPage
        Me.TabPagePosition = New System.Windows.Forms.TabPage
        Me.TabPageInput = New System.Windows.Forms.TabPage
        Me.TabPageOutput = New System.Windows.Forms.TabPage
        Me.TabPagePositionSignal = New System.Windows.Forms.TabPage
        Me.TabPageStepMode = New System.Windows.Forms.TabPage
        Me.TabPagePositioner = New System.Windows.Forms.TabPage
        Me.TabPagePID = New System.Windows.Forms.TabPage
        Me.TabPageProfibus = New System.Windows.Forms.TabPage
        Me.TabPageCharacteristics = New System.Windows.Forms.TabPage
        Me.TabPageIdentification = New System.Windows.Forms.TabPage
        Me.TabPageSystem1 = New System.Windows.Forms.TabPage
        Me.TabPageSystem2 = New System.Windows.Forms.TabPage
        Me.TabPageSystem3 = New System.Windows.Forms.TabPage
        Me.TabPageSystem4 = New System.Windows.Forms.TabPage
        Me.TabPageMiscanellanous = New System.Windows.Forms.TabPage
        Me.TabPageMotor = New System.Windows.Forms.TabPage
        Me.lbPosZu = New System.Windows.Forms.Label
        Me.fmPosZu = New System.Windows.Forms.NumericUpDown
        Me.ehPosZu = New System.Windows.Forms.Label
        Me.lbPosAuf = New System.Windows.Forms.Label
        Me.fmPosAuf = New System.Windows.Forms.NumericUpDown
        Me.ehPosAuf = New System.Windows.Forms.Label
        Me.lbPosHyst = New System.Windows.Forms.Label
        Me.fmPosHyst = New System.Windows.Forms.TextBox
        Me.lbPotiSinn = New System.Windows.Forms.Label
        Me.fmPotiSinn = New System.Windows.Forms.NumericUpDown
        Me.lbDichtZu = New System.Windows.Forms.Label
        Me.fmDichtZu = New System.Windows.Forms.ComboBox
        Me.lbDichtAuf = New System.Windows.Forms.Label
        Me.fmDichtAuf = New System.Windows.Forms.ComboBox
        Me.lbBoolLiArm = New System.Windows.Forms.Label
        Me.fmBoolLiArm = New System.Windows.Forms.ComboBox
        Me.lbLEDfunct = New System.Windows.Forms.Label
        Me.fmLEDfunct = New System.Windows.Forms.ComboBox
        Me.lbMaxMAuf = New System.Windows.Forms.Label
        Me.fmMaxMAuf = New System.Windows.Forms.NumericUpDown
        Me.ehMaxMAuf = New System.Windows.Forms.Label
        Me.lbMaxMZu = New System.Windows.Forms.Label
        Me.fmMaxMZu = New System.Windows.Forms.NumericUpDown
        Me.ehMaxMZu = New System.Windows.Forms.Label
        Me.lbLimitM = New System.Windows.Forms.Label
        Me.fmLimitM = New System.Windows.Forms.NumericUpDown
        Me.ehLimitM = New System.Windows.Forms.Label
        Me.lbBoolNSH = New System.Windows.Forms.Label
        Me.fmBoolNSH = New System.Windows.Forms.ComboBox
        Me.lbHystereseM = New System.Windows.Forms.Label
        Me.fmHystereseM = New System.Windows.Forms.ComboBox
        Me.lbBoostAUF = New System.Windows.Forms.Label
        Me.fmBoostAUF = New System.Windows.Forms.TextBox
        Me.lbBoostZU = New System.Windows.Forms.Label
        Me.fmBoostZU = New System.Windows.Forms.TextBox
        Me.lbfAufOrt = New System.Windows.Forms.Label
        Me.fmfAufOrt = New System.Windows.Forms.NumericUpDown
        Me.ehfAufOrt = New System.Windows.Forms.Label
        Me.lbfZuOrt = New System.Windows.Forms.Label
        Me.fmfZuOrt = New System.Windows.Forms.NumericUpDown
        Me.ehfZuOrt = New System.Windows.Forms.Label
        Me.lbfAufFern = New System.Windows.Forms.Label
        Me.fmfAufFern = New System.Windows.Forms.NumericUpDown
        Me.ehfAufFern = New System.Windows.Forms.Label
        Me.lbfZuFern = New System.Windows.Forms.Label
        Me.fmfZuFern = New System.Windows.Forms.NumericUpDown
        Me.ehfZuFern = New System.Windows.Forms.Label
        Me.lbfAufNot = New System.Windows.Forms.Label
        Me.fmfAufNot = New System.Windows.Forms.NumericUpDown
        Me.ehfAufNot = New System.Windows.Forms.Label
        Me.lbfZuNot = New System.Windows.Forms.Label
        Me.fmfZuNot = New System.Windows.Forms.NumericUpDown
        Me.ehfZuNot = New System.Windows.Forms.Label
        Me.lbfDicht = New System.Windows.Forms.Label
        Me.fmfDicht = New System.Windows.Forms.NumericUpDown
        Me.ehfDicht = New System.Windows.Forms.Label
        Me.lbfMin = New System.Windows.Forms.Label
        Me.fmfMin = New System.Windows.Forms.NumericUpDown
        Me.ehfMin = New System.Windows.Forms.Label
        Me.lbRampOrt = New System.Windows.Forms.Label
        Me.fmRampOrt = New System.Windows.Forms.NumericUpDown
        Me.ehRampOrt = New System.Windows.Forms.Label
        Me.lbRampFern = New System.Windows.Forms.Label
        Me.fmRampFern = New System.Windows.Forms.NumericUpDown
        Me.ehRampFern = New System.Windows.Forms.Label
        Me.lbRampNot = New System.Windows.Forms.Label
        Me.fmRampNot = New System.Windows.Forms.NumericUpDown
        Me.ehRampNot = New System.Windows.Forms.Label
        Me.lblPasswort = New System.Windows.Forms.Label
        Me.fmlPasswort = New System.Windows.Forms.TextBox
        Me.lbsPasswort = New System.Windows.Forms.Label
        Me.fmsPasswort = New System.Windows.Forms.TextBox
        Me.lbPosZwi1 = New System.Windows.Forms.Label
        Me.fmPosZwi1 = New System.Windows.Forms.TextBox
        Me.lbPosZwi2 = New System.Windows.Forms.Label
        Me.fmPosZwi2 = New System.Windows.Forms.TextBox
        Me.lbPosZwi3 = New System.Windows.Forms.Label
        Me.fmPosZwi3 = New System.Windows.Forms.TextBox
        Me.lbPosZwi4 = New System.Windows.Forms.Label
        Me.fmPosZwi4 = New System.Windows.Forms.TextBox
        Me.lbPosZwiHyst = New System.Windows.Forms.Label
        Me.fmPosZwiHyst = New System.Windows.Forms.TextBox
        Me.lbSRGPosNot1 = New System.Windows.Forms.Label
        Me.fmSRGPosNot1 = New System.Windows.Forms.TextBox
        Me.lbFernInput1 = New System.Windows.Forms.Label
        Me.fmFernInput1 = New System.Windows.Forms.ComboBox
        Me.lbFernInput2 = New System.Windows.Forms.Label
        Me.fmFernInput2 = New System.Windows.Forms.ComboBox
        Me.lbFernInput3 = New System.Windows.Forms.Label
        Me.fmFernInput3 = New System.Windows.Forms.ComboBox
        Me.lbFernInput4 = New System.Windows.Forms.Label
        Me.fmFernInput4 = New System.Windows.Forms.ComboBox
        Me.lbFernInput5 = New System.Windows.Forms.Label
        Me.fmFernInput5 = New System.Windows.Forms.ComboBox
        Me.lbRel10MaskSelect = New System.Windows.Forms.Label
        Me.fmRel10MaskSelect = New System.Windows.Forms.ComboBox
        Me.fmReal10ConfSelect = New System.Windows.Forms.ComboBox
        Me.lbRel11MaskSelect = New System.Windows.Forms.Label
        Me.fmRel11MaskSelect = New System.Windows.Forms.ComboBox
        Me.fmReal11ConfSelect = New System.Windows.Forms.ComboBox
        Me.lbRel12MaskSelect = New System.Windows.Forms.Label
        Me.fmRel12MaskSelect = New System.Windows.Forms.ComboBox
        Me.fmReal12ConfSelect = New System.Windows.Forms.ComboBox
        Me.lbRel13MaskSelect = New System.Windows.Forms.Label
        Me.fmRel13MaskSelect = New System.Windows.Forms.ComboBox
        Me.fmReal13ConfSelect = New System.Windows.Forms.ComboBox
        Me.lbRel14MaskSelect = New System.Windows.Forms.Label
        Me.fmRel14MaskSelect = New System.Windows.Forms.ComboBox
        Me.fmReal14ConfSelect = New System.Windows.Forms.ComboBox
        Me.lbRel15MaskSelect = New System.Windows.Forms.Label
        Me.fmRel15MaskSelect = New System.Windows.Forms.ComboBox
        Me.fmReal15ConfSelect = New System.Windows.Forms.ComboBox
        Me.lbRel16MaskSelect = New System.Windows.Forms.Label
        Me.fmRel16MaskSelect = New System.Windows.Forms.ComboBox
        Me.fmReal16ConfSelect = New System.Windows.Forms.ComboBox
        Me.lbRel17MaskSelect = New System.Windows.Forms.Label
        Me.fmRel17MaskSelect = New System.Windows.Forms.ComboBox
        Me.fmReal17ConfSelect = New System.Windows.Forms.ComboBox
        Me.lbBoolOut20mA = New System.Windows.Forms.Label
        Me.fmBoolOut20mA = New System.Windows.Forms.CheckBox
        Me.lbOut20mAAnf = New System.Windows.Forms.Label
        Me.fmOut20mAAnf = New System.Windows.Forms.TextBox
        Me.lbOut20mAEnd = New System.Windows.Forms.Label
        Me.fmOut20mAEnd = New System.Windows.Forms.TextBox
        Me.lbOut20mAKorr = New System.Windows.Forms.Label
        Me.fmOut20mAKorr = New System.Windows.Forms.TextBox
        Me.lbTaktfunktion = New System.Windows.Forms.Label
        Me.fmTaktfunktion = New System.Windows.Forms.ComboBox
        Me.lbTaktBeginnAuf = New System.Windows.Forms.Label
        Me.fmTaktBeginnAuf = New System.Windows.Forms.TextBox
        Me.lbTaktEndeAuf = New System.Windows.Forms.Label
        Me.fmTaktEndeAuf = New System.Windows.Forms.TextBox
        Me.lbTaktLaufAuf = New System.Windows.Forms.Label
        Me.fmTaktLaufAuf = New System.Windows.Forms.TextBox
        Me.lbTaktPauseAuf = New System.Windows.Forms.Label
        Me.fmTaktPauseAuf = New System.Windows.Forms.TextBox
        Me.lbTakeTimeBase = New System.Windows.Forms.Label
        Me.fmTakeTimeBase = New System.Windows.Forms.ComboBox
        Me.lbTaktBeginnZu = New System.Windows.Forms.Label
        Me.fmTaktBeginnZu = New System.Windows.Forms.TextBox
        Me.lbTaktEndeZu = New System.Windows.Forms.Label
        Me.fmTaktEndeZu = New System.Windows.Forms.TextBox
        Me.lbTaktLaufZu = New System.Windows.Forms.Label
        Me.fmTaktLaufZu = New System.Windows.Forms.TextBox
        Me.lbTaktPauseZu = New System.Windows.Forms.Label
        Me.fmTaktPauseZu = New System.Windows.Forms.TextBox
        Me.lbBoolSRG = New System.Windows.Forms.Label
        Me.fmBoolSRG = New System.Windows.Forms.CheckBox
        Me.lbBoolSRGUeber = New System.Windows.Forms.Label
        Me.fmBoolSRGUeber = New System.Windows.Forms.ComboBox
        Me.lbSRG20mAAnf = New System.Windows.Forms.Label
        Me.fmSRG20mAAnf = New System.Windows.Forms.TextBox
        Me.lbSRG20mAEnd = New System.Windows.Forms.Label
        Me.fmSRG20mAEnd = New System.Windows.Forms.TextBox
        Me.lbSRG20mAKorr = New System.Windows.Forms.Label
        Me.fmSRG20mAKorr = New System.Windows.Forms.TextBox
        Me.lbSRGTot = New System.Windows.Forms.Label
        Me.fmSRGTot = New System.Windows.Forms.TextBox
        Me.lbSRGSteig = New System.Windows.Forms.Label
        Me.fmSRGSteig = New System.Windows.Forms.TextBox
        Me.lbSRGPosNot3 = New System.Windows.Forms.Label
        Me.fmSRGPosNot3 = New System.Windows.Forms.TextBox
        Me.lbSRGPosProzAnf = New System.Windows.Forms.Label
        Me.fmSRGPosProzAnf = New System.Windows.Forms.TextBox
        Me.lbSRGPosProzEnd = New System.Windows.Forms.Label
        Me.fmSRGPosProzEnd = New System.Windows.Forms.TextBox
        Me.lbSRGSollProzAnf = New System.Windows.Forms.Label
        Me.fmSRGSollProzAnf = New System.Windows.Forms.TextBox
        Me.lbSRGSollProzEnd = New System.Windows.Forms.Label
        Me.fmSRGSollProzEnd = New System.Windows.Forms.TextBox
        Me.lbPIDMinImp1 = New System.Windows.Forms.Label
        Me.fmPIDMinImp1 = New System.Windows.Forms.TextBox
        Me.lbPIDPer1 = New System.Windows.Forms.Label
        Me.fmPIDPer1 = New System.Windows.Forms.TextBox
        Me.lbBoolPID = New System.Windows.Forms.Label
        Me.fmBoolPID = New System.Windows.Forms.ComboBox
        Me.fmBoolPIDSollExt = New System.Windows.Forms.CheckBox
        Me.lbBoolPIDUeber = New System.Windows.Forms.Label
        Me.fmBoolPIDUeber = New System.Windows.Forms.ComboBox
        Me.lbPIDSollFix = New System.Windows.Forms.Label
        Me.fmPIDSollFix = New System.Windows.Forms.TextBox
        Me.lbPID20mAAnf = New System.Windows.Forms.Label
        Me.fmPID20mAAnf = New System.Windows.Forms.TextBox
        Me.lbPID20mAEnd = New System.Windows.Forms.Label
        Me.fmPID20mAEnd = New System.Windows.Forms.TextBox
        Me.lbPID20mAKorr = New System.Windows.Forms.Label
        Me.fmPID20mAKorr = New System.Windows.Forms.TextBox
        Me.lbPIDExtIstAnf = New System.Windows.Forms.Label
        Me.fmPIDExtIstAnf = New System.Windows.Forms.TextBox
        Me.lbPIDExtIstEnd = New System.Windows.Forms.Label
        Me.fmPIDExtIstEnd = New System.Windows.Forms.TextBox
        Me.lbPIDP = New System.Windows.Forms.Label
        Me.fmPIDP = New System.Windows.Forms.TextBox
        Me.lbPIDI = New System.Windows.Forms.Label
        Me.fmPIDI = New System.Windows.Forms.TextBox
        Me.lbPIDD = New System.Windows.Forms.Label
        Me.fmPIDD = New System.Windows.Forms.TextBox
        Me.lbPIDS = New System.Windows.Forms.Label
        Me.fmPIDS = New System.Windows.Forms.TextBox
        Me.lbPIDPer2 = New System.Windows.Forms.Label
        Me.fmPIDPer2 = New System.Windows.Forms.TextBox
        Me.lbPIDMinImp2 = New System.Windows.Forms.Label
        Me.fmPIDMinImp2 = New System.Windows.Forms.TextBox
        Me.lbBoolProfibus = New System.Windows.Forms.Label
        Me.fmBoolProfibus = New System.Windows.Forms.ComboBox
        Me.lbProfibusAdr1 = New System.Windows.Forms.Label
        Me.fmProfibusAdr1 = New System.Windows.Forms.TextBox
        Me.lbProfibusAdr2 = New System.Windows.Forms.Label
        Me.fmProfibusAdr2 = New System.Windows.Forms.TextBox
        Me.lbProfibusWDT = New System.Windows.Forms.Label
        Me.fmProfibusWDT = New System.Windows.Forms.TextBox
        Me.lbSetpointSource = New System.Windows.Forms.Label
        Me.fmSetpointSource = New System.Windows.Forms.ComboBox
        Me.lbProfibusInfo2 = New System.Windows.Forms.Label
        Me.fmProfibusInfo2 = New System.Windows.Forms.TextBox
        Me.lbProfibusInfo3 = New System.Windows.Forms.Label
        Me.fmProfibusInfo3 = New System.Windows.Forms.TextBox
        Me.lbProfibusInfo4 = New System.Windows.Forms.Label
        Me.fmProfibusInfo4 = New System.Windows.Forms.TextBox
        Me.lbDrehmoKennAuf = New System.Windows.Forms.Label
        Me.fmDrehmoKennAuf = New System.Windows.Forms.ComboBox
        Me.lbDrehmoKennZu = New System.Windows.Forms.Label
        Me.fmDrehmoKennZu = New System.Windows.Forms.ComboBox
        Me.V00 = New System.Windows.Forms.TextBox
        Me.V01 = New System.Windows.Forms.TextBox
        Me.V02 = New System.Windows.Forms.TextBox
        Me.V03 = New System.Windows.Forms.TextBox
        Me.V04 = New System.Windows.Forms.TextBox
        Me.V05 = New System.Windows.Forms.TextBox
        Me.V06 = New System.Windows.Forms.TextBox
        Me.V07 = New System.Windows.Forms.TextBox
        Me.V08 = New System.Windows.Forms.TextBox
        Me.V09 = New System.Windows.Forms.TextBox
        Me.V10 = New System.Windows.Forms.TextBox
        Me.V11 = New System.Windows.Forms.TextBox
        Me.V12 = New System.Windows.Forms.TextBox
        Me.V13 = New System.Windows.Forms.TextBox
        Me.V14 = New System.Windows.Forms.TextBox
        Me.V15 = New System.Windows.Forms.TextBox
        Me.V16 = New System.Windows.Forms.TextBox
        Me.V17 = New System.Windows.Forms.TextBox
        Me.V18 = New System.Windows.Forms.TextBox
        Me.V19 = New System.Windows.Forms.TextBox
        Me.V20 = New System.Windows.Forms.TextBox
        Me.V21 = New System.Windows.Forms.TextBox
        Me.V22 = New System.Windows.Forms.TextBox
        Me.V23 = New System.Windows.Forms.TextBox
        Me.V24 = New System.Windows.Forms.TextBox
        Me.V25 = New System.Windows.Forms.TextBox
        Me.V26 = New System.Windows.Forms.TextBox
        Me.V27 = New System.Windows.Forms.TextBox
        Me.V28 = New System.Windows.Forms.TextBox
        Me.V29 = New System.Windows.Forms.TextBox
        Me.V30 = New System.Windows.Forms.TextBox
        Me.V31 = New System.Windows.Forms.TextBox
        Me.V32 = New System.Windows.Forms.TextBox
        Me.V33 = New System.Windows.Forms.TextBox
        Me.V34 = New System.Windows.Forms.TextBox
        Me.V35 = New System.Windows.Forms.TextBox
        Me.V36 = New System.Windows.Forms.TextBox
        Me.V37 = New System.Windows.Forms.TextBox
        Me.V38 = New System.Windows.Forms.TextBox
        Me.V39 = New System.Windows.Forms.TextBox
        Me.V40 = New System.Windows.Forms.TextBox
        Me.V41 = New System.Windows.Forms.TextBox
        Me.V42 = New System.Windows.Forms.TextBox
        Me.V43 = New System.Windows.Forms.TextBox
        Me.lbKKS = New System.Windows.Forms.Label
        Me.fmKKS = New System.Windows.Forms.TextBox
        Me.PanelSystem = New System.Windows.Forms.Panel
        Me.lbAntriebsnr = New System.Windows.Forms.Label
        Me.fmAntriebsnr = New System.Windows.Forms.NumericUpDown
        Me.lbProjekt = New System.Windows.Forms.Label
        Me.fmProjekt = New System.Windows.Forms.NumericUpDown
        Me.fmProjektSub = New System.Windows.Forms.NumericUpDown
        Me.lbFUnr = New System.Windows.Forms.Label
        Me.fmFUnr = New System.Windows.Forms.NumericUpDown
        Me.lbGMRType = New System.Windows.Forms.Label
        Me.fmGMRType = New System.Windows.Forms.NumericUpDown
        Me.lbLCDKontrast = New System.Windows.Forms.Label
        Me.fmLCDKontrast = New System.Windows.Forms.NumericUpDown
        Me.lbLCDGain = New System.Windows.Forms.Label
        Me.fmLCDGain = New System.Windows.Forms.NumericUpDown
        Me.lbPotiSinn2 = New System.Windows.Forms.Label
        Me.fmPotiSinn2 = New System.Windows.Forms.NumericUpDown
        Me.lbSmartcodeLow = New System.Windows.Forms.Label
        Me.fmSmartcodeLow = New System.Windows.Forms.NumericUpDown
        Me.lbSmartcode = New System.Windows.Forms.Label
        Me.fmSmartcode = New System.Windows.Forms.TextBox
        Me.lbDrehmoKalibLinks = New System.Windows.Forms.Label
        Me.fmDrehmoKalibLinks = New System.Windows.Forms.NumericUpDown
        Me.lbDrehmoKalibRechts = New System.Windows.Forms.Label
        Me.fmDrehmoKalibRechts = New System.Windows.Forms.NumericUpDown
        Me.lbDrehmoOffsetLinks = New System.Windows.Forms.Label
        Me.fmDrehmoOffsetLinks = New System.Windows.Forms.NumericUpDown
        Me.lbDrehmoOffsetRechts = New System.Windows.Forms.Label
        Me.fmDrehmoOffsetRechts = New System.Windows.Forms.NumericUpDown
        Me.lbOut20mAKorr2 = New System.Windows.Forms.Label
        Me.fmOut20mAKorr2 = New System.Windows.Forms.NumericUpDown
        Me.lbSRG20mAKorr2 = New System.Windows.Forms.Label
        Me.fmSRG20mAKorr2 = New System.Windows.Forms.NumericUpDown
        Me.lbPID20mAKorr2 = New System.Windows.Forms.Label
        Me.fmPID20mAKorr2 = New System.Windows.Forms.NumericUpDown
        Me.lbSmartcodeHigh = New System.Windows.Forms.Label
        Me.fmSmartcodeHigh = New System.Windows.Forms.NumericUpDown
        Me.lbFabNr = New System.Windows.Forms.Label
        Me.fmFabNrH = New System.Windows.Forms.TextBox
        Me.fmFabNrL = New System.Windows.Forms.TextBox
        Me.fmFabNrCode = New System.Windows.Forms.ComboBox
        Me.lbElFabNr = New System.Windows.Forms.Label
        Me.fmElFabNrH = New System.Windows.Forms.TextBox
        Me.fmElFabNrL = New System.Windows.Forms.TextBox
        Me.fmElFabNrCode = New System.Windows.Forms.ComboBox
        Me.lbElSerie = New System.Windows.Forms.Label
        Me.fmElSerie1 = New System.Windows.Forms.TextBox
        Me.fmElSerie2 = New System.Windows.Forms.TextBox
        Me.fmElSerie3 = New System.Windows.Forms.TextBox
        Me.fmElSerie4 = New System.Windows.Forms.TextBox
        Me.lbElSerieRandom = New System.Windows.Forms.Label
        Me.lbElCode = New System.Windows.Forms.Label
        Me.fmElCodeH = New System.Windows.Forms.TextBox
        Me.fmElCodeL = New System.Windows.Forms.TextBox
        Me.lbElCodeRandom = New System.Windows.Forms.Label
        Me.lbFirmware = New System.Windows.Forms.Label
        Me.fmFirmware = New System.Windows.Forms.TextBox
        Me.lbBFirmware = New System.Windows.Forms.Label
        Me.fmBFirmware = New System.Windows.Forms.TextBox
        Me.lbSerialSMART = New System.Windows.Forms.Label
        Me.fmSerialSMART = New System.Windows.Forms.TextBox
        Me.PanelSystem3 = New System.Windows.Forms.Panel
        Me.lbfAufLimit = New System.Windows.Forms.Label
        Me.fmfAufLimit = New System.Windows.Forms.NumericUpDown
        Me.ehfAufLimit = New System.Windows.Forms.Label
        Me.lbfZuLimit = New System.Windows.Forms.Label
        Me.fmfZuLimit = New System.Windows.Forms.NumericUpDown
        Me.ehfZuLimit = New System.Windows.Forms.Label
        Me.lbPosDisplay = New System.Windows.Forms.Label
        Me.fmPosDisplay = New System.Windows.Forms.ComboBox
        Me.lbDisplayInfo = New System.Windows.Forms.Label
        Me.fmDisplayInfo = New System.Windows.Forms.TextBox
        Me.lbDER = New System.Windows.Forms.Label
        Me.fmDER = New System.Windows.Forms.ComboBox
        Me.lbDEL = New System.Windows.Forms.Label
        Me.fmDEL = New System.Windows.Forms.ComboBox
        Me.lbWER = New System.Windows.Forms.Label
        Me.fmWER = New System.Windows.Forms.ComboBox
        Me.lbWEL = New System.Windows.Forms.Label
        Me.fmWEL = New System.Windows.Forms.ComboBox
        Me.lbPosMode = New System.Windows.Forms.Label
        Me.fmPosMode = New System.Windows.Forms.ComboBox
        Me.PanelSystem4 = New System.Windows.Forms.Panel
        Me.lbRelOut1 = New System.Windows.Forms.Label
        Me.fmRelOut1Mask = New System.Windows.Forms.ComboBox
        Me.fmRelOut1Conf = New System.Windows.Forms.ComboBox
        Me.lbRelOut2 = New System.Windows.Forms.Label
        Me.fmRelOut2Mask = New System.Windows.Forms.ComboBox
        Me.fmRelOut2Conf = New System.Windows.Forms.ComboBox
        Me.lbRelOut3 = New System.Windows.Forms.Label
        Me.fmRelOut3Mask = New System.Windows.Forms.ComboBox
        Me.fmRelOut3Conf = New System.Windows.Forms.ComboBox
        Me.lbRelOut4 = New System.Windows.Forms.Label
        Me.fmRelOut4Mask = New System.Windows.Forms.ComboBox
        Me.fmRelOut4Conf = New System.Windows.Forms.ComboBox
        Me.lbRelOut5 = New System.Windows.Forms.Label
        Me.fmRelOut5Mask = New System.Windows.Forms.ComboBox
        Me.fmRelOut5Conf = New System.Windows.Forms.ComboBox
        Me.lbRelOut6 = New System.Windows.Forms.Label
        Me.fmRelOut6Mask = New System.Windows.Forms.ComboBox
        Me.fmRelOut6Conf = New System.Windows.Forms.ComboBox
        Me.lbFernInput6 = New System.Windows.Forms.Label
        Me.fmFernInput6 = New System.Windows.Forms.ComboBox
        Me.lbFernInput7 = New System.Windows.Forms.Label
        Me.fmFernInput7 = New System.Windows.Forms.ComboBox
        Me.lbFernInput8 = New System.Windows.Forms.Label
        Me.fmFernInput8 = New System.Windows.Forms.ComboBox
        Me.lbBasisConf = New System.Windows.Forms.Label
        Me.fmBasisConf = New System.Windows.Forms.NumericUpDown
        Me.lbHWConf = New System.Windows.Forms.Label
        Me.fmHWConf = New System.Windows.Forms.NumericUpDown
        Me.lbFailSafe = New System.Windows.Forms.Label
        Me.fmFailSafe = New System.Windows.Forms.NumericUpDown
        Me.lbFailSafeUnit = New System.Windows.Forms.Label
        Me.fmFailSafeUnit = New System.Windows.Forms.ComboBox
        Me.lbFSUnitVerz = New System.Windows.Forms.Label
        Me.fmFSUnitVerz = New System.Windows.Forms.NumericUpDown
        Me.lbfFSLimit = New System.Windows.Forms.Label
        Me.fmfFSLimit = New System.Windows.Forms.NumericUpDown
        Me.lbScaleNm = New System.Windows.Forms.Label
        Me.fmScaleNm = New System.Windows.Forms.NumericUpDown
        Me.lbUser24VOut = New System.Windows.Forms.Label
        Me.fmUser24VOut = New System.Windows.Forms.NumericUpDown
        Me.lbSprache = New System.Windows.Forms.Label
        Me.fmSprache = New System.Windows.Forms.ComboBox
        Me.lbInfozeile = New System.Windows.Forms.Label
        Me.fmInfozeile = New System.Windows.Forms.NumericUpDown
        Me.lbLUXOperation = New System.Windows.Forms.Label
        Me.fmLUXOperation = New System.Windows.Forms.ComboBox
        Me.lbLUXIdle = New System.Windows.Forms.Label
        Me.fmLUXIdle = New System.Windows.Forms.ComboBox
        Me.fmLCDMirror = New System.Windows.Forms.CheckBox
        Me.fmLCDInvers = New System.Windows.Forms.CheckBox
        Me.lbBereitVerz = New System.Windows.Forms.Label
        Me.fmBereitVerz = New System.Windows.Forms.TextBox
        Me.lbPhaseDetection = New System.Windows.Forms.Label
        Me.fmPhaseDetection = New System.Windows.Forms.ComboBox
        Me.Panel.SuspendLayout()
        Me.TabPageEndLimit.SuspendLayout()
        Me.TabPageTorque.SuspendLayout()
        Me.TabPageSpeed.SuspendLayout()
        Me.TabPageRamp.SuspendLayout()
        Me.TabPagePassword.SuspendLayout()
        Me.TabPagePosition.SuspendLayout()
        Me.TabPageInput.SuspendLayout()
        Me.TabPageOutput.SuspendLayout()
        Me.TabPagePositionSignal.SuspendLayout()
        Me.TabPageStepMode.SuspendLayout()
        Me.TabPagePositioner.SuspendLayout()
        Me.TabPagePID.SuspendLayout()
        Me.TabPageProfibus.SuspendLayout()
        Me.TabPageCharacteristics.SuspendLayout()
        Me.TabPageIdentification.SuspendLayout()
        Me.TabPageSystem1.SuspendLayout()
        Me.TabPageSystem2.SuspendLayout()
        Me.TabPageSystem3.SuspendLayout()
        Me.TabPageSystem4.SuspendLayout()
        Me.TabPageMiscanellanous.SuspendLayout()
        Me.TabPageMotor.SuspendLayout()
        CType(Me.fmPosZu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmPosAuf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmPotiSinn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmMaxMAuf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmMaxMZu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmLimitM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmfAufOrt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmfZuOrt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmfAufFern, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmfZuFern, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmfAufNot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmfZuNot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmfDicht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmfMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmRampOrt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmRampFern, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmRampNot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmAntriebsnr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmProjekt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmProjektSub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmFUnr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmGMRType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmLCDKontrast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmLCDGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmPotiSinn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmSmartcodeLow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmDrehmoKalibLinks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmDrehmoKalibRechts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmDrehmoOffsetLinks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmDrehmoOffsetRechts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmOut20mAKorr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmSRG20mAKorr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmPID20mAKorr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmSmartcodeHigh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmfAufLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmfZuLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmBasisConf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmHWConf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmFailSafe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmFSUnitVerz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmfFSLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmScaleNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmUser24VOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fmInfozeile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel
        '
        Me.Panel.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPageEndLimit, Me.TabPageTorque, Me.TabPageSpeed, Me.TabPageRamp, Me.TabPagePassword, Me.TabPagePosition, Me.TabPageInput, Me.TabPageOutput, Me.TabPagePositionSignal, Me.TabPageStepMode, Me.TabPagePositioner, Me.TabPagePID, Me.TabPageProfibus, Me.TabPageCharacteristics, Me.TabPageIdentification, Me.TabPageSystem1, Me.TabPageSystem2, Me.TabPageSystem3, Me.TabPageSystem4, Me.TabPageMiscanellanous, Me.TabPageMotor})
        Me.Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel.Location = New System.Drawing.Point(0, 0)
        Me.Panel.Name = "Panel"
        Me.Panel.SelectedIndex = 0
        Me.Panel.Size = New System.Drawing.Size(572, 290)
        Me.Panel.TabIndex = 0
        '
        'TabPageEndLimit
        '
        Me.TabPageEndLimit.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmPosZu, Me.fmPosAuf, Me.fmPosHyst, Me.fmPotiSinn, Me.fmDichtZu, Me.fmDichtAuf, Me.fmBoolLiArm, Me.fmLEDfunct, Me.lbPosZu, Me.ehPosZu, Me.lbPosAuf, Me.ehPosAuf, Me.lbPosHyst, Me.lbPotiSinn, Me.lbDichtZu, Me.lbDichtAuf, Me.lbBoolLiArm, Me.lbLEDfunct})
        Me.TabPageEndLimit.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEndLimit.Name = "TabPageEndLimit"
        Me.TabPageEndLimit.Size = New System.Drawing.Size(564, 264)
        Me.TabPageEndLimit.TabIndex = 0
        Me.TabPageEndLimit.Tag = "lbEndLimit"
        Me.TabPageEndLimit.UseVisualStyleBackColor = True
        Me.lbPosZu.AutoSize = True
        Me.lbPosZu.Location = New System.Drawing.Point(8, 11)
        Me.lbPosZu.Name = "lbPosZu"
        Me.fmPosZu.Location = New System.Drawing.Point(150, 8)
        Me.fmPosZu.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmPosZu.Name = "fmPosZu"
        Me.ehPosZu.AutoSize = True
        Me.ehPosZu.Location = New System.Drawing.Point(274, 11)
        Me.ehPosZu.Name = "ehPosZu"
        Me.lbPosAuf.AutoSize = True
        Me.lbPosAuf.Location = New System.Drawing.Point(8, 35)
        Me.lbPosAuf.Name = "lbPosAuf"
        Me.fmPosAuf.Location = New System.Drawing.Point(150, 32)
        Me.fmPosAuf.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmPosAuf.Name = "fmPosAuf"
        Me.ehPosAuf.AutoSize = True
        Me.ehPosAuf.Location = New System.Drawing.Point(274, 35)
        Me.ehPosAuf.Name = "ehPosAuf"
        Me.lbPosHyst.AutoSize = True
        Me.lbPosHyst.Location = New System.Drawing.Point(8, 59)
        Me.lbPosHyst.Name = "lbPosHyst"
        Me.fmPosHyst.Location = New System.Drawing.Point(150, 56)
        Me.fmPosHyst.Name = "fmPosHyst"
        Me.fmPosHyst.Text = "0"
        Me.lbPotiSinn.AutoSize = True
        Me.lbPotiSinn.Location = New System.Drawing.Point(8, 83)
        Me.lbPotiSinn.Name = "lbPotiSinn"
        Me.fmPotiSinn.Location = New System.Drawing.Point(150, 80)
        Me.fmPotiSinn.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.fmPotiSinn.Name = "fmPotiSinn"
        Me.lbDichtZu.AutoSize = True
        Me.lbDichtZu.Location = New System.Drawing.Point(300, 11)
        Me.lbDichtZu.Name = "lbDichtZu"
        Me.fmDichtZu.Location = New System.Drawing.Point(430, 8)
        Me.fmDichtZu.Name = "fmDichtZu"
        Me.lbDichtAuf.AutoSize = True
        Me.lbDichtAuf.Location = New System.Drawing.Point(300, 35)
        Me.lbDichtAuf.Name = "lbDichtAuf"
        Me.fmDichtAuf.Location = New System.Drawing.Point(430, 32)
        Me.fmDichtAuf.Name = "fmDichtAuf"
        Me.lbBoolLiArm.AutoSize = True
        Me.lbBoolLiArm.Location = New System.Drawing.Point(300, 59)
        Me.lbBoolLiArm.Name = "lbBoolLiArm"
        Me.fmBoolLiArm.Location = New System.Drawing.Point(430, 56)
        Me.fmBoolLiArm.Name = "fmBoolLiArm"
        Me.lbLEDfunct.AutoSize = True
        Me.lbLEDfunct.Location = New System.Drawing.Point(300, 83)
        Me.lbLEDfunct.Name = "lbLEDfunct"
        Me.fmLEDfunct.Location = New System.Drawing.Point(430, 80)
        Me.fmLEDfunct.Name = "fmLEDfunct"
        '
        'TabPageTorque
        '
        Me.TabPageTorque.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmMaxMAuf, Me.fmMaxMZu, Me.fmLimitM, Me.fmBoolNSH, Me.fmHystereseM, Me.fmBoostAUF, Me.fmBoostZU, Me.lbMaxMAuf, Me.ehMaxMAuf, Me.lbMaxMZu, Me.ehMaxMZu, Me.lbLimitM, Me.ehLimitM, Me.lbBoolNSH, Me.lbHystereseM, Me.lbBoostAUF, Me.lbBoostZU})
        Me.TabPageTorque.Location = New System.Drawing.Point(4, 22)
        Me.TabPageTorque.Name = "TabPageTorque"
        Me.TabPageTorque.Size = New System.Drawing.Size(564, 264)
        Me.TabPageTorque.TabIndex = 1
        Me.TabPageTorque.Tag = "lbTorque"
        Me.TabPageTorque.UseVisualStyleBackColor = True
        Me.lbMaxMAuf.AutoSize = True
        Me.lbMaxMAuf.Location = New System.Drawing.Point(8, 11)
        Me.lbMaxMAuf.Name = "lbMaxMAuf"
        Me.fmMaxMAuf.Location = New System.Drawing.Point(150, 8)
        Me.fmMaxMAuf.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmMaxMAuf.Name = "fmMaxMAuf"
        Me.ehMaxMAuf.AutoSize = True
        Me.ehMaxMAuf.Location = New System.Drawing.Point(274, 11)
        Me.ehMaxMAuf.Name = "ehMaxMAuf"
        Me.lbMaxMZu.AutoSize = True
        Me.lbMaxMZu.Location = New System.Drawing.Point(8, 35)
        Me.lbMaxMZu.Name = "lbMaxMZu"
        Me.fmMaxMZu.Location = New System.Drawing.Point(150, 32)
        Me.fmMaxMZu.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmMaxMZu.Name = "fmMaxMZu"
        Me.ehMaxMZu.AutoSize = True
        Me.ehMaxMZu.Location = New System.Drawing.Point(274, 35)
        Me.ehMaxMZu.Name = "ehMaxMZu"
        Me.lbLimitM.AutoSize = True
        Me.lbLimitM.Location = New System.Drawing.Point(8, 59)
        Me.lbLimitM.Name = "lbLimitM"
        Me.fmLimitM.Location = New System.Drawing.Point(150, 56)
        Me.fmLimitM.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmLimitM.Name = "fmLimitM"
        Me.ehLimitM.AutoSize = True
        Me.ehLimitM.Location = New System.Drawing.Point(274, 59)
        Me.ehLimitM.Name = "ehLimitM"
        Me.lbBoolNSH.AutoSize = True
        Me.lbBoolNSH.Location = New System.Drawing.Point(300, 11)
        Me.lbBoolNSH.Name = "lbBoolNSH"
        Me.fmBoolNSH.Location = New System.Drawing.Point(430, 8)
        Me.fmBoolNSH.Name = "fmBoolNSH"
        Me.lbHystereseM.AutoSize = True
        Me.lbHystereseM.Location = New System.Drawing.Point(300, 35)
        Me.lbHystereseM.Name = "lbHystereseM"
        Me.fmHystereseM.Location = New System.Drawing.Point(430, 32)
        Me.fmHystereseM.Name = "fmHystereseM"
        Me.lbBoostAUF.AutoSize = True
        Me.lbBoostAUF.Location = New System.Drawing.Point(300, 59)
        Me.lbBoostAUF.Name = "lbBoostAUF"
        Me.fmBoostAUF.Location = New System.Drawing.Point(430, 56)
        Me.fmBoostAUF.Name = "fmBoostAUF"
        Me.fmBoostAUF.Text = "0"
        Me.lbBoostZU.AutoSize = True
        Me.lbBoostZU.Location = New System.Drawing.Point(300, 83)
        Me.lbBoostZU.Name = "lbBoostZU"
        Me.fmBoostZU.Location = New System.Drawing.Point(430, 80)
        Me.fmBoostZU.Name = "fmBoostZU"
        Me.fmBoostZU.Text = "0"
        '
        'TabPageSpeed
        '
        Me.TabPageSpeed.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmfAufOrt, Me.fmfZuOrt, Me.fmfAufFern, Me.fmfZuFern, Me.fmfAufNot, Me.fmfZuNot, Me.fmfDicht, Me.fmfMin, Me.lbfAufOrt, Me.ehfAufOrt, Me.lbfZuOrt, Me.ehfZuOrt, Me.lbfAufFern, Me.ehfAufFern, Me.lbfZuFern, Me.ehfZuFern, Me.lbfAufNot, Me.ehfAufNot, Me.lbfZuNot, Me.ehfZuNot, Me.lbfDicht, Me.ehfDicht, Me.lbfMin, Me.ehfMin})
        Me.TabPageSpeed.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSpeed.Name = "TabPageSpeed"
        Me.TabPageSpeed.Size = New System.Drawing.Size(564, 264)
        Me.TabPageSpeed.TabIndex = 2
        Me.TabPageSpeed.Tag = "lbSpeed"
        Me.TabPageSpeed.UseVisualStyleBackColor = True
        Me.lbfAufOrt.AutoSize = True
        Me.lbfAufOrt.Location = New System.Drawing.Point(8, 11)
        Me.lbfAufOrt.Name = "lbfAufOrt"
        Me.fmfAufOrt.Location = New System.Drawing.Point(150, 8)
        Me.fmfAufOrt.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmfAufOrt.Name = "fmfAufOrt"
        Me.ehfAufOrt.AutoSize = True
        Me.ehfAufOrt.Location = New System.Drawing.Point(274, 11)
        Me.ehfAufOrt.Name = "ehfAufOrt"
        Me.lbfZuOrt.AutoSize = True
        Me.lbfZuOrt.Location = New System.Drawing.Point(8, 35)
        Me.lbfZuOrt.Name = "lbfZuOrt"
        Me.fmfZuOrt.Location = New System.Drawing.Point(150, 32)
        Me.fmfZuOrt.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmfZuOrt.Name = "fmfZuOrt"
        Me.ehfZuOrt.AutoSize = True
        Me.ehfZuOrt.Location = New System.Drawing.Point(274, 35)
        Me.ehfZuOrt.Name = "ehfZuOrt"
        Me.lbfAufFern.AutoSize = True
        Me.lbfAufFern.Location = New System.Drawing.Point(8, 59)
        Me.lbfAufFern.Name = "lbfAufFern"
        Me.fmfAufFern.Location = New System.Drawing.Point(150, 56)
        Me.fmfAufFern.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmfAufFern.Name = "fmfAufFern"
        Me.ehfAufFern.AutoSize = True
        Me.ehfAufFern.Location = New System.Drawing.Point(274, 59)
        Me.ehfAufFern.Name = "ehfAufFern"
        Me.lbfZuFern.AutoSize = True
        Me.lbfZuFern.Location = New System.Drawing.Point(8, 83)
        Me.lbfZuFern.Name = "lbfZuFern"
        Me.fmfZuFern.Location = New System.Drawing.Point(150, 80)
        Me.fmfZuFern.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmfZuFern.Name = "fmfZuFern"
        Me.ehfZuFern.AutoSize = True
        Me.ehfZuFern.Location = New System.Drawing.Point(274, 83)
        Me.ehfZuFern.Name = "ehfZuFern"
        Me.lbfAufNot.AutoSize = True
        Me.lbfAufNot.Location = New System.Drawing.Point(8, 107)
        Me.lbfAufNot.Name = "lbfAufNot"
        Me.fmfAufNot.Location = New System.Drawing.Point(150, 104)
        Me.fmfAufNot.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmfAufNot.Name = "fmfAufNot"
        Me.ehfAufNot.AutoSize = True
        Me.ehfAufNot.Location = New System.Drawing.Point(274, 107)
        Me.ehfAufNot.Name = "ehfAufNot"
        Me.lbfZuNot.AutoSize = True
        Me.lbfZuNot.Location = New System.Drawing.Point(8, 131)
        Me.lbfZuNot.Name = "lbfZuNot"
        Me.fmfZuNot.Location = New System.Drawing.Point(150, 128)
        Me.fmfZuNot.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmfZuNot.Name = "fmfZuNot"
        Me.ehfZuNot.AutoSize = True
        Me.ehfZuNot.Location = New System.Drawing.Point(274, 131)
        Me.ehfZuNot.Name = "ehfZuNot"
        Me.lbfDicht.AutoSize = True
        Me.lbfDicht.Location = New System.Drawing.Point(8, 155)
        Me.lbfDicht.Name = "lbfDicht"
        Me.fmfDicht.Location = New System.Drawing.Point(150, 152)
        Me.fmfDicht.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmfDicht.Name = "fmfDicht"
        Me.ehfDicht.AutoSize = True
        Me.ehfDicht.Location = New System.Drawing.Point(274, 155)
        Me.ehfDicht.Name = "ehfDicht"
        Me.lbfMin.AutoSize = True
        Me.lbfMin.Location = New System.Drawing.Point(8, 179)
        Me.lbfMin.Name = "lbfMin"
        Me.fmfMin.Location = New System.Drawing.Point(150, 176)
        Me.fmfMin.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmfMin.Name = "fmfMin"
        Me.ehfMin.AutoSize = True
        Me.ehfMin.Location = New System.Drawing.Point(274, 179)
        Me.ehfMin.Name = "ehfMin"
        '
        'TabPageRamp
        '
        Me.TabPageRamp.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmRampOrt, Me.fmRampFern, Me.fmRampNot, Me.lbRampOrt, Me.ehRampOrt, Me.lbRampFern, Me.ehRampFern, Me.lbRampNot, Me.ehRampNot})
        Me.TabPageRamp.Location = New System.Drawing.Point(4, 22)
        Me.TabPageRamp.Name = "TabPageRamp"
        Me.TabPageRamp.Size = New System.Drawing.Size(564, 264)
        Me.TabPageRamp.TabIndex = 3
        Me.TabPageRamp.Tag = "lbRamp"
        Me.TabPageRamp.UseVisualStyleBackColor = True
        Me.lbRampOrt.AutoSize = True
        Me.lbRampOrt.Location = New System.Drawing.Point(8, 11)
        Me.lbRampOrt.Name = "lbRampOrt"
        Me.fmRampOrt.Location = New System.Drawing.Point(150, 8)
        Me.fmRampOrt.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmRampOrt.Name = "fmRampOrt"
        Me.ehRampOrt.AutoSize = True
        Me.ehRampOrt.Location = New System.Drawing.Point(274, 11)
        Me.ehRampOrt.Name = "ehRampOrt"
        Me.lbRampFern.AutoSize = True
        Me.lbRampFern.Location = New System.Drawing.Point(8, 35)
        Me.lbRampFern.Name = "lbRampFern"
        Me.fmRampFern.Location = New System.Drawing.Point(150, 32)
        Me.fmRampFern.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmRampFern.Name = "fmRampFern"
        Me.ehRampFern.AutoSize = True
        Me.ehRampFern.Location = New System.Drawing.Point(274, 35)
        Me.ehRampFern.Name = "ehRampFern"
        Me.lbRampNot.AutoSize = True
        Me.lbRampNot.Location = New System.Drawing.Point(8, 59)
        Me.lbRampNot.Name = "lbRampNot"
        Me.fmRampNot.Location = New System.Drawing.Point(150, 56)
        Me.fmRampNot.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmRampNot.Name = "fmRampNot"
        Me.ehRampNot.AutoSize = True
        Me.ehRampNot.Location = New System.Drawing.Point(274, 59)
        Me.ehRampNot.Name = "ehRampNot"
        '
        'TabPagePassword
        '
        Me.TabPagePassword.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmlPasswort, Me.fmsPasswort, Me.lblPasswort, Me.lbsPasswort})
        Me.TabPagePassword.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePassword.Name = "TabPagePassword"
        Me.TabPagePassword.Size = New System.Drawing.Size(564, 264)
        Me.TabPagePassword.TabIndex = 4
        Me.TabPagePassword.Tag = "lbPassword"
        Me.TabPagePassword.UseVisualStyleBackColor = True
        Me.lblPasswort.AutoSize = True
        Me.lblPasswort.Location = New System.Drawing.Point(8, 11)
        Me.lblPasswort.Name = "lblPasswort"
        Me.fmlPasswort.Location = New System.Drawing.Point(150, 8)
        Me.fmlPasswort.Name = "fmlPasswort"
        Me.lbsPasswort.AutoSize = True
        Me.lbsPasswort.Location = New System.Drawing.Point(8, 35)
        Me.lbsPasswort.Name = "lbsPasswort"
        Me.fmsPasswort.Location = New System.Drawing.Point(150, 32)
        Me.fmsPasswort.Name = "fmsPasswort"
        '
        'TabPagePosition
        '
        Me.TabPagePosition.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmPosZwi1, Me.fmPosZwi2, Me.fmPosZwi3, Me.fmPosZwi4, Me.fmPosZwiHyst, Me.fmSRGPosNot1, Me.lbPosZwi1, Me.lbPosZwi2, Me.lbPosZwi3, Me.lbPosZwi4, Me.lbPosZwiHyst, Me.lbSRGPosNot1})
        Me.TabPagePosition.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePosition.Name = "TabPagePosition"
        Me.TabPagePosition.Size = New System.Drawing.Size(564, 264)
        Me.TabPagePosition.TabIndex = 5
        Me.TabPagePosition.Tag = "lbPosition"
        Me.TabPagePosition.UseVisualStyleBackColor = True
        Me.lbPosZwi1.AutoSize = True
        Me.lbPosZwi1.Location = New System.Drawing.Point(8, 11)
        Me.lbPosZwi1.Name = "lbPosZwi1"
        Me.fmPosZwi1.Location = New System.Drawing.Point(150, 8)
        Me.fmPosZwi1.Name = "fmPosZwi1"
        Me.fmPosZwi1.Text = "0"
        Me.lbPosZwi2.AutoSize = True
        Me.lbPosZwi2.Location = New System.Drawing.Point(8, 35)
        Me.lbPosZwi2.Name = "lbPosZwi2"
        Me.fmPosZwi2.Location = New System.Drawing.Point(150, 32)
        Me.fmPosZwi2.Name = "fmPosZwi2"
        Me.fmPosZwi2.Text = "0"
        Me.lbPosZwi3.AutoSize = True
        Me.lbPosZwi3.Location = New System.Drawing.Point(8, 59)
        Me.lbPosZwi3.Name = "lbPosZwi3"
        Me.fmPosZwi3.Location = New System.Drawing.Point(150, 56)
        Me.fmPosZwi3.Name = "fmPosZwi3"
        Me.fmPosZwi3.Text = "0"
        Me.lbPosZwi4.AutoSize = True
        Me.lbPosZwi4.Location = New System.Drawing.Point(8, 83)
        Me.lbPosZwi4.Name = "lbPosZwi4"
        Me.fmPosZwi4.Location = New System.Drawing.Point(150, 80)
        Me.fmPosZwi4.Name = "fmPosZwi4"
        Me.fmPosZwi4.Text = "0"
        Me.lbPosZwiHyst.AutoSize = True
        Me.lbPosZwiHyst.Location = New System.Drawing.Point(300, 11)
        Me.lbPosZwiHyst.Name = "lbPosZwiHyst"
        Me.fmPosZwiHyst.Location = New System.Drawing.Point(430, 8)
        Me.fmPosZwiHyst.Name = "fmPosZwiHyst"
        Me.fmPosZwiHyst.Text = "0"
        Me.lbSRGPosNot1.AutoSize = True
        Me.lbSRGPosNot1.Location = New System.Drawing.Point(300, 35)
        Me.lbSRGPosNot1.Name = "lbSRGPosNot1"
        Me.fmSRGPosNot1.Location = New System.Drawing.Point(430, 32)
        Me.fmSRGPosNot1.Name = "fmSRGPosNot1"
        Me.fmSRGPosNot1.Text = "0"
        '
        'TabPageInput
        '
        Me.TabPageInput.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmFernInput1, Me.fmFernInput2, Me.fmFernInput3, Me.fmFernInput4, Me.fmFernInput5, Me.lbFernInput1, Me.lbFernInput2, Me.lbFernInput3, Me.lbFernInput4, Me.lbFernInput5})
        Me.TabPageInput.Location = New System.Drawing.Point(4, 22)
        Me.TabPageInput.Name = "TabPageInput"
        Me.TabPageInput.Size = New System.Drawing.Size(564, 264)
        Me.TabPageInput.TabIndex = 6
        Me.TabPageInput.Tag = "lbBinaryInput"
        Me.TabPageInput.UseVisualStyleBackColor = True
        Me.lbFernInput1.AutoSize = True
        Me.lbFernInput1.Location = New System.Drawing.Point(8, 11)
        Me.lbFernInput1.Name = "lbFernInput1"
        Me.fmFernInput1.Location = New System.Drawing.Point(150, 8)
        Me.fmFernInput1.Name = "fmFernInput1"
        Me.fmFernInput1.Size = New System.Drawing.Size(250, 21)
        Me.lbFernInput2.AutoSize = True
        Me.lbFernInput2.Location = New System.Drawing.Point(8, 35)
        Me.lbFernInput2.Name = "lbFernInput2"
        Me.fmFernInput2.Location = New System.Drawing.Point(150, 32)
        Me.fmFernInput2.Name = "fmFernInput2"
        Me.fmFernInput2.Size = New System.Drawing.Size(250, 21)
        Me.lbFernInput3.AutoSize = True
        Me.lbFernInput3.Location = New System.Drawing.Point(8, 59)
        Me.lbFernInput3.Name = "lbFernInput3"
        Me.fmFernInput3.Location = New System.Drawing.Point(150, 56)
        Me.fmFernInput3.Name = "fmFernInput3"
        Me.fmFernInput3.Size = New System.Drawing.Size(250, 21)
        Me.lbFernInput4.AutoSize = True
        Me.lbFernInput4.Location = New System.Drawing.Point(8, 83)
        Me.lbFernInput4.Name = "lbFernInput4"
        Me.fmFernInput4.Location = New System.Drawing.Point(150, 80)
        Me.fmFernInput4.Name = "fmFernInput4"
        Me.fmFernInput4.Size = New System.Drawing.Size(250, 21)
        Me.lbFernInput5.AutoSize = True
        Me.lbFernInput5.Location = New System.Drawing.Point(8, 107)
        Me.lbFernInput5.Name = "lbFernInput5"
        Me.fmFernInput5.Location = New System.Drawing.Point(150, 104)
        Me.fmFernInput5.Name = "fmFernInput5"
        Me.fmFernInput5.Size = New System.Drawing.Size(250, 21)
        '
        'TabPageOutput
        '
        Me.TabPageOutput.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmRel10MaskSelect, Me.fmReal10ConfSelect, Me.fmRel11MaskSelect, Me.fmReal11ConfSelect, Me.fmRel12MaskSelect, Me.fmReal12ConfSelect, Me.fmRel13MaskSelect, Me.fmReal13ConfSelect, Me.fmRel14MaskSelect, Me.fmReal14ConfSelect, Me.fmRel15MaskSelect, Me.fmReal15ConfSelect, Me.fmRel16MaskSelect, Me.fmReal16ConfSelect, Me.fmRel17MaskSelect, Me.fmReal17ConfSelect, Me.lbRel10MaskSelect, Me.lbRel11MaskSelect, Me.lbRel12MaskSelect, Me.lbRel13MaskSelect, Me.lbRel14MaskSelect, Me.lbRel15MaskSelect, Me.lbRel16MaskSelect, Me.lbRel17MaskSelect})
        Me.TabPageOutput.Location = New System.Drawing.Point(4, 22)
        Me.TabPageOutput.Name = "TabPageOutput"
        Me.TabPageOutput.Size = New System.Drawing.Size(564, 264)
        Me.TabPageOutput.TabIndex = 7
        Me.TabPageOutput.Tag = "lbBinaryOutput"
        Me.TabPageOutput.UseVisualStyleBackColor = True
        Me.lbRel10MaskSelect.AutoSize = True
        Me.lbRel10MaskSelect.Location = New System.Drawing.Point(8, 11)
        Me.lbRel10MaskSelect.Name = "lbRel10MaskSelect"
        Me.fmRel10MaskSelect.Location = New System.Drawing.Point(150, 8)
        Me.fmRel10MaskSelect.Name = "fmRel10MaskSelect"
        Me.fmRel10MaskSelect.Size = New System.Drawing.Size(250, 21)
        Me.fmReal10ConfSelect.Location = New System.Drawing.Point(404, 8)
        Me.fmReal10ConfSelect.Name = "fmReal10ConfSelect"
        Me.fmReal10ConfSelect.Size = New System.Drawing.Size(150, 21)
        Me.lbRel11MaskSelect.AutoSize = True
        Me.lbRel11MaskSelect.Location = New System.Drawing.Point(8, 35)
        Me.lbRel11MaskSelect.Name = "lbRel11MaskSelect"
        Me.fmRel11MaskSelect.Location = New System.Drawing.Point(150, 32)
        Me.fmRel11MaskSelect.Name = "fmRel11MaskSelect"
        Me.fmRel11MaskSelect.Size = New System.Drawing.Size(250, 21)
        Me.fmReal11ConfSelect.Location = New System.Drawing.Point(404, 32)
        Me.fmReal11ConfSelect.Name = "fmReal11ConfSelect"
        Me.fmReal11ConfSelect.Size = New System.Drawing.Size(150, 21)
        Me.lbRel12MaskSelect.AutoSize = True
        Me.lbRel12MaskSelect.Location = New System.Drawing.Point(8, 59)
        Me.lbRel12MaskSelect.Name = "lbRel12MaskSelect"
        Me.fmRel12MaskSelect.Location = New System.Drawing.Point(150, 56)
        Me.fmRel12MaskSelect.Name = "fmRel12MaskSelect"
        Me.fmRel12MaskSelect.Size = New System.Drawing.Size(250, 21)
        Me.fmReal12ConfSelect.Location = New System.Drawing.Point(404, 56)
        Me.fmReal12ConfSelect.Name = "fmReal12ConfSelect"
        Me.fmReal12ConfSelect.Size = New System.Drawing.Size(150, 21)
        Me.lbRel13MaskSelect.AutoSize = True
        Me.lbRel13MaskSelect.Location = New System.Drawing.Point(8, 83)
        Me.lbRel13MaskSelect.Name = "lbRel13MaskSelect"
        Me.fmRel13MaskSelect.Location = New System.Drawing.Point(150, 80)
        Me.fmRel13MaskSelect.Name = "fmRel13MaskSelect"
        Me.fmRel13MaskSelect.Size = New System.Drawing.Size(250, 21)
        Me.fmReal13ConfSelect.Location = New System.Drawing.Point(404, 80)
        Me.fmReal13ConfSelect.Name = "fmReal13ConfSelect"
        Me.fmReal13ConfSelect.Size = New System.Drawing.Size(150, 21)
        Me.lbRel14MaskSelect.AutoSize = True
        Me.lbRel14MaskSelect.Location = New System.Drawing.Point(8, 107)
        Me.lbRel14MaskSelect.Name = "lbRel14MaskSelect"
        Me.fmRel14MaskSelect.Location = New System.Drawing.Point(150, 104)
        Me.fmRel14MaskSelect.Name = "fmRel14MaskSelect"
        Me.fmRel14MaskSelect.Size = New System.Drawing.Size(250, 21)
        Me.fmReal14ConfSelect.Location = New System.Drawing.Point(404, 104)
        Me.fmReal14ConfSelect.Name = "fmReal14ConfSelect"
        Me.fmReal14ConfSelect.Size = New System.Drawing.Size(150, 21)
        Me.lbRel15MaskSelect.AutoSize = True
        Me.lbRel15MaskSelect.Location = New System.Drawing.Point(8, 131)
        Me.lbRel15MaskSelect.Name = "lbRel15MaskSelect"
        Me.fmRel15MaskSelect.Location = New System.Drawing.Point(150, 128)
        Me.fmRel15MaskSelect.Name = "fmRel15MaskSelect"
        Me.fmRel15MaskSelect.Size = New System.Drawing.Size(250, 21)
        Me.fmReal15ConfSelect.Location = New System.Drawing.Point(404, 128)
        Me.fmReal15ConfSelect.Name = "fmReal15ConfSelect"
        Me.fmReal15ConfSelect.Size = New System.Drawing.Size(150, 21)
        Me.lbRel16MaskSelect.AutoSize = True
        Me.lbRel16MaskSelect.Location = New System.Drawing.Point(8, 155)
        Me.lbRel16MaskSelect.Name = "lbRel16MaskSelect"
        Me.fmRel16MaskSelect.Location = New System.Drawing.Point(150, 152)
        Me.fmRel16MaskSelect.Name = "fmRel16MaskSelect"
        Me.fmRel16MaskSelect.Size = New System.Drawing.Size(250, 21)
        Me.fmReal16ConfSelect.Location = New System.Drawing.Point(404, 152)
        Me.fmReal16ConfSelect.Name = "fmReal16ConfSelect"
        Me.fmReal16ConfSelect.Size = New System.Drawing.Size(150, 21)
        Me.lbRel17MaskSelect.AutoSize = True
        Me.lbRel17MaskSelect.Location = New System.Drawing.Point(8, 179)
        Me.lbRel17MaskSelect.Name = "lbRel17MaskSelect"
        Me.fmRel17MaskSelect.Location = New System.Drawing.Point(150, 176)
        Me.fmRel17MaskSelect.Name = "fmRel17MaskSelect"
        Me.fmRel17MaskSelect.Size = New System.Drawing.Size(250, 21)
        Me.fmReal17ConfSelect.Location = New System.Drawing.Point(404, 176)
        Me.fmReal17ConfSelect.Name = "fmReal17ConfSelect"
        Me.fmReal17ConfSelect.Size = New System.Drawing.Size(150, 21)
        '
        'TabPagePositionSignal
        '
        Me.TabPagePositionSignal.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmBoolOut20mA, Me.fmOut20mAAnf, Me.fmOut20mAEnd, Me.fmOut20mAKorr, Me.lbBoolOut20mA, Me.lbOut20mAAnf, Me.lbOut20mAEnd, Me.lbOut20mAKorr})
        Me.TabPagePositionSignal.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePositionSignal.Name = "TabPagePositionSignal"
        Me.TabPagePositionSignal.Size = New System.Drawing.Size(564, 264)
        Me.TabPagePositionSignal.TabIndex = 8
        Me.TabPagePositionSignal.Tag = "lbPositionSignal"
        Me.TabPagePositionSignal.UseVisualStyleBackColor = True
        Me.lbBoolOut20mA.AutoSize = True
        Me.lbBoolOut20mA.Location = New System.Drawing.Point(8, 11)
        Me.lbBoolOut20mA.Name = "lbBoolOut20mA"
        Me.lbBoolOut20mA.Tag = "lbFunction"
        Me.fmBoolOut20mA.Location = New System.Drawing.Point(150, 8)
        Me.fmBoolOut20mA.Name = "fmBoolOut20mA"
        Me.fmBoolOut20mA.Size = New System.Drawing.Size(130, 20)
        Me.fmBoolOut20mA.Tag = "lbaktiviert"
        Me.lbOut20mAAnf.AutoSize = True
        Me.lbOut20mAAnf.Location = New System.Drawing.Point(8, 35)
        Me.lbOut20mAAnf.Name = "lbOut20mAAnf"
        Me.fmOut20mAAnf.Location = New System.Drawing.Point(150, 32)
        Me.fmOut20mAAnf.Name = "fmOut20mAAnf"
        Me.fmOut20mAAnf.Text = "0"
        Me.lbOut20mAEnd.AutoSize = True
        Me.lbOut20mAEnd.Location = New System.Drawing.Point(8, 59)
        Me.lbOut20mAEnd.Name = "lbOut20mAEnd"
        Me.fmOut20mAEnd.Location = New System.Drawing.Point(150, 56)
        Me.fmOut20mAEnd.Name = "fmOut20mAEnd"
        Me.fmOut20mAEnd.Text = "0"
        Me.lbOut20mAKorr.AutoSize = True
        Me.lbOut20mAKorr.Location = New System.Drawing.Point(8, 83)
        Me.lbOut20mAKorr.Name = "lbOut20mAKorr"
        Me.fmOut20mAKorr.Location = New System.Drawing.Point(150, 80)
        Me.fmOut20mAKorr.Name = "fmOut20mAKorr"
        Me.fmOut20mAKorr.Text = "0"
        '
        'TabPageStepMode
        '
        Me.TabPageStepMode.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmTaktfunktion, Me.fmTaktBeginnAuf, Me.fmTaktEndeAuf, Me.fmTaktLaufAuf, Me.fmTaktPauseAuf, Me.fmTakeTimeBase, Me.fmTaktBeginnZu, Me.fmTaktEndeZu, Me.fmTaktLaufZu, Me.fmTaktPauseZu, Me.lbTaktfunktion, Me.lbTaktBeginnAuf, Me.lbTaktEndeAuf, Me.lbTaktLaufAuf, Me.lbTaktPauseAuf, Me.lbTakeTimeBase, Me.lbTaktBeginnZu, Me.lbTaktEndeZu, Me.lbTaktLaufZu, Me.lbTaktPauseZu})
        Me.TabPageStepMode.Location = New System.Drawing.Point(4, 22)
        Me.TabPageStepMode.Name = "TabPageStepMode"
        Me.TabPageStepMode.Size = New System.Drawing.Size(564, 264)
        Me.TabPageStepMode.TabIndex = 9
        Me.TabPageStepMode.Tag = "lbStepMode"
        Me.TabPageStepMode.UseVisualStyleBackColor = True
        Me.lbTaktfunktion.AutoSize = True
        Me.lbTaktfunktion.Location = New System.Drawing.Point(8, 11)
        Me.lbTaktfunktion.Name = "lbTaktfunktion"
        Me.fmTaktfunktion.Location = New System.Drawing.Point(150, 8)
        Me.fmTaktfunktion.Name = "fmTaktfunktion"
        Me.lbTaktBeginnAuf.AutoSize = True
        Me.lbTaktBeginnAuf.Location = New System.Drawing.Point(8, 35)
        Me.lbTaktBeginnAuf.Name = "lbTaktBeginnAuf"
        Me.fmTaktBeginnAuf.Location = New System.Drawing.Point(150, 32)
        Me.fmTaktBeginnAuf.Name = "fmTaktBeginnAuf"
        Me.fmTaktBeginnAuf.Text = "0"
        Me.lbTaktEndeAuf.AutoSize = True
        Me.lbTaktEndeAuf.Location = New System.Drawing.Point(8, 59)
        Me.lbTaktEndeAuf.Name = "lbTaktEndeAuf"
        Me.fmTaktEndeAuf.Location = New System.Drawing.Point(150, 56)
        Me.fmTaktEndeAuf.Name = "fmTaktEndeAuf"
        Me.fmTaktEndeAuf.Text = "0"
        Me.lbTaktLaufAuf.AutoSize = True
        Me.lbTaktLaufAuf.Location = New System.Drawing.Point(8, 83)
        Me.lbTaktLaufAuf.Name = "lbTaktLaufAuf"
        Me.fmTaktLaufAuf.Location = New System.Drawing.Point(150, 80)
        Me.fmTaktLaufAuf.Name = "fmTaktLaufAuf"
        Me.fmTaktLaufAuf.Text = "0"
        Me.lbTaktPauseAuf.AutoSize = True
        Me.lbTaktPauseAuf.Location = New System.Drawing.Point(8, 107)
        Me.lbTaktPauseAuf.Name = "lbTaktPauseAuf"
        Me.fmTaktPauseAuf.Location = New System.Drawing.Point(150, 104)
        Me.fmTaktPauseAuf.Name = "fmTaktPauseAuf"
        Me.fmTaktPauseAuf.Text = "0"
        Me.lbTakeTimeBase.AutoSize = True
        Me.lbTakeTimeBase.Location = New System.Drawing.Point(300, 11)
        Me.lbTakeTimeBase.Name = "lbTakeTimeBase"
        Me.fmTakeTimeBase.Location = New System.Drawing.Point(430, 8)
        Me.fmTakeTimeBase.Name = "fmTakeTimeBase"
        Me.lbTaktBeginnZu.AutoSize = True
        Me.lbTaktBeginnZu.Location = New System.Drawing.Point(300, 35)
        Me.lbTaktBeginnZu.Name = "lbTaktBeginnZu"
        Me.fmTaktBeginnZu.Location = New System.Drawing.Point(430, 32)
        Me.fmTaktBeginnZu.Name = "fmTaktBeginnZu"
        Me.fmTaktBeginnZu.Text = "0"
        Me.lbTaktEndeZu.AutoSize = True
        Me.lbTaktEndeZu.Location = New System.Drawing.Point(300, 59)
        Me.lbTaktEndeZu.Name = "lbTaktEndeZu"
        Me.fmTaktEndeZu.Location = New System.Drawing.Point(430, 56)
        Me.fmTaktEndeZu.Name = "fmTaktEndeZu"
        Me.fmTaktEndeZu.Text = "0"
        Me.lbTaktLaufZu.AutoSize = True
        Me.lbTaktLaufZu.Location = New System.Drawing.Point(300, 83)
        Me.lbTaktLaufZu.Name = "lbTaktLaufZu"
        Me.fmTaktLaufZu.Location = New System.Drawing.Point(430, 80)
        Me.fmTaktLaufZu.Name = "fmTaktLaufZu"
        Me.fmTaktLaufZu.Text = "0"
        Me.lbTaktPauseZu.AutoSize = True
        Me.lbTaktPauseZu.Location = New System.Drawing.Point(300, 107)
        Me.lbTaktPauseZu.Name = "lbTaktPauseZu"
        Me.fmTaktPauseZu.Location = New System.Drawing.Point(430, 104)
        Me.fmTaktPauseZu.Name = "fmTaktPauseZu"
        Me.fmTaktPauseZu.Text = "0"
        '
        'TabPagePositioner
        '
        Me.TabPagePositioner.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmBoolSRG, Me.fmBoolSRGUeber, Me.fmSRG20mAAnf, Me.fmSRG20mAEnd, Me.fmSRG20mAKorr, Me.fmSRGTot, Me.fmSRGSteig, Me.fmSRGPosNot3, Me.fmSRGPosProzAnf, Me.fmSRGPosProzEnd, Me.fmSRGSollProzAnf, Me.fmSRGSollProzEnd, Me.fmPIDMinImp1, Me.fmPIDPer1, Me.lbBoolSRG, Me.lbBoolSRGUeber, Me.lbSRG20mAAnf, Me.lbSRG20mAEnd, Me.lbSRG20mAKorr, Me.lbSRGTot, Me.lbSRGSteig, Me.lbSRGPosNot3, Me.lbSRGPosProzAnf, Me.lbSRGPosProzEnd, Me.lbSRGSollProzAnf, Me.lbSRGSollProzEnd, Me.lbPIDMinImp1, Me.lbPIDPer1})
        Me.TabPagePositioner.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePositioner.Name = "TabPagePositioner"
        Me.TabPagePositioner.Size = New System.Drawing.Size(564, 264)
        Me.TabPagePositioner.TabIndex = 10
        Me.TabPagePositioner.Tag = "lbPositioner"
        Me.TabPagePositioner.UseVisualStyleBackColor = True
        Me.lbBoolSRG.AutoSize = True
        Me.lbBoolSRG.Location = New System.Drawing.Point(8, 11)
        Me.lbBoolSRG.Name = "lbBoolSRG"
        Me.lbBoolSRG.Tag = "lbFunction"
        Me.fmBoolSRG.Location = New System.Drawing.Point(150, 8)
        Me.fmBoolSRG.Name = "fmBoolSRG"
        Me.fmBoolSRG.Size = New System.Drawing.Size(130, 20)
        Me.fmBoolSRG.Tag = "lbaktiviert"
        Me.lbBoolSRGUeber.AutoSize = True
        Me.lbBoolSRGUeber.Location = New System.Drawing.Point(8, 35)
        Me.lbBoolSRGUeber.Name = "lbBoolSRGUeber"
        Me.fmBoolSRGUeber.Location = New System.Drawing.Point(150, 32)
        Me.fmBoolSRGUeber.Name = "fmBoolSRGUeber"
        Me.lbSRG20mAAnf.AutoSize = True
        Me.lbSRG20mAAnf.Location = New System.Drawing.Point(8, 59)
        Me.lbSRG20mAAnf.Name = "lbSRG20mAAnf"
        Me.fmSRG20mAAnf.Location = New System.Drawing.Point(150, 56)
        Me.fmSRG20mAAnf.Name = "fmSRG20mAAnf"
        Me.fmSRG20mAAnf.Text = "0"
        Me.lbSRG20mAEnd.AutoSize = True
        Me.lbSRG20mAEnd.Location = New System.Drawing.Point(8, 83)
        Me.lbSRG20mAEnd.Name = "lbSRG20mAEnd"
        Me.fmSRG20mAEnd.Location = New System.Drawing.Point(150, 80)
        Me.fmSRG20mAEnd.Name = "fmSRG20mAEnd"
        Me.fmSRG20mAEnd.Text = "0"
        Me.lbSRG20mAKorr.AutoSize = True
        Me.lbSRG20mAKorr.Location = New System.Drawing.Point(8, 107)
        Me.lbSRG20mAKorr.Name = "lbSRG20mAKorr"
        Me.fmSRG20mAKorr.Location = New System.Drawing.Point(150, 104)
        Me.fmSRG20mAKorr.Name = "fmSRG20mAKorr"
        Me.fmSRG20mAKorr.Text = "0"
        Me.lbSRGTot.AutoSize = True
        Me.lbSRGTot.Location = New System.Drawing.Point(8, 131)
        Me.lbSRGTot.Name = "lbSRGTot"
        Me.fmSRGTot.Location = New System.Drawing.Point(150, 128)
        Me.fmSRGTot.Name = "fmSRGTot"
        Me.fmSRGTot.Text = "0"
        Me.lbSRGSteig.AutoSize = True
        Me.lbSRGSteig.Location = New System.Drawing.Point(8, 155)
        Me.lbSRGSteig.Name = "lbSRGSteig"
        Me.fmSRGSteig.Location = New System.Drawing.Point(150, 152)
        Me.fmSRGSteig.Name = "fmSRGSteig"
        Me.fmSRGSteig.Text = "0"
        Me.lbSRGPosNot3.AutoSize = True
        Me.lbSRGPosNot3.Location = New System.Drawing.Point(300, 11)
        Me.lbSRGPosNot3.Name = "lbSRGPosNot3"
        Me.fmSRGPosNot3.Location = New System.Drawing.Point(430, 8)
        Me.fmSRGPosNot3.Name = "fmSRGPosNot3"
        Me.fmSRGPosNot3.Text = "0"
        Me.lbSRGPosProzAnf.AutoSize = True
        Me.lbSRGPosProzAnf.Location = New System.Drawing.Point(300, 35)
        Me.lbSRGPosProzAnf.Name = "lbSRGPosProzAnf"
        Me.fmSRGPosProzAnf.Location = New System.Drawing.Point(430, 32)
        Me.fmSRGPosProzAnf.Name = "fmSRGPosProzAnf"
        Me.fmSRGPosProzAnf.Text = "0"
        Me.lbSRGPosProzEnd.AutoSize = True
        Me.lbSRGPosProzEnd.Location = New System.Drawing.Point(300, 59)
        Me.lbSRGPosProzEnd.Name = "lbSRGPosProzEnd"
        Me.fmSRGPosProzEnd.Location = New System.Drawing.Point(430, 56)
        Me.fmSRGPosProzEnd.Name = "fmSRGPosProzEnd"
        Me.fmSRGPosProzEnd.Text = "0"
        Me.lbSRGSollProzAnf.AutoSize = True
        Me.lbSRGSollProzAnf.Location = New System.Drawing.Point(300, 83)
        Me.lbSRGSollProzAnf.Name = "lbSRGSollProzAnf"
        Me.fmSRGSollProzAnf.Location = New System.Drawing.Point(430, 80)
        Me.fmSRGSollProzAnf.Name = "fmSRGSollProzAnf"
        Me.fmSRGSollProzAnf.Text = "0"
        Me.lbSRGSollProzEnd.AutoSize = True
        Me.lbSRGSollProzEnd.Location = New System.Drawing.Point(300, 107)
        Me.lbSRGSollProzEnd.Name = "lbSRGSollProzEnd"
        Me.fmSRGSollProzEnd.Location = New System.Drawing.Point(430, 104)
        Me.fmSRGSollProzEnd.Name = "fmSRGSollProzEnd"
        Me.fmSRGSollProzEnd.Text = "0"
        Me.lbPIDMinImp1.AutoSize = True
        Me.lbPIDMinImp1.Location = New System.Drawing.Point(300, 131)
        Me.lbPIDMinImp1.Name = "lbPIDMinImp1"
        Me.fmPIDMinImp1.Location = New System.Drawing.Point(430, 128)
        Me.fmPIDMinImp1.Name = "fmPIDMinImp1"
        Me.fmPIDMinImp1.Text = "0"
        Me.lbPIDPer1.AutoSize = True
        Me.lbPIDPer1.Location = New System.Drawing.Point(300, 155)
        Me.lbPIDPer1.Name = "lbPIDPer1"
        Me.fmPIDPer1.Location = New System.Drawing.Point(430, 152)
        Me.fmPIDPer1.Name = "fmPIDPer1"
        Me.fmPIDPer1.Text = "0"
        '
        'TabPagePID
        '
        Me.TabPagePID.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmBoolPID, Me.fmBoolPIDSollExt, Me.fmBoolPIDUeber, Me.fmPIDSollFix, Me.fmPID20mAAnf, Me.fmPID20mAEnd, Me.fmPID20mAKorr, Me.fmPIDExtIstAnf, Me.fmPIDExtIstEnd, Me.fmPIDP, Me.fmPIDI, Me.fmPIDD, Me.fmPIDS, Me.fmPIDPer2, Me.fmPIDMinImp2, Me.lbBoolPID, Me.lbBoolPIDUeber, Me.lbPIDSollFix, Me.lbPID20mAAnf, Me.lbPID20mAEnd, Me.lbPID20mAKorr, Me.lbPIDExtIstAnf, Me.lbPIDExtIstEnd, Me.lbPIDP, Me.lbPIDI, Me.lbPIDD, Me.lbPIDS, Me.lbPIDPer2, Me.lbPIDMinImp2})
        Me.TabPagePID.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePID.Name = "TabPagePID"
        Me.TabPagePID.Size = New System.Drawing.Size(564, 264)
        Me.TabPagePID.TabIndex = 11
        Me.TabPagePID.Tag = "lbPIDcontroller"
        Me.TabPagePID.UseVisualStyleBackColor = True
        Me.lbBoolPID.AutoSize = True
        Me.lbBoolPID.Location = New System.Drawing.Point(8, 11)
        Me.lbBoolPID.Name = "lbBoolPID"
        Me.lbBoolPID.Tag = "lbFunction"
        Me.fmBoolPID.Location = New System.Drawing.Point(150, 8)
        Me.fmBoolPID.Name = "fmBoolPID"
        Me.fmBoolPIDSollExt.Location = New System.Drawing.Point(8, 32)
        Me.fmBoolPIDSollExt.Name = "fmBoolPIDSollExt"
        Me.fmBoolPIDSollExt.Size = New System.Drawing.Size(200, 20)
        Me.fmBoolPIDSollExt.Tag = "fmBoolPIDSollExt"
        Me.lbBoolPIDUeber.AutoSize = True
        Me.lbBoolPIDUeber.Location = New System.Drawing.Point(8, 59)
        Me.lbBoolPIDUeber.Name = "lbBoolPIDUeber"
        Me.fmBoolPIDUeber.Location = New System.Drawing.Point(150, 56)
        Me.fmBoolPIDUeber.Name = "fmBoolPIDUeber"
        Me.lbPIDSollFix.AutoSize = True
        Me.lbPIDSollFix.Location = New System.Drawing.Point(8, 83)
        Me.lbPIDSollFix.Name = "lbPIDSollFix"
        Me.fmPIDSollFix.Location = New System.Drawing.Point(150, 80)
        Me.fmPIDSollFix.Name = "fmPIDSollFix"
        Me.fmPIDSollFix.Text = "0"
        Me.lbPID20mAAnf.AutoSize = True
        Me.lbPID20mAAnf.Location = New System.Drawing.Point(8, 107)
        Me.lbPID20mAAnf.Name = "lbPID20mAAnf"
        Me.fmPID20mAAnf.Location = New System.Drawing.Point(150, 104)
        Me.fmPID20mAAnf.Name = "fmPID20mAAnf"
        Me.fmPID20mAAnf.Text = "0"
        Me.lbPID20mAEnd.AutoSize = True
        Me.lbPID20mAEnd.Location = New System.Drawing.Point(8, 131)
        Me.lbPID20mAEnd.Name = "lbPID20mAEnd"
        Me.fmPID20mAEnd.Location = New System.Drawing.Point(150, 128)
        Me.fmPID20mAEnd.Name = "fmPID20mAEnd"
        Me.fmPID20mAEnd.Text = "0"
        Me.lbPID20mAKorr.AutoSize = True
        Me.lbPID20mAKorr.Location = New System.Drawing.Point(8, 155)
        Me.lbPID20mAKorr.Name = "lbPID20mAKorr"
        Me.fmPID20mAKorr.Location = New System.Drawing.Point(150, 152)
        Me.fmPID20mAKorr.Name = "fmPID20mAKorr"
        Me.fmPID20mAKorr.Text = "0"
        Me.lbPIDExtIstAnf.AutoSize = True
        Me.lbPIDExtIstAnf.Location = New System.Drawing.Point(8, 179)
        Me.lbPIDExtIstAnf.Name = "lbPIDExtIstAnf"
        Me.fmPIDExtIstAnf.Location = New System.Drawing.Point(150, 176)
        Me.fmPIDExtIstAnf.Name = "fmPIDExtIstAnf"
        Me.fmPIDExtIstAnf.Text = "0"
        Me.lbPIDExtIstEnd.AutoSize = True
        Me.lbPIDExtIstEnd.Location = New System.Drawing.Point(300, 11)
        Me.lbPIDExtIstEnd.Name = "lbPIDExtIstEnd"
        Me.fmPIDExtIstEnd.Location = New System.Drawing.Point(430, 8)
        Me.fmPIDExtIstEnd.Name = "fmPIDExtIstEnd"
        Me.fmPIDExtIstEnd.Text = "0"
        Me.lbPIDP.AutoSize = True
        Me.lbPIDP.Location = New System.Drawing.Point(300, 35)
        Me.lbPIDP.Name = "lbPIDP"
        Me.fmPIDP.Location = New System.Drawing.Point(430, 32)
        Me.fmPIDP.Name = "fmPIDP"
        Me.fmPIDP.Text = "0"
        Me.lbPIDI.AutoSize = True
        Me.lbPIDI.Location = New System.Drawing.Point(300, 59)
        Me.lbPIDI.Name = "lbPIDI"
        Me.fmPIDI.Location = New System.Drawing.Point(430, 56)
        Me.fmPIDI.Name = "fmPIDI"
        Me.fmPIDI.Text = "0"
        Me.lbPIDD.AutoSize = True
        Me.lbPIDD.Location = New System.Drawing.Point(300, 83)
        Me.lbPIDD.Name = "lbPIDD"
        Me.fmPIDD.Location = New System.Drawing.Point(430, 80)
        Me.fmPIDD.Name = "fmPIDD"
        Me.fmPIDD.Text = "0"
        Me.lbPIDS.AutoSize = True
        Me.lbPIDS.Location = New System.Drawing.Point(300, 107)
        Me.lbPIDS.Name = "lbPIDS"
        Me.fmPIDS.Location = New System.Drawing.Point(430, 104)
        Me.fmPIDS.Name = "fmPIDS"
        Me.fmPIDS.Text = "0"
        Me.lbPIDPer2.AutoSize = True
        Me.lbPIDPer2.Location = New System.Drawing.Point(300, 131)
        Me.lbPIDPer2.Name = "lbPIDPer2"
        Me.fmPIDPer2.Location = New System.Drawing.Point(430, 128)
        Me.fmPIDPer2.Name = "fmPIDPer2"
        Me.fmPIDPer2.Text = "0"
        Me.lbPIDMinImp2.AutoSize = True
        Me.lbPIDMinImp2.Location = New System.Drawing.Point(300, 155)
        Me.lbPIDMinImp2.Name = "lbPIDMinImp2"
        Me.fmPIDMinImp2.Location = New System.Drawing.Point(430, 152)
        Me.fmPIDMinImp2.Name = "fmPIDMinImp2"
        Me.fmPIDMinImp2.Text = "0"
        '
        'TabPageProfibus
        '
        Me.TabPageProfibus.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmBoolProfibus, Me.fmProfibusAdr1, Me.fmProfibusAdr2, Me.fmProfibusWDT, Me.fmSetpointSource, Me.fmProfibusInfo2, Me.fmProfibusInfo3, Me.fmProfibusInfo4, Me.lbBoolProfibus, Me.lbProfibusAdr1, Me.lbProfibusAdr2, Me.lbProfibusWDT, Me.lbSetpointSource, Me.lbProfibusInfo2, Me.lbProfibusInfo3, Me.lbProfibusInfo4})
        Me.TabPageProfibus.Location = New System.Drawing.Point(4, 22)
        Me.TabPageProfibus.Name = "TabPageProfibus"
        Me.TabPageProfibus.Size = New System.Drawing.Size(564, 264)
        Me.TabPageProfibus.TabIndex = 12
        Me.TabPageProfibus.Tag = "lbProfibus"
        Me.TabPageProfibus.UseVisualStyleBackColor = True
        Me.lbBoolProfibus.AutoSize = True
        Me.lbBoolProfibus.Location = New System.Drawing.Point(8, 11)
        Me.lbBoolProfibus.Name = "lbBoolProfibus"
        Me.lbBoolProfibus.Tag = "lbFunction"
        Me.fmBoolProfibus.Location = New System.Drawing.Point(150, 8)
        Me.fmBoolProfibus.Name = "fmBoolProfibus"
        Me.lbProfibusAdr1.AutoSize = True
        Me.lbProfibusAdr1.Location = New System.Drawing.Point(8, 35)
        Me.lbProfibusAdr1.Name = "lbProfibusAdr1"
        Me.fmProfibusAdr1.Location = New System.Drawing.Point(150, 32)
        Me.fmProfibusAdr1.Name = "fmProfibusAdr1"
        Me.fmProfibusAdr1.Text = "0"
        Me.lbProfibusAdr2.AutoSize = True
        Me.lbProfibusAdr2.Location = New System.Drawing.Point(8, 59)
        Me.lbProfibusAdr2.Name = "lbProfibusAdr2"
        Me.fmProfibusAdr2.Location = New System.Drawing.Point(150, 56)
        Me.fmProfibusAdr2.Name = "fmProfibusAdr2"
        Me.fmProfibusAdr2.Text = "0"
        Me.lbProfibusWDT.AutoSize = True
        Me.lbProfibusWDT.Location = New System.Drawing.Point(8, 83)
        Me.lbProfibusWDT.Name = "lbProfibusWDT"
        Me.fmProfibusWDT.Location = New System.Drawing.Point(150, 80)
        Me.fmProfibusWDT.Name = "fmProfibusWDT"
        Me.fmProfibusWDT.Text = "0"
        Me.lbSetpointSource.AutoSize = True
        Me.lbSetpointSource.Location = New System.Drawing.Point(300, 11)
        Me.lbSetpointSource.Name = "lbSetpointSource"
        Me.fmSetpointSource.Location = New System.Drawing.Point(430, 8)
        Me.fmSetpointSource.Name = "fmSetpointSource"
        Me.lbProfibusInfo2.AutoSize = True
        Me.lbProfibusInfo2.Location = New System.Drawing.Point(300, 35)
        Me.lbProfibusInfo2.Name = "lbProfibusInfo2"
        Me.fmProfibusInfo2.Location = New System.Drawing.Point(430, 32)
        Me.fmProfibusInfo2.Name = "fmProfibusInfo2"
        Me.fmProfibusInfo2.Text = "0"
        Me.lbProfibusInfo3.AutoSize = True
        Me.lbProfibusInfo3.Location = New System.Drawing.Point(300, 59)
        Me.lbProfibusInfo3.Name = "lbProfibusInfo3"
        Me.fmProfibusInfo3.Location = New System.Drawing.Point(430, 56)
        Me.fmProfibusInfo3.Name = "fmProfibusInfo3"
        Me.fmProfibusInfo3.Text = "0"
        Me.lbProfibusInfo4.AutoSize = True
        Me.lbProfibusInfo4.Location = New System.Drawing.Point(300, 83)
        Me.lbProfibusInfo4.Name = "lbProfibusInfo4"
        Me.fmProfibusInfo4.Location = New System.Drawing.Point(430, 80)
        Me.fmProfibusInfo4.Name = "fmProfibusInfo4"
        Me.fmProfibusInfo4.Text = "0"
        '
        'TabPageCharacteristics
        '
        Me.TabPageCharacteristics.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmDrehmoKennAuf, Me.fmDrehmoKennZu, Me.V00, Me.V01, Me.V02, Me.V03, Me.V04, Me.V05, Me.V06, Me.V07, Me.V08, Me.V09, Me.V10, Me.V11, Me.V12, Me.V13, Me.V14, Me.V15, Me.V16, Me.V17, Me.V18, Me.V19, Me.V20, Me.V21, Me.V22, Me.V23, Me.V24, Me.V25, Me.V26, Me.V27, Me.V28, Me.V29, Me.V30, Me.V31, Me.V32, Me.V33, Me.V34, Me.V35, Me.V36, Me.V37, Me.V38, Me.V39, Me.V40, Me.V41, Me.V42, Me.V43, Me.lbDrehmoKennAuf, Me.lbDrehmoKennZu})
        Me.TabPageCharacteristics.Location = New System.Drawing.Point(4, 22)
        Me.TabPageCharacteristics.Name = "TabPageCharacteristics"
        Me.TabPageCharacteristics.Size = New System.Drawing.Size(564, 264)
        Me.TabPageCharacteristics.TabIndex = 13
        Me.TabPageCharacteristics.Tag = "lbCharacteristics"
        Me.TabPageCharacteristics.UseVisualStyleBackColor = True
        Me.lbDrehmoKennAuf.AutoSize = True
        Me.lbDrehmoKennAuf.Location = New System.Drawing.Point(8, 75)
        Me.lbDrehmoKennAuf.Name = "lbDrehmoKennAuf"
        Me.fmDrehmoKennAuf.Location = New System.Drawing.Point(150, 72)
        Me.fmDrehmoKennAuf.Name = "fmDrehmoKennAuf"
        Me.lbDrehmoKennZu.AutoSize = True
        Me.lbDrehmoKennZu.Location = New System.Drawing.Point(8, 99)
        Me.lbDrehmoKennZu.Name = "lbDrehmoKennZu"
        Me.fmDrehmoKennZu.Location = New System.Drawing.Point(150, 96)
        Me.fmDrehmoKennZu.Name = "fmDrehmoKennZu"
        Me.V00.Location = New System.Drawing.Point(8, 8)
        Me.V00.Name = "V00"
        Me.V00.Size = New System.Drawing.Size(24, 20)
        Me.V00.Text = "0"
        Me.V01.Location = New System.Drawing.Point(33, 8)
        Me.V01.Name = "V01"
        Me.V01.Size = New System.Drawing.Size(24, 20)
        Me.V01.Text = "0"
        Me.V02.Location = New System.Drawing.Point(58, 8)
        Me.V02.Name = "V02"
        Me.V02.Size = New System.Drawing.Size(24, 20)
        Me.V02.Text = "0"
        Me.V03.Location = New System.Drawing.Point(83, 8)
        Me.V03.Name = "V03"
        Me.V03.Size = New System.Drawing.Size(24, 20)
        Me.V03.Text = "0"
        Me.V04.Location = New System.Drawing.Point(108, 8)
        Me.V04.Name = "V04"
        Me.V04.Size = New System.Drawing.Size(24, 20)
        Me.V04.Text = "0"
        Me.V05.Location = New System.Drawing.Point(133, 8)
        Me.V05.Name = "V05"
        Me.V05.Size = New System.Drawing.Size(24, 20)
        Me.V05.Text = "0"
        Me.V06.Location = New System.Drawing.Point(158, 8)
        Me.V06.Name = "V06"
        Me.V06.Size = New System.Drawing.Size(24, 20)
        Me.V06.Text = "0"
        Me.V07.Location = New System.Drawing.Point(183, 8)
        Me.V07.Name = "V07"
        Me.V07.Size = New System.Drawing.Size(24, 20)
        Me.V07.Text = "0"
        Me.V08.Location = New System.Drawing.Point(208, 8)
        Me.V08.Name = "V08"
        Me.V08.Size = New System.Drawing.Size(24, 20)
        Me.V08.Text = "0"
        Me.V09.Location = New System.Drawing.Point(233, 8)
        Me.V09.Name = "V09"
        Me.V09.Size = New System.Drawing.Size(24, 20)
        Me.V09.Text = "0"
        Me.V10.Location = New System.Drawing.Point(258, 8)
        Me.V10.Name = "V10"
        Me.V10.Size = New System.Drawing.Size(24, 20)
        Me.V10.Text = "0"
        Me.V11.Location = New System.Drawing.Point(283, 8)
        Me.V11.Name = "V11"
        Me.V11.Size = New System.Drawing.Size(24, 20)
        Me.V11.Text = "0"
        Me.V12.Location = New System.Drawing.Point(308, 8)
        Me.V12.Name = "V12"
        Me.V12.Size = New System.Drawing.Size(24, 20)
        Me.V12.Text = "0"
        Me.V13.Location = New System.Drawing.Point(333, 8)
        Me.V13.Name = "V13"
        Me.V13.Size = New System.Drawing.Size(24, 20)
        Me.V13.Text = "0"
        Me.V14.Location = New System.Drawing.Point(358, 8)
        Me.V14.Name = "V14"
        Me.V14.Size = New System.Drawing.Size(24, 20)
        Me.V14.Text = "0"
        Me.V15.Location = New System.Drawing.Point(383, 8)
        Me.V15.Name = "V15"
        Me.V15.Size = New System.Drawing.Size(24, 20)
        Me.V15.Text = "0"
        Me.V16.Location = New System.Drawing.Point(408, 8)
        Me.V16.Name = "V16"
        Me.V16.Size = New System.Drawing.Size(24, 20)
        Me.V16.Text = "0"
        Me.V17.Location = New System.Drawing.Point(433, 8)
        Me.V17.Name = "V17"
        Me.V17.Size = New System.Drawing.Size(24, 20)
        Me.V17.Text = "0"
        Me.V18.Location = New System.Drawing.Point(458, 8)
        Me.V18.Name = "V18"
        Me.V18.Size = New System.Drawing.Size(24, 20)
        Me.V18.Text = "0"
        Me.V19.Location = New System.Drawing.Point(483, 8)
        Me.V19.Name = "V19"
        Me.V19.Size = New System.Drawing.Size(24, 20)
        Me.V19.Text = "0"
        Me.V20.Location = New System.Drawing.Point(508, 8)
        Me.V20.Name = "V20"
        Me.V20.Size = New System.Drawing.Size(24, 20)
        Me.V20.Text = "0"
        Me.V21.Location = New System.Drawing.Point(533, 8)
        Me.V21.Name = "V21"
        Me.V21.Size = New System.Drawing.Size(24, 20)
        Me.V21.Text = "0"
        Me.V22.Location = New System.Drawing.Point(8, 32)
        Me.V22.Name = "V22"
        Me.V22.Size = New System.Drawing.Size(24, 20)
        Me.V22.Text = "0"
        Me.V23.Location = New System.Drawing.Point(33, 32)
        Me.V23.Name = "V23"
        Me.V23.Size = New System.Drawing.Size(24, 20)
        Me.V23.Text = "0"
        Me.V24.Location = New System.Drawing.Point(58, 32)
        Me.V24.Name = "V24"
        Me.V24.Size = New System.Drawing.Size(24, 20)
        Me.V24.Text = "0"
        Me.V25.Location = New System.Drawing.Point(83, 32)
        Me.V25.Name = "V25"
        Me.V25.Size = New System.Drawing.Size(24, 20)
        Me.V25.Text = "0"
        Me.V26.Location = New System.Drawing.Point(108, 32)
        Me.V26.Name = "V26"
        Me.V26.Size = New System.Drawing.Size(24, 20)
        Me.V26.Text = "0"
        Me.V27.Location = New System.Drawing.Point(133, 32)
        Me.V27.Name = "V27"
        Me.V27.Size = New System.Drawing.Size(24, 20)
        Me.V27.Text = "0"
        Me.V28.Location = New System.Drawing.Point(158, 32)
        Me.V28.Name = "V28"
        Me.V28.Size = New System.Drawing.Size(24, 20)
        Me.V28.Text = "0"
        Me.V29.Location = New System.Drawing.Point(183, 32)
        Me.V29.Name = "V29"
        Me.V29.Size = New System.Drawing.Size(24, 20)
        Me.V29.Text = "0"
        Me.V30.Location = New System.Drawing.Point(208, 32)
        Me.V30.Name = "V30"
        Me.V30.Size = New System.Drawing.Size(24, 20)
        Me.V30.Text = "0"
        Me.V31.Location = New System.Drawing.Point(233, 32)
        Me.V31.Name = "V31"
        Me.V31.Size = New System.Drawing.Size(24, 20)
        Me.V31.Text = "0"
        Me.V32.Location = New System.Drawing.Point(258, 32)
        Me.V32.Name = "V32"
        Me.V32.Size = New System.Drawing.Size(24, 20)
        Me.V32.Text = "0"
        Me.V33.Location = New System.Drawing.Point(283, 32)
        Me.V33.Name = "V33"
        Me.V33.Size = New System.Drawing.Size(24, 20)
        Me.V33.Text = "0"
        Me.V34.Location = New System.Drawing.Point(308, 32)
        Me.V34.Name = "V34"
        Me.V34.Size = New System.Drawing.Size(24, 20)
        Me.V34.Text = "0"
        Me.V35.Location = New System.Drawing.Point(333, 32)
        Me.V35.Name = "V35"
        Me.V35.Size = New System.Drawing.Size(24, 20)
        Me.V35.Text = "0"
        Me.V36.Location = New System.Drawing.Point(358, 32)
        Me.V36.Name = "V36"
        Me.V36.Size = New System.Drawing.Size(24, 20)
        Me.V36.Text = "0"
        Me.V37.Location = New System.Drawing.Point(383, 32)
        Me.V37.Name = "V37"
        Me.V37.Size = New System.Drawing.Size(24, 20)
        Me.V37.Text = "0"
        Me.V38.Location = New System.Drawing.Point(408, 32)
        Me.V38.Name = "V38"
        Me.V38.Size = New System.Drawing.Size(24, 20)
        Me.V38.Text = "0"
        Me.V39.Location = New System.Drawing.Point(433, 32)
        Me.V39.Name = "V39"
        Me.V39.Size = New System.Drawing.Size(24, 20)
        Me.V39.Text = "0"
        Me.V40.Location = New System.Drawing.Point(458, 32)
        Me.V40.Name = "V40"
        Me.V40.Size = New System.Drawing.Size(24, 20)
        Me.V40.Text = "0"
        Me.V41.Location = New System.Drawing.Point(483, 32)
        Me.V41.Name = "V41"
        Me.V41.Size = New System.Drawing.Size(24, 20)
        Me.V41.Text = "0"
        Me.V42.Location = New System.Drawing.Point(508, 32)
        Me.V42.Name = "V42"
        Me.V42.Size = New System.Drawing.Size(24, 20)
        Me.V42.Text = "0"
        Me.V43.Location = New System.Drawing.Point(533, 32)
        Me.V43.Name = "V43"
        Me.V43.Size = New System.Drawing.Size(24, 20)
        Me.V43.Text = "0"
        '
        'TabPageIdentification
        '
        Me.TabPageIdentification.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmKKS, Me.lbKKS})
        Me.TabPageIdentification.Location = New System.Drawing.Point(4, 22)
        Me.TabPageIdentification.Name = "TabPageIdentification"
        Me.TabPageIdentification.Size = New System.Drawing.Size(564, 264)
        Me.TabPageIdentification.TabIndex = 14
        Me.TabPageIdentification.Tag = "lbIdentification"
        Me.TabPageIdentification.UseVisualStyleBackColor = True
        Me.lbKKS.AutoSize = True
        Me.lbKKS.Location = New System.Drawing.Point(8, 11)
        Me.lbKKS.Name = "lbKKS"
        Me.fmKKS.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fmKKS.Location = New System.Drawing.Point(150, 8)
        Me.fmKKS.MaxLength = 15
        Me.fmKKS.Name = "fmKKS"
        Me.fmKKS.Size = New System.Drawing.Size(224, 20)
        '
        'TabPageSystem1
        '
        Me.TabPageSystem1.Controls.AddRange(New System.Windows.Forms.Control() {Me.PanelSystem, Me.fmAntriebsnr, Me.fmProjekt, Me.fmProjektSub, Me.fmFUnr, Me.fmGMRType, Me.fmLCDKontrast, Me.fmLCDGain, Me.fmPotiSinn2, Me.fmSmartcodeLow, Me.fmSmartcode, Me.fmDrehmoKalibLinks, Me.fmDrehmoKalibRechts, Me.fmDrehmoOffsetLinks, Me.fmDrehmoOffsetRechts, Me.fmOut20mAKorr2, Me.fmSRG20mAKorr2, Me.fmPID20mAKorr2, Me.fmSmartcodeHigh, Me.lbAntriebsnr, Me.lbProjekt, Me.lbFUnr, Me.lbGMRType, Me.lbLCDKontrast, Me.lbLCDGain, Me.lbPotiSinn2, Me.lbSmartcodeLow, Me.lbSmartcode, Me.lbDrehmoKalibLinks, Me.lbDrehmoKalibRechts, Me.lbDrehmoOffsetLinks, Me.lbDrehmoOffsetRechts, Me.lbOut20mAKorr2, Me.lbSRG20mAKorr2, Me.lbPID20mAKorr2, Me.lbSmartcodeHigh})
        Me.TabPageSystem1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSystem1.Name = "TabPageSystem1"
        Me.TabPageSystem1.Size = New System.Drawing.Size(564, 264)
        Me.TabPageSystem1.TabIndex = 15
        Me.TabPageSystem1.Tag = "lbSystemParameter1"
        Me.TabPageSystem1.UseVisualStyleBackColor = True
        Me.PanelSystem.Location = New System.Drawing.Point(0, 0)
        Me.PanelSystem.Name = "PanelSystem"
        Me.PanelSystem.Size = New System.Drawing.Size(554, 252)
        Me.lbAntriebsnr.AutoSize = True
        Me.lbAntriebsnr.Location = New System.Drawing.Point(8, 11)
        Me.lbAntriebsnr.Name = "lbAntriebsnr"
        Me.fmAntriebsnr.Location = New System.Drawing.Point(150, 8)
        Me.fmAntriebsnr.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.fmAntriebsnr.Name = "fmAntriebsnr"
        Me.lbProjekt.AutoSize = True
        Me.lbProjekt.Location = New System.Drawing.Point(8, 35)
        Me.lbProjekt.Name = "lbProjekt"
        Me.fmProjekt.Location = New System.Drawing.Point(150, 32)
        Me.fmProjekt.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmProjekt.Name = "fmProjekt"
        Me.fmProjekt.Size = New System.Drawing.Size(58, 20)
        Me.fmProjektSub.Location = New System.Drawing.Point(212, 32)
        Me.fmProjektSub.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmProjektSub.Name = "fmProjektSub"
        Me.fmProjektSub.Size = New System.Drawing.Size(58, 20)
        Me.lbFUnr.AutoSize = True
        Me.lbFUnr.Location = New System.Drawing.Point(8, 59)
        Me.lbFUnr.Name = "lbFUnr"
        Me.fmFUnr.Location = New System.Drawing.Point(150, 56)
        Me.fmFUnr.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.fmFUnr.Name = "fmFUnr"
        Me.lbGMRType.AutoSize = True
        Me.lbGMRType.Location = New System.Drawing.Point(8, 83)
        Me.lbGMRType.Name = "lbGMRType"
        Me.fmGMRType.Location = New System.Drawing.Point(150, 80)
        Me.fmGMRType.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.fmGMRType.Name = "fmGMRType"
        Me.lbLCDKontrast.AutoSize = True
        Me.lbLCDKontrast.Location = New System.Drawing.Point(8, 107)
        Me.lbLCDKontrast.Name = "lbLCDKontrast"
        Me.fmLCDKontrast.Location = New System.Drawing.Point(150, 104)
        Me.fmLCDKontrast.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.fmLCDKontrast.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.fmLCDKontrast.Name = "fmLCDKontrast"
        Me.lbLCDGain.AutoSize = True
        Me.lbLCDGain.Location = New System.Drawing.Point(8, 131)
        Me.lbLCDGain.Name = "lbLCDGain"
        Me.fmLCDGain.Location = New System.Drawing.Point(150, 128)
        Me.fmLCDGain.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.fmLCDGain.Name = "fmLCDGain"
        Me.lbPotiSinn2.AutoSize = True
        Me.lbPotiSinn2.Location = New System.Drawing.Point(8, 155)
        Me.lbPotiSinn2.Name = "lbPotiSinn2"
        Me.lbPotiSinn2.Tag = "lbPotiSinn"
        Me.fmPotiSinn2.Location = New System.Drawing.Point(150, 152)
        Me.fmPotiSinn2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.fmPotiSinn2.Name = "fmPotiSinn2"
        Me.lbSmartcodeLow.AutoSize = True
        Me.lbSmartcodeLow.Location = New System.Drawing.Point(8, 179)
        Me.lbSmartcodeLow.Name = "lbSmartcodeLow"
        Me.fmSmartcodeLow.Location = New System.Drawing.Point(150, 176)
        Me.fmSmartcodeLow.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmSmartcodeLow.Name = "fmSmartcodeLow"
        Me.lbSmartcode.AutoSize = True
        Me.lbSmartcode.Location = New System.Drawing.Point(8, 203)
        Me.lbSmartcode.Name = "lbSmartcode"
        Me.fmSmartcode.Location = New System.Drawing.Point(150, 200)
        Me.fmSmartcode.Name = "fmSmartcode"
        Me.lbDrehmoKalibLinks.AutoSize = True
        Me.lbDrehmoKalibLinks.Location = New System.Drawing.Point(300, 11)
        Me.lbDrehmoKalibLinks.Name = "lbDrehmoKalibLinks"
        Me.fmDrehmoKalibLinks.DecimalPlaces = 2
        Me.fmDrehmoKalibLinks.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.fmDrehmoKalibLinks.Location = New System.Drawing.Point(430, 8)
        Me.fmDrehmoKalibLinks.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.fmDrehmoKalibLinks.Minimum = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.fmDrehmoKalibLinks.Name = "fmDrehmoKalibLinks"
        Me.lbDrehmoKalibRechts.AutoSize = True
        Me.lbDrehmoKalibRechts.Location = New System.Drawing.Point(300, 35)
        Me.lbDrehmoKalibRechts.Name = "lbDrehmoKalibRechts"
        Me.fmDrehmoKalibRechts.DecimalPlaces = 2
        Me.fmDrehmoKalibRechts.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.fmDrehmoKalibRechts.Location = New System.Drawing.Point(430, 32)
        Me.fmDrehmoKalibRechts.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.fmDrehmoKalibRechts.Minimum = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.fmDrehmoKalibRechts.Name = "fmDrehmoKalibRechts"
        Me.lbDrehmoOffsetLinks.AutoSize = True
        Me.lbDrehmoOffsetLinks.Location = New System.Drawing.Point(300, 59)
        Me.lbDrehmoOffsetLinks.Name = "lbDrehmoOffsetLinks"
        Me.fmDrehmoOffsetLinks.Location = New System.Drawing.Point(430, 56)
        Me.fmDrehmoOffsetLinks.Maximum = New Decimal(New Integer() {520, 0, 0, 0})
        Me.fmDrehmoOffsetLinks.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.fmDrehmoOffsetLinks.Name = "fmDrehmoOffsetLinks"
        Me.lbDrehmoOffsetRechts.AutoSize = True
        Me.lbDrehmoOffsetRechts.Location = New System.Drawing.Point(300, 83)
        Me.lbDrehmoOffsetRechts.Name = "lbDrehmoOffsetRechts"
        Me.fmDrehmoOffsetRechts.Location = New System.Drawing.Point(430, 80)
        Me.fmDrehmoOffsetRechts.Maximum = New Decimal(New Integer() {520, 0, 0, 0})
        Me.fmDrehmoOffsetRechts.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.fmDrehmoOffsetRechts.Name = "fmDrehmoOffsetRechts"
        Me.lbOut20mAKorr2.AutoSize = True
        Me.lbOut20mAKorr2.Location = New System.Drawing.Point(300, 107)
        Me.lbOut20mAKorr2.Name = "lbOut20mAKorr2"
        Me.lbOut20mAKorr2.Tag = "lbOut20mAKorr"
        Me.fmOut20mAKorr2.DecimalPlaces = 2
        Me.fmOut20mAKorr2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.fmOut20mAKorr2.Location = New System.Drawing.Point(430, 104)
        Me.fmOut20mAKorr2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.fmOut20mAKorr2.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.fmOut20mAKorr2.Name = "fmOut20mAKorr2"
        Me.lbSRG20mAKorr2.AutoSize = True
        Me.lbSRG20mAKorr2.Location = New System.Drawing.Point(300, 131)
        Me.lbSRG20mAKorr2.Name = "lbSRG20mAKorr2"
        Me.lbSRG20mAKorr2.Tag = "lbSRG20mAKorr"
        Me.fmSRG20mAKorr2.DecimalPlaces = 2
        Me.fmSRG20mAKorr2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.fmSRG20mAKorr2.Location = New System.Drawing.Point(430, 128)
        Me.fmSRG20mAKorr2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.fmSRG20mAKorr2.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.fmSRG20mAKorr2.Name = "fmSRG20mAKorr2"
        Me.lbPID20mAKorr2.AutoSize = True
        Me.lbPID20mAKorr2.Location = New System.Drawing.Point(300, 155)
        Me.lbPID20mAKorr2.Name = "lbPID20mAKorr2"
        Me.lbPID20mAKorr2.Tag = "lbPID20mAKorr"
        Me.fmPID20mAKorr2.DecimalPlaces = 2
        Me.fmPID20mAKorr2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.fmPID20mAKorr2.Location = New System.Drawing.Point(430, 152)
        Me.fmPID20mAKorr2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.fmPID20mAKorr2.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.fmPID20mAKorr2.Name = "fmPID20mAKorr2"
        Me.lbSmartcodeHigh.AutoSize = True
        Me.lbSmartcodeHigh.Location = New System.Drawing.Point(300, 179)
        Me.lbSmartcodeHigh.Name = "lbSmartcodeHigh"
        Me.fmSmartcodeHigh.Location = New System.Drawing.Point(430, 176)
        Me.fmSmartcodeHigh.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmSmartcodeHigh.Name = "fmSmartcodeHigh"
        '
        'TabPageSystem2
        '
        Me.TabPageSystem2.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmFabNrH, Me.fmFabNrL, Me.fmFabNrCode, Me.fmElFabNrH, Me.fmElFabNrL, Me.fmElFabNrCode, Me.fmElSerie1, Me.fmElSerie2, Me.fmElSerie3, Me.fmElSerie4, Me.fmElCodeH, Me.fmElCodeL, Me.fmFirmware, Me.fmBFirmware, Me.fmSerialSMART, Me.lbFabNr, Me.lbElFabNr, Me.lbElSerie, Me.lbElSerieRandom, Me.lbElCode, Me.lbElCodeRandom, Me.lbFirmware, Me.lbBFirmware, Me.lbSerialSMART})
        Me.TabPageSystem2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSystem2.Name = "TabPageSystem2"
        Me.TabPageSystem2.Size = New System.Drawing.Size(564, 264)
        Me.TabPageSystem2.TabIndex = 16
        Me.TabPageSystem2.Tag = "lbSystemParameter2"
        Me.TabPageSystem2.UseVisualStyleBackColor = True
        Me.lbFabNr.AutoSize = True
        Me.lbFabNr.Location = New System.Drawing.Point(8, 11)
        Me.lbFabNr.Name = "lbFabNr"
        Me.fmFabNrH.Location = New System.Drawing.Point(150, 8)
        Me.fmFabNrH.Name = "fmFabNrH"
        Me.fmFabNrH.Size = New System.Drawing.Size(58, 20)
        Me.fmFabNrH.Text = "0"
        Me.fmFabNrL.Location = New System.Drawing.Point(212, 8)
        Me.fmFabNrL.Name = "fmFabNrL"
        Me.fmFabNrL.Size = New System.Drawing.Size(58, 20)
        Me.fmFabNrL.Text = "0"
        Me.fmFabNrCode.Location = New System.Drawing.Point(274, 8)
        Me.fmFabNrCode.Name = "fmFabNrCode"
        Me.fmFabNrCode.Size = New System.Drawing.Size(58, 21)
        Me.lbElFabNr.AutoSize = True
        Me.lbElFabNr.Location = New System.Drawing.Point(8, 35)
        Me.lbElFabNr.Name = "lbElFabNr"
        Me.fmElFabNrH.Location = New System.Drawing.Point(150, 32)
        Me.fmElFabNrH.Name = "fmElFabNrH"
        Me.fmElFabNrH.Size = New System.Drawing.Size(58, 20)
        Me.fmElFabNrH.Text = "0"
        Me.fmElFabNrL.Location = New System.Drawing.Point(212, 32)
        Me.fmElFabNrL.Name = "fmElFabNrL"
        Me.fmElFabNrL.Size = New System.Drawing.Size(58, 20)
        Me.fmElFabNrL.Text = "0"
        Me.fmElFabNrCode.Location = New System.Drawing.Point(274, 32)
        Me.fmElFabNrCode.Name = "fmElFabNrCode"
        Me.fmElFabNrCode.Size = New System.Drawing.Size(58, 21)
        Me.lbElSerie.AutoSize = True
        Me.lbElSerie.Location = New System.Drawing.Point(8, 59)
        Me.lbElSerie.Name = "lbElSerie"
        Me.fmElSerie1.Location = New System.Drawing.Point(150, 56)
        Me.fmElSerie1.Name = "fmElSerie1"
        Me.fmElSerie1.Size = New System.Drawing.Size(58, 20)
        Me.fmElSerie1.Text = "0"
        Me.fmElSerie2.Location = New System.Drawing.Point(212, 56)
        Me.fmElSerie2.Name = "fmElSerie2"
        Me.fmElSerie2.Size = New System.Drawing.Size(58, 20)
        Me.fmElSerie2.Text = "0"
        Me.fmElSerie3.Location = New System.Drawing.Point(274, 56)
        Me.fmElSerie3.Name = "fmElSerie3"
        Me.fmElSerie3.Size = New System.Drawing.Size(58, 20)
        Me.fmElSerie3.Text = "0"
        Me.fmElSerie4.Location = New System.Drawing.Point(336, 56)
        Me.fmElSerie4.Name = "fmElSerie4"
        Me.fmElSerie4.Size = New System.Drawing.Size(58, 20)
        Me.fmElSerie4.Text = "0"
        Me.lbElSerieRandom.AutoSize = True
        Me.lbElSerieRandom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbElSerieRandom.Location = New System.Drawing.Point(398, 59)
        Me.lbElSerieRandom.Name = "lbElSerieRandom"
        Me.lbElCode.AutoSize = True
        Me.lbElCode.Location = New System.Drawing.Point(8, 83)
        Me.lbElCode.Name = "lbElCode"
        Me.fmElCodeH.Location = New System.Drawing.Point(150, 80)
        Me.fmElCodeH.Name = "fmElCodeH"
        Me.fmElCodeH.Size = New System.Drawing.Size(58, 20)
        Me.fmElCodeH.Text = "0"
        Me.fmElCodeL.Location = New System.Drawing.Point(212, 80)
        Me.fmElCodeL.Name = "fmElCodeL"
        Me.fmElCodeL.Size = New System.Drawing.Size(58, 20)
        Me.fmElCodeL.Text = "0"
        Me.lbElCodeRandom.AutoSize = True
        Me.lbElCodeRandom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbElCodeRandom.Location = New System.Drawing.Point(274, 83)
        Me.lbElCodeRandom.Name = "lbElCodeRandom"
        Me.lbFirmware.AutoSize = True
        Me.lbFirmware.Location = New System.Drawing.Point(8, 107)
        Me.lbFirmware.Name = "lbFirmware"
        Me.fmFirmware.Location = New System.Drawing.Point(150, 104)
        Me.fmFirmware.Name = "fmFirmware"
        Me.fmFirmware.ReadOnly = True
        Me.lbBFirmware.AutoSize = True
        Me.lbBFirmware.Location = New System.Drawing.Point(8, 131)
        Me.lbBFirmware.Name = "lbBFirmware"
        Me.fmBFirmware.Location = New System.Drawing.Point(150, 128)
        Me.fmBFirmware.Name = "fmBFirmware"
        Me.fmBFirmware.ReadOnly = True
        Me.lbSerialSMART.AutoSize = True
        Me.lbSerialSMART.Location = New System.Drawing.Point(8, 155)
        Me.lbSerialSMART.Name = "lbSerialSMART"
        Me.fmSerialSMART.Location = New System.Drawing.Point(150, 152)
        Me.fmSerialSMART.Name = "fmSerialSMART"
        Me.fmSerialSMART.ReadOnly = True
        '
        'TabPageSystem3
        '
        Me.TabPageSystem3.Controls.AddRange(New System.Windows.Forms.Control() {Me.PanelSystem3, Me.fmfAufLimit, Me.fmfZuLimit, Me.fmPosDisplay, Me.fmDisplayInfo, Me.fmDER, Me.fmDEL, Me.fmWER, Me.fmWEL, Me.fmPosMode, Me.lbfAufLimit, Me.ehfAufLimit, Me.lbfZuLimit, Me.ehfZuLimit, Me.lbPosDisplay, Me.lbDisplayInfo, Me.lbDER, Me.lbDEL, Me.lbWER, Me.lbWEL, Me.lbPosMode})
        Me.TabPageSystem3.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSystem3.Name = "TabPageSystem3"
        Me.TabPageSystem3.Size = New System.Drawing.Size(564, 264)
        Me.TabPageSystem3.TabIndex = 17
        Me.TabPageSystem3.Tag = "lbSystemParameter3"
        Me.TabPageSystem3.UseVisualStyleBackColor = True
        Me.PanelSystem3.Location = New System.Drawing.Point(0, 0)
        Me.PanelSystem3.Name = "PanelSystem3"
        Me.PanelSystem3.Size = New System.Drawing.Size(554, 252)
        Me.lbfAufLimit.AutoSize = True
        Me.lbfAufLimit.Location = New System.Drawing.Point(8, 11)
        Me.lbfAufLimit.Name = "lbfAufLimit"
        Me.lbfAufLimit.Tag = "fAufLimit"
        Me.fmfAufLimit.Location = New System.Drawing.Point(150, 8)
        Me.fmfAufLimit.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmfAufLimit.Name = "fmfAufLimit"
        Me.ehfAufLimit.AutoSize = True
        Me.ehfAufLimit.Location = New System.Drawing.Point(274, 11)
        Me.ehfAufLimit.Name = "ehfAufLimit"
        Me.lbfZuLimit.AutoSize = True
        Me.lbfZuLimit.Location = New System.Drawing.Point(8, 35)
        Me.lbfZuLimit.Name = "lbfZuLimit"
        Me.lbfZuLimit.Tag = "fZuLimit"
        Me.fmfZuLimit.Location = New System.Drawing.Point(150, 32)
        Me.fmfZuLimit.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmfZuLimit.Name = "fmfZuLimit"
        Me.ehfZuLimit.AutoSize = True
        Me.ehfZuLimit.Location = New System.Drawing.Point(274, 35)
        Me.ehfZuLimit.Name = "ehfZuLimit"
        Me.lbPosDisplay.AutoSize = True
        Me.lbPosDisplay.Location = New System.Drawing.Point(8, 59)
        Me.lbPosDisplay.Name = "lbPosDisplay"
        Me.fmPosDisplay.Location = New System.Drawing.Point(150, 56)
        Me.fmPosDisplay.Name = "fmPosDisplay"
        Me.lbDisplayInfo.AutoSize = True
        Me.lbDisplayInfo.Location = New System.Drawing.Point(8, 83)
        Me.lbDisplayInfo.Name = "lbDisplayInfo"
        Me.fmDisplayInfo.Location = New System.Drawing.Point(150, 80)
        Me.fmDisplayInfo.Name = "fmDisplayInfo"
        Me.fmDisplayInfo.Text = "0"
        Me.lbDER.AutoSize = True
        Me.lbDER.Location = New System.Drawing.Point(300, 11)
        Me.lbDER.Name = "lbDER"
        Me.fmDER.Location = New System.Drawing.Point(430, 8)
        Me.fmDER.Name = "fmDER"
        Me.lbDEL.AutoSize = True
        Me.lbDEL.Location = New System.Drawing.Point(300, 35)
        Me.lbDEL.Name = "lbDEL"
        Me.fmDEL.Location = New System.Drawing.Point(430, 32)
        Me.fmDEL.Name = "fmDEL"
        Me.lbWER.AutoSize = True
        Me.lbWER.Location = New System.Drawing.Point(300, 59)
        Me.lbWER.Name = "lbWER"
        Me.fmWER.Location = New System.Drawing.Point(430, 56)
        Me.fmWER.Name = "fmWER"
        Me.lbWEL.AutoSize = True
        Me.lbWEL.Location = New System.Drawing.Point(300, 83)
        Me.lbWEL.Name = "lbWEL"
        Me.fmWEL.Location = New System.Drawing.Point(430, 80)
        Me.fmWEL.Name = "fmWEL"
        Me.lbPosMode.AutoSize = True
        Me.lbPosMode.Location = New System.Drawing.Point(300, 107)
        Me.lbPosMode.Name = "lbPosMode"
        Me.fmPosMode.Location = New System.Drawing.Point(430, 104)
        Me.fmPosMode.Name = "fmPosMode"
        '
        'TabPageSystem4
        '
        Me.TabPageSystem4.Controls.AddRange(New System.Windows.Forms.Control() {Me.PanelSystem4, Me.fmRelOut1Mask, Me.fmRelOut1Conf, Me.fmRelOut2Mask, Me.fmRelOut2Conf, Me.fmRelOut3Mask, Me.fmRelOut3Conf, Me.fmRelOut4Mask, Me.fmRelOut4Conf, Me.fmRelOut5Mask, Me.fmRelOut5Conf, Me.fmRelOut6Mask, Me.fmRelOut6Conf, Me.fmFernInput6, Me.fmFernInput7, Me.fmFernInput8, Me.fmBasisConf, Me.fmHWConf, Me.fmFailSafe, Me.fmFailSafeUnit, Me.fmFSUnitVerz, Me.fmfFSLimit, Me.fmScaleNm, Me.fmUser24VOut, Me.lbRelOut1, Me.lbRelOut2, Me.lbRelOut3, Me.lbRelOut4, Me.lbRelOut5, Me.lbRelOut6, Me.lbFernInput6, Me.lbFernInput7, Me.lbFernInput8, Me.lbBasisConf, Me.lbHWConf, Me.lbFailSafe, Me.lbFailSafeUnit, Me.lbFSUnitVerz, Me.lbfFSLimit, Me.lbScaleNm, Me.lbUser24VOut})
        Me.TabPageSystem4.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSystem4.Name = "TabPageSystem4"
        Me.TabPageSystem4.Size = New System.Drawing.Size(564, 264)
        Me.TabPageSystem4.TabIndex = 18
        Me.TabPageSystem4.Tag = "lbSystemParameter4"
        Me.TabPageSystem4.UseVisualStyleBackColor = True
        Me.PanelSystem4.Location = New System.Drawing.Point(0, 0)
        Me.PanelSystem4.Name = "PanelSystem4"
        Me.PanelSystem4.Size = New System.Drawing.Size(554, 252)
        Me.lbRelOut1.AutoSize = True
        Me.lbRelOut1.Location = New System.Drawing.Point(8, 11)
        Me.lbRelOut1.Name = "lbRelOut1"
        Me.fmRelOut1Mask.Location = New System.Drawing.Point(108, 8)
        Me.fmRelOut1Mask.Name = "fmRelOut1Mask"
        Me.fmRelOut1Mask.Size = New System.Drawing.Size(150, 21)
        Me.fmRelOut1Conf.Location = New System.Drawing.Point(262, 8)
        Me.fmRelOut1Conf.Name = "fmRelOut1Conf"
        Me.fmRelOut1Conf.Size = New System.Drawing.Size(100, 21)
        Me.lbRelOut2.AutoSize = True
        Me.lbRelOut2.Location = New System.Drawing.Point(8, 35)
        Me.lbRelOut2.Name = "lbRelOut2"
        Me.fmRelOut2Mask.Location = New System.Drawing.Point(108, 32)
        Me.fmRelOut2Mask.Name = "fmRelOut2Mask"
        Me.fmRelOut2Mask.Size = New System.Drawing.Size(150, 21)
        Me.fmRelOut2Conf.Location = New System.Drawing.Point(262, 32)
        Me.fmRelOut2Conf.Name = "fmRelOut2Conf"
        Me.fmRelOut2Conf.Size = New System.Drawing.Size(100, 21)
        Me.lbRelOut3.AutoSize = True
        Me.lbRelOut3.Location = New System.Drawing.Point(8, 59)
        Me.lbRelOut3.Name = "lbRelOut3"
        Me.fmRelOut3Mask.Location = New System.Drawing.Point(108, 56)
        Me.fmRelOut3Mask.Name = "fmRelOut3Mask"
        Me.fmRelOut3Mask.Size = New System.Drawing.Size(150, 21)
        Me.fmRelOut3Conf.Location = New System.Drawing.Point(262, 56)
        Me.fmRelOut3Conf.Name = "fmRelOut3Conf"
        Me.fmRelOut3Conf.Size = New System.Drawing.Size(100, 21)
        Me.lbRelOut4.AutoSize = True
        Me.lbRelOut4.Location = New System.Drawing.Point(8, 83)
        Me.lbRelOut4.Name = "lbRelOut4"
        Me.fmRelOut4Mask.Location = New System.Drawing.Point(108, 80)
        Me.fmRelOut4Mask.Name = "fmRelOut4Mask"
        Me.fmRelOut4Mask.Size = New System.Drawing.Size(150, 21)
        Me.fmRelOut4Conf.Location = New System.Drawing.Point(262, 80)
        Me.fmRelOut4Conf.Name = "fmRelOut4Conf"
        Me.fmRelOut4Conf.Size = New System.Drawing.Size(100, 21)
        Me.lbRelOut5.AutoSize = True
        Me.lbRelOut5.Location = New System.Drawing.Point(8, 107)
        Me.lbRelOut5.Name = "lbRelOut5"
        Me.fmRelOut5Mask.Location = New System.Drawing.Point(108, 104)
        Me.fmRelOut5Mask.Name = "fmRelOut5Mask"
        Me.fmRelOut5Mask.Size = New System.Drawing.Size(150, 21)
        Me.fmRelOut5Conf.Location = New System.Drawing.Point(262, 104)
        Me.fmRelOut5Conf.Name = "fmRelOut5Conf"
        Me.fmRelOut5Conf.Size = New System.Drawing.Size(100, 21)
        Me.lbRelOut6.AutoSize = True
        Me.lbRelOut6.Location = New System.Drawing.Point(8, 131)
        Me.lbRelOut6.Name = "lbRelOut6"
        Me.fmRelOut6Mask.Location = New System.Drawing.Point(108, 128)
        Me.fmRelOut6Mask.Name = "fmRelOut6Mask"
        Me.fmRelOut6Mask.Size = New System.Drawing.Size(150, 21)
        Me.fmRelOut6Conf.Location = New System.Drawing.Point(262, 128)
        Me.fmRelOut6Conf.Name = "fmRelOut6Conf"
        Me.fmRelOut6Conf.Size = New System.Drawing.Size(100, 21)
        Me.lbFernInput6.AutoSize = True
        Me.lbFernInput6.Location = New System.Drawing.Point(8, 155)
        Me.lbFernInput6.Name = "lbFernInput6"
        Me.fmFernInput6.Location = New System.Drawing.Point(108, 152)
        Me.fmFernInput6.Name = "fmFernInput6"
        Me.fmFernInput6.Size = New System.Drawing.Size(254, 21)
        Me.lbFernInput7.AutoSize = True
        Me.lbFernInput7.Location = New System.Drawing.Point(8, 179)
        Me.lbFernInput7.Name = "lbFernInput7"
        Me.fmFernInput7.Location = New System.Drawing.Point(108, 176)
        Me.fmFernInput7.Name = "fmFernInput7"
        Me.fmFernInput7.Size = New System.Drawing.Size(254, 21)
        Me.lbFernInput8.AutoSize = True
        Me.lbFernInput8.Location = New System.Drawing.Point(8, 203)
        Me.lbFernInput8.Name = "lbFernInput8"
        Me.fmFernInput8.Location = New System.Drawing.Point(108, 200)
        Me.fmFernInput8.Name = "fmFernInput8"
        Me.fmFernInput8.Size = New System.Drawing.Size(254, 21)
        Me.lbBasisConf.AutoSize = True
        Me.lbBasisConf.Location = New System.Drawing.Point(372, 11)
        Me.lbBasisConf.Name = "lbBasisConf"
        Me.fmBasisConf.Location = New System.Drawing.Point(484, 8)
        Me.fmBasisConf.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmBasisConf.Name = "fmBasisConf"
        Me.fmBasisConf.Size = New System.Drawing.Size(70, 20)
        Me.lbHWConf.AutoSize = True
        Me.lbHWConf.Location = New System.Drawing.Point(372, 35)
        Me.lbHWConf.Name = "lbHWConf"
        Me.fmHWConf.Location = New System.Drawing.Point(484, 32)
        Me.fmHWConf.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmHWConf.Name = "fmHWConf"
        Me.fmHWConf.Size = New System.Drawing.Size(70, 20)
        Me.lbFailSafe.AutoSize = True
        Me.lbFailSafe.Location = New System.Drawing.Point(372, 59)
        Me.lbFailSafe.Name = "lbFailSafe"
        Me.fmFailSafe.Location = New System.Drawing.Point(484, 56)
        Me.fmFailSafe.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmFailSafe.Name = "fmFailSafe"
        Me.fmFailSafe.Size = New System.Drawing.Size(70, 20)
        Me.lbFailSafeUnit.AutoSize = True
        Me.lbFailSafeUnit.Location = New System.Drawing.Point(372, 83)
        Me.lbFailSafeUnit.Name = "lbFailSafeUnit"
        Me.fmFailSafeUnit.Location = New System.Drawing.Point(484, 80)
        Me.fmFailSafeUnit.Name = "fmFailSafeUnit"
        Me.fmFailSafeUnit.Size = New System.Drawing.Size(70, 21)
        Me.lbFSUnitVerz.AutoSize = True
        Me.lbFSUnitVerz.Location = New System.Drawing.Point(372, 107)
        Me.lbFSUnitVerz.Name = "lbFSUnitVerz"
        Me.fmFSUnitVerz.Location = New System.Drawing.Point(484, 104)
        Me.fmFSUnitVerz.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmFSUnitVerz.Name = "fmFSUnitVerz"
        Me.fmFSUnitVerz.Size = New System.Drawing.Size(70, 20)
        Me.lbfFSLimit.AutoSize = True
        Me.lbfFSLimit.Location = New System.Drawing.Point(372, 131)
        Me.lbfFSLimit.Name = "lbfFSLimit"
        Me.fmfFSLimit.Location = New System.Drawing.Point(484, 128)
        Me.fmfFSLimit.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmfFSLimit.Name = "fmfFSLimit"
        Me.fmfFSLimit.Size = New System.Drawing.Size(70, 20)
        Me.lbScaleNm.AutoSize = True
        Me.lbScaleNm.Location = New System.Drawing.Point(372, 155)
        Me.lbScaleNm.Name = "lbScaleNm"
        Me.fmScaleNm.Location = New System.Drawing.Point(484, 152)
        Me.fmScaleNm.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmScaleNm.Name = "fmScaleNm"
        Me.fmScaleNm.Size = New System.Drawing.Size(70, 20)
        Me.lbUser24VOut.AutoSize = True
        Me.lbUser24VOut.Location = New System.Drawing.Point(372, 179)
        Me.lbUser24VOut.Name = "lbUser24VOut"
        Me.fmUser24VOut.Location = New System.Drawing.Point(484, 176)
        Me.fmUser24VOut.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.fmUser24VOut.Name = "fmUser24VOut"
        Me.fmUser24VOut.Size = New System.Drawing.Size(70, 20)
        '
        'TabPageMiscanellanous
        '
        Me.TabPageMiscanellanous.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmSprache, Me.fmInfozeile, Me.fmLUXOperation, Me.fmLUXIdle, Me.fmLCDMirror, Me.fmLCDInvers, Me.lbSprache, Me.lbInfozeile, Me.lbLUXOperation, Me.lbLUXIdle})
        Me.TabPageMiscanellanous.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMiscanellanous.Name = "TabPageMiscanellanous"
        Me.TabPageMiscanellanous.Size = New System.Drawing.Size(564, 264)
        Me.TabPageMiscanellanous.TabIndex = 19
        Me.TabPageMiscanellanous.Tag = "lbMiscellaneous"
        Me.TabPageMiscanellanous.UseVisualStyleBackColor = True
        Me.lbSprache.AutoSize = True
        Me.lbSprache.Location = New System.Drawing.Point(8, 11)
        Me.lbSprache.Name = "lbSprache"
        Me.fmSprache.Location = New System.Drawing.Point(150, 8)
        Me.fmSprache.Name = "fmSprache"
        Me.lbInfozeile.AutoSize = True
        Me.lbInfozeile.Location = New System.Drawing.Point(8, 35)
        Me.lbInfozeile.Name = "lbInfozeile"
        Me.fmInfozeile.Location = New System.Drawing.Point(150, 32)
        Me.fmInfozeile.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.fmInfozeile.Name = "fmInfozeile"
        Me.lbLUXOperation.AutoSize = True
        Me.lbLUXOperation.Location = New System.Drawing.Point(8, 59)
        Me.lbLUXOperation.Name = "lbLUXOperation"
        Me.fmLUXOperation.Location = New System.Drawing.Point(150, 56)
        Me.fmLUXOperation.Name = "fmLUXOperation"
        Me.lbLUXIdle.AutoSize = True
        Me.lbLUXIdle.Location = New System.Drawing.Point(8, 83)
        Me.lbLUXIdle.Name = "lbLUXIdle"
        Me.fmLUXIdle.Location = New System.Drawing.Point(150, 80)
        Me.fmLUXIdle.Name = "fmLUXIdle"
        Me.fmLCDMirror.Location = New System.Drawing.Point(300, 8)
        Me.fmLCDMirror.Name = "fmLCDMirror"
        Me.fmLCDMirror.Size = New System.Drawing.Size(200, 20)
        Me.fmLCDMirror.Tag = "fmLCDMirror"
        Me.fmLCDInvers.Location = New System.Drawing.Point(300, 32)
        Me.fmLCDInvers.Name = "fmLCDInvers"
        Me.fmLCDInvers.Size = New System.Drawing.Size(200, 20)
        Me.fmLCDInvers.Tag = "fmLCDInvers"
        '
        'TabPageMotor
        '
        Me.TabPageMotor.Controls.AddRange(New System.Windows.Forms.Control() {Me.fmBereitVerz, Me.fmPhaseDetection, Me.lbBereitVerz, Me.lbPhaseDetection})
        Me.TabPageMotor.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMotor.Name = "TabPageMotor"
        Me.TabPageMotor.Size = New System.Drawing.Size(564, 264)
        Me.TabPageMotor.TabIndex = 20
        Me.TabPageMotor.Tag = "lbMotor"
        Me.TabPageMotor.UseVisualStyleBackColor = True
        Me.lbBereitVerz.AutoSize = True
        Me.lbBereitVerz.Location = New System.Drawing.Point(8, 11)
        Me.lbBereitVerz.Name = "lbBereitVerz"
        Me.fmBereitVerz.Location = New System.Drawing.Point(150, 8)
        Me.fmBereitVerz.Name = "fmBereitVerz"
        Me.fmBereitVerz.Text = "0"
        Me.lbPhaseDetection.AutoSize = True
        Me.lbPhaseDetection.Location = New System.Drawing.Point(8, 35)
        Me.lbPhaseDetection.Name = "lbPhaseDetection"
        Me.fmPhaseDetection.Location = New System.Drawing.Point(150, 32)
        Me.fmPhaseDetection.Name = "fmPhaseDetection"
        '
        'Smart
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(572, 290)
        Me.Controls.Add(Me.Panel)
        Me.ControlBox = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Smart"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "SMART"
        Me.Panel.ResumeLayout(False)
        Me.TabPageEndLimit.ResumeLayout(False)
        Me.TabPageEndLimit.PerformLayout()
        Me.TabPageTorque.ResumeLayout(False)
        Me.TabPageTorque.PerformLayout()
        Me.TabPageSpeed.ResumeLayout(False)
        Me.TabPageSpeed.PerformLayout()
        Me.TabPageRamp.ResumeLayout(False)
        Me.TabPageRamp.PerformLayout()
        Me.TabPagePassword.ResumeLayout(False)
        Me.TabPagePassword.PerformLayout()
        Me.TabPagePosition.ResumeLayout(False)
        Me.TabPagePosition.PerformLayout()
        Me.TabPageInput.ResumeLayout(False)
        Me.TabPageInput.PerformLayout()
        Me.TabPageOutput.ResumeLayout(False)
        Me.TabPageOutput.PerformLayout()
        Me.TabPagePositionSignal.ResumeLayout(False)
        Me.TabPagePositionSignal.PerformLayout()
        Me.TabPageStepMode.ResumeLayout(False)
        Me.TabPageStepMode.PerformLayout()
        Me.TabPagePositioner.ResumeLayout(False)
        Me.TabPagePositioner.PerformLayout()
        Me.TabPagePID.ResumeLayout(False)
        Me.TabPagePID.PerformLayout()
        Me.TabPageProfibus.ResumeLayout(False)
        Me.TabPageProfibus.PerformLayout()
        Me.TabPageCharacteristics.ResumeLayout(False)
        Me.TabPageCharacteristics.PerformLayout()
        Me.TabPageIdentification.ResumeLayout(False)
        Me.TabPageIdentification.PerformLayout()
        Me.TabPageSystem1.ResumeLayout(False)
        Me.TabPageSystem1.PerformLayout()
        Me.TabPageSystem2.ResumeLayout(False)
        Me.TabPageSystem2.PerformLayout()
        Me.TabPageSystem3.ResumeLayout(False)
        Me.TabPageSystem3.PerformLayout()
        Me.TabPageSystem4.ResumeLayout(False)
        Me.TabPageSystem4.PerformLayout()
        Me.TabPageMiscanellanous.ResumeLayout(False)
        Me.TabPageMiscanellanous.PerformLayout()
        Me.TabPageMotor.ResumeLayout(False)
        Me.TabPageMotor.PerformLayout()
        CType(Me.fmPosZu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmPosAuf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmPotiSinn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmMaxMAuf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmMaxMZu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmLimitM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmfAufOrt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmfZuOrt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmfAufFern, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmfZuFern, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmfAufNot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmfZuNot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmfDicht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmfMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmRampOrt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmRampFern, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmRampNot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmAntriebsnr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmProjekt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmProjektSub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmFUnr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmGMRType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmLCDKontrast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmLCDGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmPotiSinn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmSmartcodeLow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmDrehmoKalibLinks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmDrehmoKalibRechts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmDrehmoOffsetLinks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmDrehmoOffsetRechts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmOut20mAKorr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmSRG20mAKorr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmPID20mAKorr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmSmartcodeHigh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmfAufLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmfZuLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmBasisConf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmHWConf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmFailSafe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmFSUnitVerz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmfFSLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmScaleNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmUser24VOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmInfozeile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
