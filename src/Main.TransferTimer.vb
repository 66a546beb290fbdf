' Runs the IrDA transfer wizard as a state machine driven by MainTimer1: on each tick the state
' string in fmTransferWizzard.fmTimerStatus.Text selects which blocks run. Flow 2.1 opens the
' port, identifies the device, waits for the switch reading and then reads one parameter per tick
' into the pL column chosen by fmSpalte. Flow 2.2 shows the identity stored in that column,
' identifies the device, adjusts the smartcode rows, compares identities and writes one parameter
' per tick. The blocks are tested top to bottom, so a state set by one block can run the next
' block in the same tick. TransferCount, TransferListPos, Firmware and the identity fields carry
' over between ticks, and the shared Err/Err2 tail sends a failed read back to the flow's
' checkKomm state.
Imports System.Resources

Partial Public Class Main
    Inherits Form

#Region "Events"

    ''' <summary>
    ''' Each call runs only the blocks whose state string matches. An empty status matches no block,
    ''' so the call then does nothing beyond creating rm and reading Spalte.
    ''' </summary>
    Private Sub MainTimer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainTimer1.Tick

        Dim result As Integer
        Dim Switch As Integer
        Dim Tmp As Integer
        Dim Tmp1 As Integer
        Dim Tmp2 As Integer
        Dim CurrentValue As Integer
        Dim Tmp4 As Integer
        Dim TmpQuick As Integer
        ' The ResourceManager is built from the Dictionary type's resources and supplies label
        ' texts such as lbFabNr by key. It is created again on every tick.
        Dim rm As ResourceManager = New ResourceManager(GetType(Dictionary))
        Dim Spalte As Integer
        ' Spalte selects the pL column. fmSpalte.Text must convert to Integer, or this assignment
        ' throws InvalidCastException.
        Spalte = fmTransferWizzard.fmSpalte.Text
        ' Opening the port is retried on every tick until IRDAOpenPort succeeds, and the error
        ' code is shown in fmIrdaError in the meantime. On success the code falls straight through
        ' into checkDongle and checkKomm in the same tick.
        If fmTransferWizzard.fmTimerStatus.Text = "2.1-openPort" Then
            result = IRDAOpenPort(fmTransferWizzard.fmMyCom.Text)
            If result <> IRDAOK Then
                fmTransferWizzard.fmIrdaError.Text = result
            Else
                fmTransferWizzard.fmTimerStatus.Text = "2.1-checkDongle"
                fmTransferWizzard.fmCW21OK1.Visible = True
            End If
        End If
        ' No device call is made here: this state only shows the second check mark and moves on.
        If fmTransferWizzard.fmTimerStatus.Text = "2.1-checkDongle" Then
            fmTransferWizzard.fmTimerStatus.Text = "2.1-checkKomm"
            fmTransferWizzard.fmCW21OK2.Visible = True
        End If
        If fmTransferWizzard.fmTimerStatus.Text = "2.1-checkKomm" Then
            ' When getting the ID fails, the port is closed and reopened and the state stays
            ' checkKomm, so the next tick retries the identification.
            result = IRDAGetFullID(ShortId, LongId)
            If result <> IRDAOK Then
                fmTransferWizzard.fmCW21OK3.Visible = False
                fmTransferWizzard.lbCW21Text6.Text = ""
                fmTransferWizzard.fmIrdaError.Text = result
                result = IRDAComPortClose()
                result = IRDAOpenPort(fmTransferWizzard.fmMyCom.Text)
                Exit Sub
            End If
            ' A SetID failure leaves the port open and also stays in checkKomm for a retry.
            result = IRDASetID(ShortId)
            If result <> IRDAOK Then
                fmTransferWizzard.fmIrdaError.Text = result
                fmTransferWizzard.fmCW21OK3.Visible = False
                fmTransferWizzard.lbCW21Text6.Text = ""
                Exit Sub
            End If
            ' Each factory number is read as a low and a high parameter. A failed read jumps to
            ' the shared tail, which resets to 2.1-checkKomm and clears lbCW21Text6.
            result = IRDAReadParameter(&H14, FabNoL)
            If result <> IRDAOK Then
                GoTo Err2
            End If
            result = IRDAReadParameter(&H15, FabNoH)
            If result <> IRDAOK Then
                GoTo Err2
            End If
            ' The high part is printed first and each part is padded to five digits. For example,
            ' FabNoH = 12 and FabNoL = 345 give "00012 00345" after the label.
            fmTransferWizzard.lbCW21Text6.Text = rm.GetString("lbFabNr") & ": " & Format(FabNoH, "00000")
            fmTransferWizzard.lbCW21Text6.Text = fmTransferWizzard.lbCW21Text6.Text & " " & Format(FabNoL, "00000")
            result = IRDAReadParameter(27, ElFabNoL)
            If result <> IRDAOK Then
                GoTo Err2
            End If
            result = IRDAReadParameter(28, ElFabNoH)
            If result <> IRDAOK Then
                GoTo Err2
            End If
            fmTransferWizzard.lbCW21Text6.Text = fmTransferWizzard.lbCW21Text6.Text & vbNewLine & rm.GetString("lbElFabNr") & ": " & Format(ElFabNoH, "00000")
            fmTransferWizzard.lbCW21Text6.Text = fmTransferWizzard.lbCW21Text6.Text & " " & Format(ElFabNoL, "00000")
            result = IRDAReadParameter(&H30, ElSerie1)
            If result <> IRDAOK Then
                GoTo Err
            End If
            result = IRDAReadParameter(&H31, ElSerie2)
            If result <> IRDAOK Then
                GoTo Err
            End If
            result = IRDAReadParameter(&H3A, ElSerie3)
            If result <> IRDAOK Then
                GoTo Err
            End If
            result = IRDAReadParameter(&H3B, ElSerie4)
            If result <> IRDAOK Then
                GoTo Err
            End If
            ' The series line appears only when all four parts are nonzero. Hex adds no padding,
            ' so 10 and 256 print as A and 100.
            If ElSerie1 <> 0 And ElSerie2 <> 0 And ElSerie3 <> 0 And ElSerie4 <> 0 Then
                fmTransferWizzard.lbCW21Text6.Text = fmTransferWizzard.lbCW21Text6.Text & vbNewLine & rm.GetString("lbElSerie") & ": " & Hex(ElSerie1) & "-" & Hex(ElSerie2) & "-" & Hex(ElSerie3) & "-" & Hex(ElSerie4)
            End If
            ' The firmware value read here is kept in the shared Firmware field.
            result = IRDAReadValue(&H18, CurrentValue)
            If result <> IRDAOK Then
                GoTo Err
            End If
            fmTransferWizzard.lbCW21Text6.Text = fmTransferWizzard.lbCW21Text6.Text & vbNewLine & "Firmware: " & FirmwareToString(CurrentValue)
            Firmware = CurrentValue

            ' Unlike the other reads, a failure here is not treated as an error: the value simply
            ' becomes 0 and is shown and stored as 0.
            result = IRDAReadValue(&H19, CurrentValue)
            If result <> IRDAOK Then
                CurrentValue = 0
            End If
            fmTransferWizzard.lbCW21Text6.Text = fmTransferWizzard.lbCW21Text6.Text & vbNewLine & "BFirmware: " & FirmwareToString(CurrentValue)
            BFirmware = CurrentValue

            ' Identification is finished, and the next block checks the switch in this same tick.
            fmTransferWizzard.fmTimerStatus.Text = "2.1-checkSwitch"
            fmTransferWizzard.fmCW21OK3.Visible = True
        End If
        ' If the switch is not at position 3, the state stays checkSwitch and is polled again on
        ' the next tick.
        If fmTransferWizzard.fmTimerStatus.Text = "2.1-checkSwitch" Then
            result = IRDAReadValue(&H13, CurrentValue)
            If result <> IRDAOK Then
                fmTransferWizzard.fmIrdaError.Text = result
                fmTransferWizzard.fmTimerStatus.Text = "2.1-checkKomm"
                fmTransferWizzard.fmCW21OK4.Visible = False
                Exit Sub
            End If
            ' "/" gives a Double and Int floors it, taking the high byte. Example: CurrentValue = &H0312
            ' (786) gives 3. Only position 3 lets the wizard go on.
            Switch = Int(CurrentValue / 256)
            If Switch = 3 Then
                fmTransferWizzard.fmTimerStatus.Text = "2.1-OK"
                fmTransferWizzard.fmCW21OK4.Visible = True
                ' The jump continues into the 2.1-OK block in this tick, which reads the switch
                ' again before starting the transfer.
                GoTo fm21ok
            End If
            fmTransferWizzard.fmCW21OK4.Visible = False

        End If

fm21ok:
        ' A read error during 2.1-Save also lands in this state, so the whole transfer restarts
        ' from TransferCount = -1 if the switch is still at 3. If the switch has moved away from
        ' 3, the state drops back to checkSwitch.
        If fmTransferWizzard.fmTimerStatus.Text = "2.1-OK" Then
            result = IRDAReadValue(&H13, CurrentValue)
            If result <> IRDAOK Then
                fmTransferWizzard.fmIrdaError.Text = result
                fmTransferWizzard.fmTimerStatus.Text = "2.1-checkKomm"
                fmTransferWizzard.fmCW21OK4.Visible = False
                Exit Sub
            End If
            Switch = Int(CurrentValue / 256)
            If Switch <> 3 Then
                fmTransferWizzard.fmTimerStatus.Text = "2.1-checkSwitch"
                Exit Sub
            End If
            fmTransferWizzard.fmCW21Progress.Value = 0
            fmTransferWizzard.bCW21Abort.Visible = True
            fmTransferWizzard.bCW21Abort.Enabled = True
            fmTransferWizzard.fmCW21Progress.Visible = True
            ' The transfer runs at TimerIntervallParameter per tick. The end, abort and error
            ' paths set the interval back to 150.
            MainTimer1.Interval = TimerIntervallParameter
            ' TransferCount starts at -1 so that, when transferAll is "1", the first increment
            ' reads row 0. TransferListPos is the 1-based scan position inside the transferAll
            ' list.
            TransferCount = -1
            TransferListPos = 1
            fmTransferWizzard.fmTimerStatus.Text = "2.1-Save"
        End If
        If fmTransferWizzard.fmTimerStatus.Text = "2.1-Save" Then

            ' bCW21Abort.Enabled acts as the run flag. When it is False, the else branch closes
            ' the port and the wizard.
            If fmTransferWizzard.bCW21Abort.Enabled = True Then
                ' transferAll is either "1", which steps through every row from 0 to 299, or a
                ' list of numbers each ending in ";". Mid takes three characters and Val parses
                ' the leading digits, so "5;120;" yields 5 and then 120. Once no ";" remains after
                ' TransferListPos, TransferCount becomes 300 and the transfer finishes.
                If fmTransferWizzard.transferAll.Text <> "1" Then
                    If InStr(TransferListPos, fmTransferWizzard.transferAll.Text, ";") <> 0 Then
                        TransferCount = Val(Mid(fmTransferWizzard.transferAll.Text, TransferListPos, 3))
                        TransferListPos = InStr(TransferListPos, fmTransferWizzard.transferAll.Text, ";") + 1
                    Else
                        TransferCount = 300
                    End If
                Else
                    TransferCount += 1
                End If
                ' Reaching 300 ends the read: the device-side series and smartcode values are
                ' settled in the pL column before the port and form close.
                If TransferCount = 300 Then
                    fmTransferWizzard.fmCW21Progress.Value = 0
                    fmTransferWizzard.bCW21Abort.Visible = False
                    fmTransferWizzard.fmCW21Progress.Visible = False
                    fmTransferWizzard.fmTimerStatus.Text = "2.1-OK"
                    MainTimer1.Interval = 150
                    ' Firmware is read again here rather than reused from checkKomm, and a failure
                    ' jumps to Err.
                    result = IRDAReadValue(&H18, Firmware)
                    If result <> IRDAOK Then
                        GoTo Err
                    End If
                    If pL(48, Spalte) = 0 And pL(49, Spalte) = 0 And pL(58, Spalte) = 0 And pL(59, Spalte) = 0 Then
                        'kein seriencode vorhanden
                        Randomize()
                        ' Rnd lies in [0,1), so Int(&HFE * Rnd()) + 1 falls in 1..&HFE and row 48
                        ' becomes &HFF01..&HFFFE. Rows 49, 58 and 59 fall in 1..&HFFFE. None of
                        ' them is zero, so the all-zero test above no longer matches once they are
                        ' set.
                        pL(48, Spalte) = (&HFF00 + (Int((&HFE - 1 + 1) * Rnd()) + 1))
                        pL(49, Spalte) = Int((&HFFFE - 1 + 1) * Rnd()) + 1
                        pL(58, Spalte) = Int((&HFFFE - 1 + 1) * Rnd()) + 1
                        pL(59, Spalte) = Int((&HFFFE - 1 + 1) * Rnd()) + 1
                        ' Each generated value is sent with the same parameter number as its pL
                        ' row, and any failure jumps to Err.
                        result = IRDASetParameter(48, pL(48, Spalte))
                        If result <> IRDAOK Then
                            GoTo Err
                        End If
                        result = IRDASetParameter(49, pL(49, Spalte))
                        If result <> IRDAOK Then
                            GoTo Err
                        End If
                        result = IRDASetParameter(58, pL(58, Spalte))
                        If result <> IRDAOK Then
                            GoTo Err
                        End If
                        result = IRDASetParameter(59, pL(59, Spalte))
                        If result <> IRDAOK Then
                            GoTo Err
                        End If
                    End If

                    ' Below Firmware_Smartcodes, rows 98 and 99 are merged into row 98 and row 99
                    ' is cleared: 98 = &H34 and 99 = &H12 give 98 = &H1234 and 99 = 0. Otherwise
                    ' row 97 is zeroed and rows 98 and 99 take the values just read from the
                    ' device.
                    If Firmware < Firmware_Smartcodes Then
                        pL(98, Spalte) = pL(98, Spalte) + (pL(99, Spalte) * 256)
                        pL(99, Spalte) = 0
                    Else
                        result = IRDAReadValue(&H19, Tmp2)
                        If result <> IRDAOK Then
                            GoTo Err
                        End If
                        result = IRDAReadValue(&H1A, TmpQuick)
                        If result <> IRDAOK Then
                            GoTo Err
                        End If
                        pL(97, Spalte) = 0
                        pL(98, Spalte) = Tmp2
                        pL(99, Spalte) = TmpQuick
                    End If
                    ' This is the successful end of flow 2.1. The status is cleared so no block
                    ' matches on later ticks, the check marks are hidden and the form closes.
                    result = IRDAComPortClose()
                    fmTransferWizzard.fmTimerStatus.Text = ""
                    fmTransferWizzard.fmCW21OK1.Visible = False
                    fmTransferWizzard.fmCW21OK2.Visible = False
                    fmTransferWizzard.fmCW21OK3.Visible = False
                    fmTransferWizzard.fmCW21OK4.Visible = False
                    fmTransferWizzard.fmCW21Progress.Visible = False
                    MainTimer1.Interval = 150
                    fmTransferWizzard.lbCW21Text6.Text = ""
                    fmTransferWizzard.Close()
                Else

                    ' One parameter is read per tick directly into its pL row, so TransferCount
                    ' serves as both the parameter number and the row index.
                    result = IRDAReadParameter(TransferCount, pL(TransferCount, Spalte))

                    ' On a read error the transfer stops, the state returns to 2.1-OK and a
                    ' message box appears. The next tick starts the transfer over from the
                    ' beginning.
                    If result <> IRDAOK Then
                        TransferCount = 0
                        fmTransferWizzard.fmTimerStatus.Text = "2.1-OK"
                        fmTransferWizzard.fmCW21Progress.Value = 0
                        fmTransferWizzard.bCW21Abort.Visible = False
                        fmTransferWizzard.fmCW21Progress.Visible = False
                        MainTimer1.Interval = 150
                        MsgBox("Communication Error")
                    End If

                    ' ProgressBar.Value throws if TransferCount lies outside the bar's
                    ' Minimum..Maximum, so the bar's range must cover every parameter number used.
                    fmTransferWizzard.fmCW21Progress.Value = TransferCount

                End If
            Else
                ' bCW21Abort.Enabled is False here, so the port and wizard close without the
                ' end-of-transfer steps that run when TransferCount reaches 300.
                result = IRDAComPortClose()
                fmTransferWizzard.fmTimerStatus.Text = ""
                fmTransferWizzard.fmCW21OK1.Visible = False
                fmTransferWizzard.fmCW21OK2.Visible = False
                fmTransferWizzard.fmCW21OK3.Visible = False
                fmTransferWizzard.fmCW21OK4.Visible = False
                fmTransferWizzard.fmCW21Progress.Visible = False
                MainTimer1.Interval = 150
                fmTransferWizzard.lbCW21Text6.Text = ""
                fmTransferWizzard.Close()
            End If
            ' A save step always ends the tick here, so no later block is evaluated after it.
            Exit Sub
        End If
        ' Flow 2.2 first shows the identity stored in the pL column, high part before low part as
        ' in 2.1, and then moves straight on to opening the port in the same tick.
        If fmTransferWizzard.fmTimerStatus.Text = "2.2-openFile" Then
            'Fabrikationsnr anzeigen
            fmTransferWizzard.lbCW22Text2.Text = rm.GetString("lbFabNr") & ": " & Format(pL(21, Spalte), "00000")
            fmTransferWizzard.lbCW22Text2.Text = fmTransferWizzard.lbCW22Text2.Text & " " & Format(pL(20, Spalte), "00000")
            fmTransferWizzard.lbCW22Text2.Text = fmTransferWizzard.lbCW22Text2.Text & vbNewLine & rm.GetString("lbElFabNr") & ": " & Format(pL(28, Spalte), "00000")
            fmTransferWizzard.lbCW22Text2.Text = fmTransferWizzard.lbCW22Text2.Text & " " & Format(pL(27, Spalte), "00000")
            If pL(48, Spalte) <> 0 And pL(49, Spalte) <> 0 And pL(58, Spalte) <> 0 And pL(59, Spalte) <> 0 Then
                'Seriennummer
                fmTransferWizzard.lbCW22Text2.Text = fmTransferWizzard.lbCW22Text2.Text & vbNewLine & rm.GetString("lbElSerie") & ": " & Hex(pL(48, Spalte)) & "-" & Hex(pL(49, Spalte)) & "-" & Hex(pL(58, Spalte)) & "-" & Hex(pL(59, Spalte))
            End If

            ' The firmware held in row 301 is shown only when it is nonzero.
            If pL(301, Spalte) <> 0 Then
                fmTransferWizzard.lbCW22Text2.Text = fmTransferWizzard.lbCW22Text2.Text & vbNewLine & "Firmware: " & FirmwareToString(pL(301, Spalte))
            End If

            fmTransferWizzard.fmTimerStatus.Text = "2.2-openPort"
        End If
        If fmTransferWizzard.fmTimerStatus.Text = "2.2-openPort" Then
            ' Port opening works as in 2.1: it is retried every tick, and the 2.2 check marks are
            ' used.
            result = IRDAOpenPort(fmTransferWizzard.fmMyCom.Text)
            If result <> IRDAOK Then
                fmTransferWizzard.fmIrdaError.Text = result
            Else
                fmTransferWizzard.fmTimerStatus.Text = "2.2-checkDongle"
                fmTransferWizzard.fmCW22OK2.Visible = True
            End If
        End If
        If fmTransferWizzard.fmTimerStatus.Text = "2.2-checkDongle" Then
            fmTransferWizzard.fmTimerStatus.Text = "2.2-checkKomm"
            fmTransferWizzard.fmCW22OK3.Visible = True
        End If
        If fmTransferWizzard.fmTimerStatus.Text = "2.2-checkKomm" Then
            ' Identification repeats the 2.1 sequence but writes into lbCW22Text7 and also reads
            ' ElCodeL, ElCodeH and Firmware. Failures after SetID go to the shared tail, which
            ' resets to 2.2-checkKomm.
            result = IRDAGetFullID(ShortId, LongId)
            If result <> IRDAOK Then
                fmTransferWizzard.fmIrdaError.Text = result
                fmTransferWizzard.fmCW22OK4.Visible = False
                fmTransferWizzard.lbCW22Text7.Text = ""
                result = IRDAComPortClose()
                result = IRDAOpenPort(fmTransferWizzard.fmMyCom.Text)
                Exit Sub
            End If
            result = IRDASetID(ShortId)
            If result <> IRDAOK Then
                fmTransferWizzard.fmIrdaError.Text = result
                fmTransferWizzard.fmCW22OK4.Visible = False
                fmTransferWizzard.lbCW22Text7.Text = ""
                Exit Sub
            End If
            result = IRDAReadParameter(&H14, FabNoL)
            If result <> IRDAOK Then
                GoTo Err2
            End If
            result = IRDAReadParameter(&H15, FabNoH)
            If result <> IRDAOK Then
                GoTo Err2
            End If
            fmTransferWizzard.lbCW22Text7.Text = rm.GetString("lbFabNr") & ": " & Format(FabNoH, "00000")
            fmTransferWizzard.lbCW22Text7.Text = fmTransferWizzard.lbCW22Text7.Text & " " & Format(FabNoL, "00000")
            result = IRDAReadParameter(27, ElFabNoL)
            If result <> IRDAOK Then
                GoTo Err2
            End If
            result = IRDAReadParameter(28, ElFabNoH)
            If result <> IRDAOK Then
                GoTo Err2
            End If
            fmTransferWizzard.lbCW22Text7.Text = fmTransferWizzard.lbCW22Text7.Text & vbNewLine & rm.GetString("lbElFabNr") & ": " & Format(ElFabNoH, "00000")
            fmTransferWizzard.lbCW22Text7.Text = fmTransferWizzard.lbCW22Text7.Text & " " & Format(ElFabNoL, "00000")
            result = IRDAReadParameter(&H30, ElSerie1)
            If result <> IRDAOK Then
                GoTo Err
            End If
            result = IRDAReadParameter(&H31, ElSerie2)
            If result <> IRDAOK Then
                GoTo Err
            End If
            result = IRDAReadParameter(&H3A, ElSerie3)
            If result <> IRDAOK Then
                GoTo Err
            End If
            result = IRDAReadParameter(&H3B, ElSerie4)
            If result <> IRDAOK Then
                GoTo Err
            End If
            If ElSerie1 <> 0 And ElSerie2 <> 0 And ElSerie3 <> 0 And ElSerie4 <> 0 Then
                fmTransferWizzard.lbCW22Text7.Text = fmTransferWizzard.lbCW22Text7.Text & vbNewLine & rm.GetString("lbElSerie") & ": " & Hex(ElSerie1) & "-" & Hex(ElSerie2) & "-" & Hex(ElSerie3) & "-" & Hex(ElSerie4)
            End If

            result = IRDAReadParameter(29, ElCodeL)
            If result <> IRDAOK Then
                GoTo Err2
            End If
            result = IRDAReadParameter(30, ElCodeH)
            If result <> IRDAOK Then
                GoTo Err2
            End If
            result = IRDAReadValue(&H18, Firmware)
            If result <> IRDAOK Then
                GoTo Err2
            End If
            fmTransferWizzard.lbCW22Text7.Text = fmTransferWizzard.lbCW22Text7.Text & vbNewLine & "Firmware: " & FirmwareToString(Firmware)
            ' Firmware 1130 or newer enables fmCW22CB1, which later decides whether rows 0 and 1
            ' are written.
            If Firmware >= 1130 Then
                'Smartcodes
                fmTransferWizzard.fmCW22CB1.Enabled = True
            Else
                fmTransferWizzard.fmCW22CB1.Enabled = False
            End If

            ' The state moves to checkSwitch before the pL adjustments below, which still run in
            ' this tick. Because later comm failures return to checkKomm, these adjustments can
            ' run more than once.
            fmTransferWizzard.fmTimerStatus.Text = "2.2-checkSwitch"
            fmTransferWizzard.fmCW22OK4.Visible = True
            'Smartcode erzeugen
            If pL(97, Spalte) = 0 Then
                If Firmware < Firmware_Smartcodes Then
                    ' With older firmware and an empty row 99, the merged value in row 98 is split
                    ' back into two bytes, reversing the merge at the end of 2.1: 98 = &H1234
                    ' becomes 99 = &H12 and 98 = &H34. Int of the division by 256 floors, which
                    ' equals integer division for non-negative values.
                    If pL(99, Spalte) = 0 Then
                        pL(97, Spalte) = 0
                        pL(99, Spalte) = Int(pL(98, Spalte) / 256)
                        pL(98, Spalte) = pL(98, Spalte) Mod 256
                    End If
                Else
                    ' With newer firmware, SmartcodeNew receives rows 98 and 99 combined into one
                    ' value together with rows 29, 30, 48, 49, 58 and 59. Rows 97 to 99 are then
                    ' set from Tmp4, Tmp2 and Tmp1.
                    SmartcodeNew((pL(98, Spalte) + (pL(99, Spalte) * 256)), 0, pL(29, Spalte), pL(30, Spalte), pL(48, Spalte), pL(49, Spalte), pL(58, Spalte), pL(59, Spalte), Tmp4, Tmp2, Tmp1)
                    pL(97, Spalte) = Tmp4
                    pL(98, Spalte) = Tmp2
                    pL(99, Spalte) = Tmp1
                End If
            Else
                If Firmware < Firmware_Smartcodes Then
                    ' With a nonzero row 97 and older firmware, SmartcodeOld takes rows 97 to 99
                    ' plus the same identity rows. Afterwards row 97 is cleared and rows 98 and 99
                    ' come from Tmp2 and Tmp1. With a nonzero row 97 and newer firmware, the rows
                    ' stay unchanged.
                    SmartcodeOld(pL(97, Spalte), pL(98, Spalte), pL(99, Spalte), pL(29, Spalte), pL(30, Spalte), pL(48, Spalte), pL(49, Spalte), pL(58, Spalte), pL(59, Spalte), Tmp2, Tmp1)
                    pL(97, Spalte) = 0
                    pL(98, Spalte) = Tmp2
                    pL(99, Spalte) = Tmp1
                End If
            End If
            fmTransferWizzard.lbCW22Text7.Text = fmTransferWizzard.lbCW22Text7.Text & vbNewLine & "SMARTCODE: " & Hex(pL(97, Spalte)) & " " & Hex(pL(98, Spalte)) & " " & Hex(pL(99, Spalte))
            ' Row 14 decides the order of rows 0 and 1. When row 14 is nonzero, the larger value
            ' ends up in row 0; when it is zero, the larger value ends up in row 1. Equal values
            ' are swapped in the second case with no visible effect.
            If pL(0, Spalte) < pL(1, Spalte) Then
                If pL(14, Spalte) <> 0 Then
                    Tmp = pL(1, Spalte)
                    pL(1, Spalte) = pL(0, Spalte)
                    pL(0, Spalte) = Tmp
                End If
            Else
                If pL(14, Spalte) = 0 Then
                    Tmp = pL(1, Spalte)
                    pL(1, Spalte) = pL(0, Spalte)
                    pL(0, Spalte) = Tmp
                End If
            End If

        End If
        ' The switch is polled as in 2.1-checkSwitch, falling back to 2.2-checkKomm on a read
        ' error.
        If fmTransferWizzard.fmTimerStatus.Text = "2.2-checkSwitch" Then
            result = IRDAReadValue(&H13, CurrentValue)
            If result <> IRDAOK Then
                fmTransferWizzard.fmIrdaError.Text = result
                fmTransferWizzard.fmTimerStatus.Text = "2.2-checkKomm"
                fmTransferWizzard.fmCW22OK5.Visible = False
                Exit Sub
            End If
            Switch = Int(CurrentValue / 256)
            If Switch = 3 Then
                fmTransferWizzard.fmTimerStatus.Text = "2.2-OK"
                fmTransferWizzard.fmCW22OK5.Visible = True
                GoTo fm22ok
            End If
            fmTransferWizzard.fmCW22OK5.Visible = False

        End If

fm22ok:
        ' This state re-reads the switch on every tick. A read error or a switch away from 3
        ' resets the comparison display and returns to an earlier state.
        If fmTransferWizzard.fmTimerStatus.Text = "2.2-OK" Then

            result = IRDAReadValue(&H13, Tmp2)
            If result <> IRDAOK Then
                fmTransferWizzard.fmIrdaError.Text = result
                fmTransferWizzard.fmTimerStatus.Text = "2.2-checkKomm"
                fmTransferWizzard.fmCW22OK4.Visible = False
                fmTransferWizzard.fmCW22OK5.Visible = False
                fmTransferWizzard.fmCW22OK6.Visible = False
                fmTransferWizzard.fmCW22Error1.Visible = False
                fmTransferWizzard.lbCW22Text9.Text = rm.GetString("lbTW22Text91")
                fmTransferWizzard.lbCW22Text9.ForeColor = Drawing.Color.Black
                Exit Sub
            End If
            ' Leaving position 3 also hides bCW22Save again, and the comparison is redone on the
            ' next arrival here.
            If Int(Tmp2 / 256) <> 3 Then
                fmTransferWizzard.fmTimerStatus.Text = "2.2-checkSwitch"
                fmTransferWizzard.fmCW22OK5.Visible = False
                fmTransferWizzard.fmCW22OK6.Visible = False
                fmTransferWizzard.fmCW22Error1.Visible = False
                fmTransferWizzard.lbCW22Text9.Text = rm.GetString("lbTW22Text91")
                fmTransferWizzard.lbCW22Text9.ForeColor = Drawing.Color.Black
                fmTransferWizzard.bCW22Save.Visible = False
                Exit Sub
            End If
            'Daten OK
            fmTransferWizzard.lbCW22Text10.Text = ""
            ' lbCW22Text10 collects one line for each Visible flag set to 1, and fmCW22Info is
            ' shown only when at least one line was added.
            If mySmartcodeVisible = 1 Then
                fmTransferWizzard.lbCW22Text10.Text = fmTransferWizzard.lbCW22Text10.Text & rm.GetString("mySmartcodeVisibleText") & vbNewLine
            End If
            If myFabNoVisible = 1 Then
                fmTransferWizzard.lbCW22Text10.Text = fmTransferWizzard.lbCW22Text10.Text & rm.GetString("myFabNoVisibleText") & vbNewLine
            End If
            If myElFabNoVisible = 1 Then
                fmTransferWizzard.lbCW22Text10.Text = fmTransferWizzard.lbCW22Text10.Text & rm.GetString("myElFabNoVisibleText") & vbNewLine
            End If
            If myElCodeVisible = 1 Then
                fmTransferWizzard.lbCW22Text10.Text = fmTransferWizzard.lbCW22Text10.Text & rm.GetString("myElCodeVisibleText") & vbNewLine
            End If
            If myElSerieVisible = 1 Then
                fmTransferWizzard.lbCW22Text10.Text = fmTransferWizzard.lbCW22Text10.Text & rm.GetString("myElSerieVisibleText") & vbNewLine
            End If
            If fmTransferWizzard.lbCW22Text10.Text = "" Then
                fmTransferWizzard.fmCW22Info.Visible = False
            Else
                fmTransferWizzard.fmCW22Info.Visible = True
            End If

            ' The comparison uses the identity fields read during checkKomm. The device matches
            ' when both factory numbers equal rows 20, 21, 27 and 28 and its series is either all
            ' zero or equal to rows 48, 49, 58 and 59. A match sets fmArt to "2.2"; a mismatch
            ' sets "2.6", shows the red text and disables fmCW22CB1.
            If FabNoL = pL(20, Spalte) And FabNoH = pL(21, Spalte) And ElFabNoL = pL(27, Spalte) And ElFabNoH = pL(28, Spalte) And ((ElSerie1 = 0 And ElSerie2 = 0 And ElSerie3 = 0 And ElSerie4 = 0) Or (ElSerie1 = pL(48, Spalte) And ElSerie2 = pL(49, Spalte) And ElSerie3 = pL(58, Spalte) And ElSerie4 = pL(59, Spalte))) Then
                fmTransferWizzard.fmCW22OK6.Visible = True
                fmTransferWizzard.fmCW22Error1.Visible = False
                fmTransferWizzard.lbCW22Text9.Text = rm.GetString("lbTW22Text92")
                fmTransferWizzard.fmArt.Text = "2.2"
                If Firmware >= 1130 Then
                    'Smartcodes
                    fmTransferWizzard.fmCW22CB1.Enabled = True
                Else
                    fmTransferWizzard.fmCW22CB1.Enabled = False
                End If

                fmTransferWizzard.lbCW22Text9.ForeColor = Drawing.Color.Black
            Else
                fmTransferWizzard.fmCW22OK6.Visible = False
                fmTransferWizzard.fmCW22Error1.Visible = True
                If fmTransferWizzard.lbCW22Text10.Text = "" Then
                    fmTransferWizzard.lbCW22Text9.Text = rm.GetString("lbTW22Text93")
                Else
                    fmTransferWizzard.lbCW22Text9.Text = rm.GetString("lbTW22Text94")
                End If
                fmTransferWizzard.lbCW22Text9.ForeColor = Drawing.Color.Red
                fmTransferWizzard.fmArt.Text = "2.6"
                fmTransferWizzard.fmCW22CB1.Enabled = False
            End If
            ' With a list in transferAll, the state becomes 2.2-Save and writing begins in this
            ' same tick. With "1", the state stays 2.2-OK and this block repeats on every tick.
            ' fmIrdaError is cleared because the save step collects failed row numbers in it.
            fmTransferWizzard.bCW22Save.Visible = True
            TransferCount = -1
            TransferListPos = 1
            If fmTransferWizzard.transferAll.Text <> "1" Then
                fmTransferWizzard.bCW22Abort.Visible = True
                fmTransferWizzard.bCW22Abort.Enabled = True
                fmTransferWizzard.fmCW22Progress.Visible = True
                fmTransferWizzard.fmTimerStatus.Text = "2.2-Save"
                fmTransferWizzard.fmIrdaError.Text = ""
            End If

        End If
        If fmTransferWizzard.fmTimerStatus.Text = "2.2-Save" Then
            ' bCW22Abort.Enabled again acts as the run flag, and the list parsing matches
            ' 2.1-Save.
            If fmTransferWizzard.bCW22Abort.Enabled = True Then
                If fmTransferWizzard.transferAll.Text <> "1" Then
                    If InStr(TransferListPos, fmTransferWizzard.transferAll.Text, ";") <> 0 Then
                        TransferCount = Val(Mid(fmTransferWizzard.transferAll.Text, TransferListPos, 3))
                        TransferListPos = InStr(TransferListPos, fmTransferWizzard.transferAll.Text, ";") + 1
                    Else
                        TransferCount = 300
                    End If
                Else
                    TransferCount += 1
                End If
                ' At the end of the write, all 2.2 state is cleared and any failed rows are
                ' reported. For example, failures on 5 and 120 produce "Error: Parameter - 5;120;
                ' - could not be set".
                If TransferCount = 300 Then

                    fmTransferWizzard.fmCW22Progress.Value = 0
                    fmTransferWizzard.bCW22Abort.Visible = False
                    fmTransferWizzard.fmCW22Progress.Visible = False
                    fmTransferWizzard.bCW22Save.Visible = False
                    MainTimer1.Interval = 150
                    result = IRDAComPortClose()
                    fmTransferWizzard.fmTimerStatus.Text = ""
                    fmTransferWizzard.fmCW22OK2.Visible = False
                    fmTransferWizzard.fmCW22OK3.Visible = False
                    fmTransferWizzard.fmCW22OK4.Visible = False
                    fmTransferWizzard.fmCW22OK5.Visible = False
                    fmTransferWizzard.fmCW22OK6.Visible = False
                    fmTransferWizzard.fmCW22Error1.Visible = False
                    fmTransferWizzard.fmCW22Info.Visible = False
                    fmTransferWizzard.lbCW22Text7.Text = ""
                    fmTransferWizzard.lbCW22Text2.Text = ""
                    fmTransferWizzard.lbCW22Text10.Text = ""
                    If fmTransferWizzard.fmIrdaError.Text <> "" Then MsgBox("Error: Parameter - " & fmTransferWizzard.fmIrdaError.Text & " - could not be set")
                    fmTransferWizzard.Close()
                Else

                    MainTimer1.Interval = TimerIntervallParameter
                    ' A row is written when the string ConvertDecimalToBinary returns for its ap
                    ' entry has "1" at character 8 in mode "2.2" or at character 4 in mode "2.6".
                    ' It is also written when a Visible flag of 1 forces its identity rows. And
                    ' binds tighter than Or, so each mode test pairs only with its own character.
                    If (fmTransferWizzard.fmArt.Text = "2.2" And Mid(ConvertDecimalToBinary(ap(TransferCount)), 8, 1) = "1") Or fmTransferWizzard.fmArt.Text = "2.6" And Mid(ConvertDecimalToBinary(ap(TransferCount)), 4, 1) = "1" Or mySmartcodeVisible = 1 And (TransferCount = 97 Or TransferCount = 98 Or TransferCount = 99) Or myFabNoVisible = 1 And (TransferCount = 20 Or TransferCount = 21) Or myElFabNoVisible = 1 And (TransferCount = 27 Or TransferCount = 28) Or myElCodeVisible = 1 And (TransferCount = 29 Or TransferCount = 30) Or myElSerieVisible = 1 And (TransferCount = 48 Or TransferCount = 49 Or TransferCount = 58 Or TransferCount = 59) Then
                        ' Rows 0 and 1 are written only when fmCW22CB1 is both enabled and
                        ' checked. Every row above 1 passes this test.
                        If (TransferCount = 0 And fmTransferWizzard.fmCW22CB1.Enabled = True And fmTransferWizzard.fmCW22CB1.Checked = True) Or (TransferCount = 1 And fmTransferWizzard.fmCW22CB1.Enabled = True And fmTransferWizzard.fmCW22CB1.Checked = True) Or TransferCount > 1 Then
                            ' Rows holding &H20000 are skipped. A failed write does not stop the
                            ' loop; it appends the row number and ";" to fmIrdaError.
                            If pL(TransferCount, Spalte) <> &H20000 Then
                                result = IRDASetParameter(TransferCount, pL(TransferCount, Spalte))
                                If result <> IRDAOK Then
                                    fmTransferWizzard.fmIrdaError.Text = fmTransferWizzard.fmIrdaError.Text & Format(TransferCount, "0") & ";"
                                End If
                            End If
                        End If
                    End If
                    ' The guard keeps a negative count out of the progress bar.
                    If TransferCount >= 0 Then fmTransferWizzard.fmCW22Progress.Value = TransferCount
                End If
            Else
                ' This abort path for 2.2 sets the state to 2.2-OK and closes the port and the
                ' form.
                fmTransferWizzard.fmCW22Progress.Value = 0
                fmTransferWizzard.bCW22Abort.Visible = False
                fmTransferWizzard.bCW22Abort.Enabled = False
                fmTransferWizzard.fmCW22Progress.Visible = False
                fmTransferWizzard.fmTimerStatus.Text = "2.2-OK"
                MainTimer1.Interval = 150
                result = IRDAComPortClose()
                fmTransferWizzard.Close()
            End If
            Exit Sub
        End If
        ' This is the normal end of a tick; without this Exit Sub, execution would fall into the
        ' error tail below.
        Exit Sub

' Err and Err2 share one handler, which is reached only through GoTo after a failed IRDA call.
Err:
Err2:
        ' Each flow goes back to its own checkKomm and clears its own identification text.
        If Strings.Left(fmTransferWizzard.fmTimerStatus.Text, 3) = "2.1" Then
            fmTransferWizzard.fmTimerStatus.Text = "2.1-checkKomm"
            fmTransferWizzard.lbCW21Text6.Text = ""
        Else
            fmTransferWizzard.fmTimerStatus.Text = "2.2-checkKomm"
            fmTransferWizzard.lbCW22Text7.Text = ""
        End If
        ' After a failure in 2.1-Save, the flow goes back through identification and the switch
        ' check, and 2.1-OK then starts a fresh transfer from -1. The error display shows
        ' TransferCount, and the count is then zeroed.
        fmTransferWizzard.fmIrdaError.Text = Format(TransferCount, "0")
        TransferCount = 0
        fmTransferWizzard.fmCW22Progress.Value = 0
        fmTransferWizzard.bCW22Abort.Visible = False
        fmTransferWizzard.bCW22Abort.Enabled = False
        fmTransferWizzard.fmCW22Progress.Visible = False
        MainTimer1.Interval = 150

    End Sub

#End Region

End Class
