' Fills one column of the parameter table pL from the settings shown on the fmSmart form. The
' column is first copied from column 4, and then the rows the form controls are overwritten.
' Physical values are scaled by factors that are looked up by the drive number in fmAntriebsnr and
' then rounded. Other fields are stored raw, multiplied by a fixed power of ten, or packed several
' to a row. The firmware and serial texts go to the shared fields Firmware, BFirmware and
' SerialSMART instead of pL.
Imports System.Drawing.Printing 'für PrintDocument Drucken Befehl
Imports System.IO.Ports
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Spalte selects the target column of pL. Column 4 is the source for every row the form does
    ''' not set, so with Spalte = 4 the copy step changes nothing and only the form values take
    ''' effect.
    ''' </summary>
    Private Sub FormToParameter(ByVal Spalte As Integer)

        Dim a As Integer

        ' Copies all 301 rows so that rows with no form control keep their column 4 values (for
        ' example 16, 32, 33, 35, 120 to 124 and 192 to 260). pL must therefore have at least 301
        ' rows and 5 columns.
        For a = 0 To 300
            pL(a, Spalte) = pL(a, 4)
        Next

        ' Converts the form value to the stored unit using the per-drive factor table indexed by
        ' fmAntriebsnr.Value, then rounds with Int(x + 0.5). For example, 12.36 with a factor of
        ' 10 gives Int(124.1) = 124. Because Int floors, -2.5 with a factor of 1 gives Int(-2.0) =
        ' -2. Every scaled row below repeats this pattern.
        pL(0, Spalte) = Int(fmSmart.fmPosZu.Value * A_Faktor_Endlage(fmSmart.fmAntriebsnr.Value) + 0.5)
        pL(1, Spalte) = Int(fmSmart.fmPosAuf.Value * A_Faktor_Endlage(fmSmart.fmAntriebsnr.Value) + 0.5)
        ' Both shut-off torque rows and the limit torque in row 15 use the same torque factor.
        pL(2, Spalte) = Int(fmSmart.fmMaxMAuf.Value * A_Faktor_Abschaltmoment(fmSmart.fmAntriebsnr.Value) + 0.5)
        pL(3, Spalte) = Int(fmSmart.fmMaxMZu.Value * A_Faktor_Abschaltmoment(fmSmart.fmAntriebsnr.Value) + 0.5)
        pL(4, Spalte) = Int(fmSmart.fmfAufOrt.Value * A_Faktor_Drehzahl(fmSmart.fmAntriebsnr.Value) + 0.5)
        pL(5, Spalte) = Int(fmSmart.fmfZuOrt.Value * A_Faktor_Drehzahl(fmSmart.fmAntriebsnr.Value) + 0.5)
        pL(6, Spalte) = Int(fmSmart.fmfAufFern.Value * A_Faktor_Drehzahl(fmSmart.fmAntriebsnr.Value) + 0.5)
        pL(7, Spalte) = Int(fmSmart.fmfZuFern.Value * A_Faktor_Drehzahl(fmSmart.fmAntriebsnr.Value) + 0.5)
        pL(8, Spalte) = Int(fmSmart.fmfAufNot.Value * A_Faktor_Drehzahl(fmSmart.fmAntriebsnr.Value) + 0.5)
        pL(9, Spalte) = Int(fmSmart.fmfZuNot.Value * A_Faktor_Drehzahl(fmSmart.fmAntriebsnr.Value) + 0.5)
        pL(10, Spalte) = Int(fmSmart.fmfDicht.Value * A_Faktor_Drehzahl(fmSmart.fmAntriebsnr.Value) + 0.5)
        ' Stored without scaling or rounding.
        pL(11, Spalte) = fmSmart.fmPotiSinn.Value
        ' SelectedValue is the value bound to the chosen combo entry, not its display text. It is
        ' stored as it comes from the control.
        pL(12, Spalte) = fmSmart.fmDichtZu.SelectedValue
        pL(13, Spalte) = fmSmart.fmDichtAuf.SelectedValue
        pL(14, Spalte) = fmSmart.fmBoolLiArm.SelectedValue
        pL(15, Spalte) = Int(fmSmart.fmLimitM.Value * A_Faktor_Abschaltmoment(fmSmart.fmAntriebsnr.Value) + 0.5)
        ' Both password texts are converted by ConvPasswordFormToParam, and each result fills one
        ' row (17 and 18).
        pL(17, Spalte) = ConvPasswordFormToParam(fmSmart.fmsPasswort.Text)
        pL(18, Spalte) = ConvPasswordFormToParam(fmSmart.fmlPasswort.Text)
        pL(19, Spalte) = fmSmart.fmSprache.SelectedValue
        ' Val parses the leading numeric part of the text and gives 0 for empty or non-numeric
        ' text. The paired rows 20/21, 27/28 and 29/30 hold the values from the L and H text
        ' boxes.
        pL(20, Spalte) = Val(fmSmart.fmFabNrL.Text)
        pL(21, Spalte) = Val(fmSmart.fmFabNrH.Text)
        ' The checkbox state goes through Val and Math.Abs, so the row holds 0 for unchecked and 1
        ' for checked, never a negative value.
        pL(22, Spalte) = Math.Abs(Val(fmSmart.fmLCDMirror.Checked))
        pL(23, Spalte) = Math.Abs(Val(fmSmart.fmLCDInvers.Checked))
        ' The three ramp rows use the ramp factor of the selected drive.
        pL(24, Spalte) = Int(fmSmart.fmRampOrt.Value * A_Faktor_Rampe(fmSmart.fmAntriebsnr.Value) + 0.5)
        pL(25, Spalte) = Int(fmSmart.fmRampFern.Value * A_Faktor_Rampe(fmSmart.fmAntriebsnr.Value) + 0.5)
        pL(26, Spalte) = Int(fmSmart.fmRampNot.Value * A_Faktor_Rampe(fmSmart.fmAntriebsnr.Value) + 0.5)
        pL(27, Spalte) = Val(fmSmart.fmElFabNrL.Text)
        pL(28, Spalte) = Val(fmSmart.fmElFabNrH.Text)
        pL(29, Spalte) = Val(fmSmart.fmElCodeL.Text)
        pL(30, Spalte) = Val(fmSmart.fmElCodeH.Text)
        pL(31, Spalte) = Int(fmSmart.fmfMin.Value * A_Faktor_Drehzahl(fmSmart.fmAntriebsnr.Value) + 0.5)
        pL(34, Spalte) = fmSmart.fmBoolNSH.SelectedValue
        pL(37, Spalte) = fmSmart.fmFernInput1.SelectedValue
        pL(38, Spalte) = fmSmart.fmFernInput2.SelectedValue
        pL(41, Spalte) = fmSmart.fmFernInput3.SelectedValue
        pL(42, Spalte) = fmSmart.fmFernInput4.SelectedValue
        pL(46, Spalte) = fmSmart.fmFernInput5.SelectedValue
        pL(47, Spalte) = Val(fmSmart.fmGMRType.Text)
        pL(48, Spalte) = Val(fmSmart.fmElSerie1.Text)
        pL(49, Spalte) = Val(fmSmart.fmElSerie2.Text)
        pL(50, Spalte) = fmSmart.fmRel10MaskSelect.SelectedValue
        pL(51, Spalte) = fmSmart.fmRel11MaskSelect.SelectedValue
        pL(52, Spalte) = fmSmart.fmRel12MaskSelect.SelectedValue
        pL(53, Spalte) = fmSmart.fmRel13MaskSelect.SelectedValue
        pL(54, Spalte) = fmSmart.fmRel14MaskSelect.SelectedValue
        pL(55, Spalte) = fmSmart.fmRel15MaskSelect.SelectedValue
        pL(56, Spalte) = fmSmart.fmRel16MaskSelect.SelectedValue
        pL(57, Spalte) = fmSmart.fmRel17MaskSelect.SelectedValue
        pL(58, Spalte) = Val(fmSmart.fmElSerie3.Text)
        pL(59, Spalte) = Val(fmSmart.fmElSerie4.Text)
        pL(60, Spalte) = fmSmart.fmTaktfunktion.SelectedValue
        ' Text * 10 stores the entry as a whole number of tenths, so "2.5" gives 25. Unlike the
        ' Val rows, the text must convert to a number under the current culture. Empty or
        ' non-numeric text raises an InvalidCastException.
        pL(61, Spalte) = fmSmart.fmTaktBeginnAuf.Text * 10
        pL(62, Spalte) = fmSmart.fmTaktEndeAuf.Text * 10
        pL(63, Spalte) = fmSmart.fmTaktLaufAuf.Text * 10
        pL(64, Spalte) = fmSmart.fmTaktPauseAuf.Text * 10
        pL(65, Spalte) = fmSmart.fmTaktBeginnZu.Text * 10
        pL(66, Spalte) = fmSmart.fmTaktEndeZu.Text * 10
        pL(67, Spalte) = fmSmart.fmTaktLaufZu.Text * 10
        pL(68, Spalte) = fmSmart.fmTaktPauseZu.Text * 10
        pL(69, Spalte) = fmSmart.fmLEDfunct.SelectedValue
        pL(70, Spalte) = fmSmart.fmReal10ConfSelect.SelectedValue
        pL(71, Spalte) = fmSmart.fmReal11ConfSelect.SelectedValue
        pL(72, Spalte) = fmSmart.fmReal12ConfSelect.SelectedValue
        pL(73, Spalte) = fmSmart.fmReal13ConfSelect.SelectedValue
        pL(74, Spalte) = fmSmart.fmReal14ConfSelect.SelectedValue
        pL(75, Spalte) = fmSmart.fmReal15ConfSelect.SelectedValue
        pL(76, Spalte) = fmSmart.fmReal16ConfSelect.SelectedValue
        pL(77, Spalte) = fmSmart.fmReal17ConfSelect.SelectedValue
        pL(78, Spalte) = fmSmart.fmPhaseDetection.SelectedValue
        pL(79, Spalte) = fmSmart.fmPosDisplay.SelectedValue
        pL(80, Spalte) = fmSmart.fmDER.SelectedValue
        pL(81, Spalte) = fmSmart.fmDEL.SelectedValue
        pL(82, Spalte) = fmSmart.fmWER.SelectedValue
        pL(83, Spalte) = fmSmart.fmWEL.SelectedValue
        pL(84, Spalte) = fmSmart.fmPosMode.SelectedValue
        ' Packs two selections into one row, with the operation value as the low nibble and the
        ' idle value times 16 above it. For example, operation 3 and idle 2 give 3 + 32 = 35. This
        ' only stays separable if the operation value is below 16.
        pL(85, Spalte) = (Val(fmSmart.fmLUXOperation.SelectedValue) + Val(fmSmart.fmLUXIdle.SelectedValue) * 16)
        pL(86, Spalte) = fmSmart.fmBereitVerz.Text * 10
        pL(87, Spalte) = fmSmart.fmProjekt.Value
        pL(88, Spalte) = fmSmart.fmProjektSub.Value
        pL(89, Spalte) = fmSmart.fmFailSafeUnit.SelectedValue
        ' Splits the KKS text into five 3-character pieces starting at positions 1, 4, 7, 10 and
        ' 13, using the 1-based Mid. A text shorter than 15 characters yields short or empty
        ' trailing pieces, because Mid returns an empty string past the end.
        pL(90, Spalte) = ConvKKSFormToParam(Mid(fmSmart.fmKKS.Text, 1, 3))
        pL(91, Spalte) = ConvKKSFormToParam(Mid(fmSmart.fmKKS.Text, 4, 3))
        pL(92, Spalte) = ConvKKSFormToParam(Mid(fmSmart.fmKKS.Text, 7, 3))
        pL(93, Spalte) = ConvKKSFormToParam(Mid(fmSmart.fmKKS.Text, 10, 3))
        pL(94, Spalte) = ConvKKSFormToParam(Mid(fmSmart.fmKKS.Text, 13, 3))
        pL(95, Spalte) = fmSmart.fmHystereseM.SelectedValue
        ' These text boxes are assigned directly, with no scaling, so the conversion to pL's
        ' element type happens on assignment.
        pL(96, Spalte) = fmSmart.fmBoostAUF.Text
        pL(97, Spalte) = fmSmart.fmBoostZU.Text
        pL(98, Spalte) = fmSmart.fmSmartcodeLow.Text
        pL(99, Spalte) = fmSmart.fmSmartcodeHigh.Text
        pL(100, Spalte) = fmSmart.fmRelOut1Mask.SelectedValue
        pL(101, Spalte) = fmSmart.fmRelOut2Mask.SelectedValue
        pL(102, Spalte) = fmSmart.fmRelOut3Mask.SelectedValue
        pL(103, Spalte) = fmSmart.fmRelOut4Mask.SelectedValue
        pL(104, Spalte) = fmSmart.fmRelOut5Mask.SelectedValue
        pL(105, Spalte) = fmSmart.fmRelOut6Mask.SelectedValue
        pL(106, Spalte) = fmSmart.fmRelOut1Conf.SelectedValue
        pL(107, Spalte) = fmSmart.fmRelOut2Conf.SelectedValue
        pL(108, Spalte) = fmSmart.fmRelOut3Conf.SelectedValue
        pL(109, Spalte) = fmSmart.fmRelOut4Conf.SelectedValue
        pL(110, Spalte) = fmSmart.fmRelOut5Conf.SelectedValue
        pL(111, Spalte) = fmSmart.fmRelOut6Conf.SelectedValue
        ' The open and close limit speeds use the speed factor like the other speed rows. The
        ' fail-safe limit in row 116 is stored unscaled.
        pL(112, Spalte) = Int(fmSmart.fmfAufLimit.Value * A_Faktor_Drehzahl(fmSmart.fmAntriebsnr.Value) + 0.5)
        pL(113, Spalte) = Int(fmSmart.fmfZuLimit.Value * A_Faktor_Drehzahl(fmSmart.fmAntriebsnr.Value) + 0.5)
        pL(114, Spalte) = fmSmart.fmUser24VOut.Value
        pL(115, Spalte) = fmSmart.fmScaleNm.Value
        pL(116, Spalte) = fmSmart.fmfFSLimit.Value
        pL(117, Spalte) = fmSmart.fmFernInput6.SelectedValue
        pL(118, Spalte) = fmSmart.fmFernInput7.SelectedValue
        pL(119, Spalte) = fmSmart.fmFernInput8.SelectedValue
        pL(125, Spalte) = fmSmart.fmFSUnitVerz.Value
        pL(130, Spalte) = fmSmart.fmBasisConf.Value
        pL(131, Spalte) = fmSmart.fmHWConf.Value
        pL(133, Spalte) = fmSmart.fmDrehmoOffsetLinks.Text
        pL(134, Spalte) = fmSmart.fmDrehmoOffsetRechts.Text
        pL(135, Spalte) = fmSmart.fmInfozeile.Text
        pL(136, Spalte) = fmSmart.fmFUnr.Text
        ' Times 100 keeps two decimals, so "1.25" is stored as 125.
        pL(138, Spalte) = fmSmart.fmDrehmoKalibLinks.Text * 100
        pL(139, Spalte) = fmSmart.fmDrehmoKalibRechts.Text * 100
        pL(140, Spalte) = fmSmart.fmBoolProfibus.SelectedValue
        pL(141, Spalte) = fmSmart.fmProfibusAdr1.Text
        pL(142, Spalte) = fmSmart.fmProfibusAdr2.Text
        pL(143, Spalte) = fmSmart.fmProfibusWDT.Text * 10
        pL(148, Spalte) = fmSmart.fmSetpointSource.SelectedValue
        pL(149, Spalte) = fmSmart.fmSmartcode.Text
        pL(150, Spalte) = fmSmart.fmPosZwi1.Text * 10
        pL(151, Spalte) = fmSmart.fmPosZwi2.Text * 10
        pL(152, Spalte) = fmSmart.fmPosZwi3.Text * 10
        pL(153, Spalte) = fmSmart.fmPosZwi4.Text * 10
        pL(155, Spalte) = fmSmart.fmDisplayInfo.Text
        pL(156, Spalte) = fmSmart.fmProfibusInfo2.Text
        pL(157, Spalte) = fmSmart.fmProfibusInfo3.Text
        pL(158, Spalte) = fmSmart.fmProfibusInfo4.Text
        pL(160, Spalte) = fmSmart.fmOut20mAAnf.Text * 100
        pL(161, Spalte) = fmSmart.fmOut20mAEnd.Text * 100
        pL(162, Spalte) = Math.Abs(Val(fmSmart.fmBoolOut20mA.Checked))
        ' The correction text is scaled by 100 first, and then ConvFormToParam converts the scaled
        ' number. Rows 163, 267, 268, 277, 282 and 289 use the same two-step path.
        pL(163, Spalte) = ConvFormToParam(fmSmart.fmOut20mAKorr.Text * 100)
        pL(164, Spalte) = fmSmart.fmFailSafe.Value
        pL(165, Spalte) = fmSmart.fmPosZwiHyst.Text * 10
        pL(166, Spalte) = fmSmart.fmPosHyst.Text * 10
        pL(167, Spalte) = fmSmart.fmTakeTimeBase.SelectedValue
        pL(168, Spalte) = fmSmart.fmDrehmoKennAuf.SelectedValue
        pL(169, Spalte) = fmSmart.fmDrehmoKennZu.SelectedValue
        ' Under late-bound rules, String + numeric adds numerically, so each row combines a low
        ' value from V00–V21 with a high value from V22–V43 times 256. For example, V00 = "5" and
        ' V22 = "2" give 5 + 512 = 517. The pairing is fixed by offset: Vn pairs with V(n+22).
        pL(170, Spalte) = fmSmart.V00.Text + 256 * fmSmart.V22.Text
        pL(171, Spalte) = fmSmart.V01.Text + 256 * fmSmart.V23.Text
        pL(172, Spalte) = fmSmart.V02.Text + 256 * fmSmart.V24.Text
        pL(173, Spalte) = fmSmart.V03.Text + 256 * fmSmart.V25.Text
        pL(174, Spalte) = fmSmart.V04.Text + 256 * fmSmart.V26.Text
        pL(175, Spalte) = fmSmart.V05.Text + 256 * fmSmart.V27.Text
        pL(176, Spalte) = fmSmart.V06.Text + 256 * fmSmart.V28.Text
        pL(177, Spalte) = fmSmart.V07.Text + 256 * fmSmart.V29.Text
        pL(178, Spalte) = fmSmart.V08.Text + 256 * fmSmart.V30.Text
        pL(179, Spalte) = fmSmart.V09.Text + 256 * fmSmart.V31.Text
        pL(180, Spalte) = fmSmart.V10.Text + 256 * fmSmart.V32.Text
        pL(181, Spalte) = fmSmart.V11.Text + 256 * fmSmart.V33.Text
        pL(182, Spalte) = fmSmart.V12.Text + 256 * fmSmart.V34.Text
        pL(183, Spalte) = fmSmart.V13.Text + 256 * fmSmart.V35.Text
        pL(184, Spalte) = fmSmart.V14.Text + 256 * fmSmart.V36.Text
        pL(185, Spalte) = fmSmart.V15.Text + 256 * fmSmart.V37.Text
        pL(186, Spalte) = fmSmart.V16.Text + 256 * fmSmart.V38.Text
        pL(187, Spalte) = fmSmart.V17.Text + 256 * fmSmart.V39.Text
        pL(188, Spalte) = fmSmart.V18.Text + 256 * fmSmart.V40.Text
        pL(189, Spalte) = fmSmart.V19.Text + 256 * fmSmart.V41.Text
        pL(190, Spalte) = fmSmart.V20.Text + 256 * fmSmart.V42.Text
        pL(191, Spalte) = fmSmart.V21.Text + 256 * fmSmart.V43.Text
        pL(198, Spalte) = fmSmart.fmFabNrCode.SelectedValue
        pL(199, Spalte) = fmSmart.fmElFabNrCode.SelectedValue
        ' The SRG and PID percentages, times and dead band are stored in tenths. The mA range
        ' values in rows 270, 271, 280 and 281 are stored in hundredths.
        pL(261, Spalte) = fmSmart.fmSRGPosProzAnf.Text * 10
        pL(262, Spalte) = fmSmart.fmSRGPosProzEnd.Text * 10
        pL(263, Spalte) = fmSmart.fmSRGSollProzAnf.Text * 10
        pL(264, Spalte) = fmSmart.fmSRGSollProzEnd.Text * 10
        pL(267, Spalte) = ConvFormToParam(fmSmart.fmPIDExtIstAnf.Text * 10)
        pL(268, Spalte) = ConvFormToParam(fmSmart.fmPIDExtIstEnd.Text * 10)
        pL(269, Spalte) = fmSmart.fmPIDMinImp1.Text * 10
        pL(270, Spalte) = fmSmart.fmSRG20mAAnf.Text * 100
        pL(271, Spalte) = fmSmart.fmSRG20mAEnd.Text * 100
        pL(272, Spalte) = fmSmart.fmSRGTot.Text * 10
        pL(273, Spalte) = fmSmart.fmSRGSteig.Text
        pL(274, Spalte) = fmSmart.fmBoolSRGUeber.SelectedValue
        pL(275, Spalte) = fmSmart.fmSRGPosNot3.Text * 10
        pL(276, Spalte) = Math.Abs(Val(fmSmart.fmBoolSRG.Checked))
        pL(277, Spalte) = ConvFormToParam(fmSmart.fmSRG20mAKorr.Text * 100)
        pL(278, Spalte) = fmSmart.fmPIDPer1.Text * 10
        pL(279, Spalte) = fmSmart.fmPIDS.Text * 10
        pL(280, Spalte) = fmSmart.fmPID20mAAnf.Text * 100
        pL(281, Spalte) = fmSmart.fmPID20mAEnd.Text * 100
        pL(282, Spalte) = ConvFormToParam(fmSmart.fmPIDP.Text * 100)
        pL(283, Spalte) = fmSmart.fmPIDI.Text * 10
        pL(284, Spalte) = fmSmart.fmPIDD.Text * 10
        pL(285, Spalte) = Math.Abs(Val(fmSmart.fmBoolPIDSollExt.Checked))
        pL(286, Spalte) = fmSmart.fmBoolPIDUeber.SelectedValue
        pL(287, Spalte) = fmSmart.fmBoolPID.SelectedValue
        pL(288, Spalte) = fmSmart.fmPIDSollFix.Text * 10
        pL(289, Spalte) = ConvFormToParam(fmSmart.fmPID20mAKorr.Text * 100)
        pL(296, Spalte) = fmSmart.fmLCDKontrast.Text
        ' The drive number is stored from its Text here, while the scaling factors above are
        ' indexed with fmAntriebsnr.Value.
        pL(297, Spalte) = fmSmart.fmAntriebsnr.Text
        pL(298, Spalte) = fmSmart.fmLCDGain.Text
        ' Empty firmware fields are written back to the form as "0" before they are read. The form
        ' then shows 0, and Firmware and BFirmware never receive an empty string.
        If fmSmart.fmFirmware.Text = "" Then fmSmart.fmFirmware.Text = "0"
        If fmSmart.fmBFirmware.Text = "" Then fmSmart.fmBFirmware.Text = "0"
        Firmware = fmSmart.fmFirmware.Text
        BFirmware = fmSmart.fmBFirmware.Text
        ' SerialSMART takes the text as it is, with no empty-text default.
        SerialSMART = fmSmart.fmSerialSMART.Text
    End Sub

End Class
