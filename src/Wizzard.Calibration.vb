' Calibration and parameter-transfer handlers of the Wizzard form that talk to a device through
' Main's IRDA read and write calls, comparing results with IRDAOK. One button pulls a fixed list
' of parameters into the form fields with both timers stopped, while per-field buttons write
' single values back and colour a status label blue with "OK" or red with "Error" and a beep.
' WizzardTimer1's tick branches on TimerType: mode 1 shows a live ratio, mode 2 repeatedly
' corrects parameter 277, and mode 3 reads one parameter per tick into pL, then opens a save
' dialog that hands the chosen file to SaveParameterToDisk. TimerType and TimerCount are shared
' state that must be set before the timer is enabled, as Button1_Click does for mode 3, and
' lbAbort.Enabled is the abort flag the tick polls.
Imports System.IO
Imports System.Resources

Partial Public Class Wizzard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every failed read or write jumps to ErrorTimer, which stops the timer, so a single
    ''' communication error ends the whole run.
    ''' </summary>
    Private Sub WizzardTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WizzardTimer1.Tick
        Dim hptemp As Integer
        Dim sollTemp As Integer
        If TimerType = 1 Then
            'lese SollVal
            If Main.IRDAReadValue(16, sollTemp) <> IRDAOK Then GoTo ErrorTimer
            ' Shows the raw value as a fraction of 32767; for example 16383 displays as about 0.5.
            lbSollVal.Text = sollTemp / 32767
        ElseIf TimerType = 2 Then
            'Stell PID 20mA ein
            If TimerCount = 30 Then Exit Sub
            'lese HPVal
            If Main.IRDAReadParameter(277, hptemp) <> IRDAOK Then GoTo ErrorTimer
            'lese SollVal
            If Main.IRDAReadValue(16, sollTemp) <> IRDAOK Then GoTo ErrorTimer
            'Berechne neuen HPWert
            Dim tempVal As Integer
            ' Worked example: ConvParamToForm(hptemp) = 2000 gives 20.00; sollTemp = 29490 is
            ' about 90 %, so (100 - 90) / 4 = 2.5 and 20.00 - 2.5 = 17.5, which times 100 gives
            ' 1750 before ConvFormToParam converts it back to a parameter value.
            tempVal = Main.ConvFormToParam(((Main.ConvParamToForm(hptemp) / 100) - ((100 - ((sollTemp / 32767) * 100)) / 4)) * 100)
            'Schreibe neuen HPWert
            If Main.IRDASetParameter(277, tempVal) <> IRDAOK Then GoTo ErrorTimer
            TimerCount = TimerCount + 1
            fmSRG20mAKorr2.Text = Main.ConvParamToForm(tempVal) / 100
            ' Scales the same ratio to 20 mA, so 16383 shows as "10.00mA".
            lbSollVal.Text = Format((sollTemp / 32767) * 20, "0.00") & "mA"
            ' Each tick adds a thirtieth of Panel1's width, so the bar is full after the 30
            ' corrections allowed by the guard above.
            Panel2.Width = Panel2.Width + (Panel1.Width / 30)
            StateSRG20mAKorr2.Text = "OK"
            StateSRG20mAKorr2.ForeColor = Color.Blue
        ElseIf TimerType = 3 Then
            ' Clicking lbAbort disables it, and this check turns that click into a normal stop
            ' through ErrorTimer on the next tick.
            If Not lbAbort.Enabled Then GoTo ErrorTimer
            TimerCount = TimerCount + 1
            ' Button1_Click starts TimerCount at -1, so the first tick reads parameter 0, and
            ' ticks with counts 0 to 299 read one parameter each before this branch finishes the
            ' run.
            If TimerCount = 300 Then
                FirmwareVersion = 0
                If Main.IRDAReadValue(24, FirmwareVersion) <> IRDAOK Then
                    GoTo ErrorTimer
                End If
                BFirmwareVersion = 0
                ' A failed read here is not fatal: the value is left at 0 and the dump still goes
                ' ahead, unlike the read of value 24 above.
                If Main.IRDAReadValue(25, BFirmwareVersion) <> IRDAOK Then
                    BFirmwareVersion = 0
                End If
                ' The timer is stopped before the modal dialog opens so that no further ticks run
                ' while the user picks a file.
                WizzardTimer1.Enabled = False
                lbAbort.Visible = False
                Panel4.Width = 0
                SaveToDiskAsDialog()
            Else
                If Main.IRDAReadParameter(TimerCount, pL(TimerCount)) <> IRDAOK Then
                    MsgBox("Communication Error")
                    GoTo ErrorTimer
                End If
                ' Example: with Panel3 600 wide and TimerCount 150, Panel4 becomes 300 wide, half
                ' the bar.
                Panel4.Width = Panel3.Width / 300 * TimerCount
            End If
        End If
        Exit Sub
ErrorTimer:
        ' Resets both progress bars and always marks StateSRG20mAKorr2 as failed, whichever
        ' TimerType was running.
        WizzardTimer1.Enabled = False
        Panel2.Width = 0
        Panel4.Width = 0
        lbAbort.Visible = False
        StateSRG20mAKorr2.Text = "Error"
        StateSRG20mAKorr2.ForeColor = Color.Red
        Beep()
    End Sub

    Private Sub AutoDELOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoDELOffset.Click
        Dim Offset As Integer
        ' Only on IRDAOK is the value that SetOneValue returns through Offset shown in the field;
        ' on failure the field keeps its old text.
        If SetOneValue(7, 133, Offset) = IRDAOK Then
            fmDrehmoOffsetLinks.Text = Offset
            StateDrehmoOffsetLinks.Text = "OK"
            StateDrehmoOffsetLinks.ForeColor = Color.Blue
        Else
            StateDrehmoOffsetLinks.Text = "Error"
            StateDrehmoOffsetLinks.ForeColor = Color.Red
            Beep()
        End If
    End Sub

    Private Sub SetDELOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetDELOffset.Click
        ' Sends the field's text unchanged as parameter 133, the same parameter that
        ' Button27_Click reads into this field.
        If SetOneParameter(133, fmDrehmoOffsetLinks.Text) = IRDAOK Then
            StateDrehmoOffsetLinks.Text = "OK"
            StateDrehmoOffsetLinks.ForeColor = Color.Blue
        Else
            StateDrehmoOffsetLinks.Text = "Error"
            StateDrehmoOffsetLinks.ForeColor = Color.Red
            Beep()
        End If
    End Sub

    Private Sub AutoDEROffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoDEROffset.Click
        Dim Offset As Integer
        If SetOneValue(7, 134, Offset) = IRDAOK Then
            fmDrehmoOffsetRechts.Text = Offset
            StateDrehmoOffsetRechts.Text = "OK"
            StateDrehmoOffsetRechts.ForeColor = Color.Blue
        Else
            StateDrehmoOffsetRechts.Text = "Error"
            StateDrehmoOffsetRechts.ForeColor = Color.Red
            Beep()
        End If
    End Sub


    Private Sub SetDEROffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetDEROffset.Click
        ' Counterpart of SetDELOffset_Click for parameter 134 and the right-hand field.
        If SetOneParameter(134, fmDrehmoOffsetRechts.Text) = IRDAOK Then
            StateDrehmoOffsetRechts.Text = "OK"
            StateDrehmoOffsetRechts.ForeColor = Color.Blue
        Else
            StateDrehmoOffsetRechts.Text = "Error"
            StateDrehmoOffsetRechts.ForeColor = Color.Red
            Beep()
        End If
    End Sub

    Private Sub SetIstCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetIstCall.Click
        ' Inverse of Button27_Click's read of parameter 163: the form value is multiplied by 100
        ' before ConvFormToParam, so the same number round-trips; text that is not numeric fails
        ' the implicit conversion and throws.
        If SetOneParameter(163, Main.ConvFormToParam(fmOut20mAKorr2.Text * 100)) = IRDAOK Then
            StateOut20mAKorr2.Text = "OK"
            StateOut20mAKorr2.ForeColor = Color.Blue
        Else
            StateOut20mAKorr2.Text = "Error"
            StateOut20mAKorr2.ForeColor = Color.Red
            Beep()
        End If
    End Sub
    Private Sub lbAbort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbAbort.Click
        ' Only clears the flag; the timer tick notices it and stops itself.
        lbAbort.Enabled = False
    End Sub
    Private Sub SaveToDiskAsDialog()
        Dim SaveTextDialog As New SaveFileDialog
        SaveTextDialog.DefaultExt = "dat"
        SaveTextDialog.Filter = "SMART Dat File (*.dat)|*.dat"
        SaveTextDialog.InitialDirectory = "\\fileserver.example\IRDA\SMARTCON_Daten\"
        ' The default name is pL(21) and pL(20) as four-digit numbers, so 12 and 345 give "0012
        ' 0345.dat".
        SaveTextDialog.FileName = Format(pL(21), "0000") & " " & Format(pL(20), "0000") & ".dat"
        If SaveTextDialog.ShowDialog = DialogResult.OK Then
            ' myFileName is shared state read by SaveParameterToDisk; cancelling the dialog leaves
            ' it unchanged and writes nothing.
            myFileName = SaveTextDialog.FileName
            SaveParameterToDisk()
        End If
    End Sub
    Private Sub SaveParameterToDisk()
        Dim FileWriter As StreamWriter = Nothing
        Dim x As Integer
        Dim rm As New System.Resources.ResourceManager(GetType(Dictionary))
        Try
            ' An empty file name skips writing entirely, and because FileWriter then stays Nothing
            ' the Finally block does nothing either.
            If myFileName <> "" Then
                FileWriter = File.CreateText(myFileName)
                Panel1.Visible = True
                Panel2.Visible = True
                Panel2.Width = 0
                For x = 0 To 300
                    ' Str puts a leading space before non-negative numbers, so entry 5 holding
                    ' 1234 becomes " 5 :  1234".
                    FileWriter.WriteLine(Str(x) & " : " & Str(pL(x)))
                    Panel2.Width = Panel1.Width / 300 * x
                Next
                FileWriter.WriteLine(" Ver : " & Main.FirmwareToString(FirmwareVersion))
                FileWriter.WriteLine(" BVer : " & Main.FirmwareToString(BFirmwareVersion))
                FileWriter.WriteLine(" SerCSC : " & fmSerialSMART.Text)
                ' For every nonzero VerID, type 0 writes the text of the matching fmVerP control,
                ' and type 1 looks that text up in VerValBez and writes the ID of each match, so
                ' duplicate labels produce several lines and no match produces none.
                For x = 1 To 100
                    If Main.VerID(x) <> 0 Then
                        If Main.VerType(x) = 0 Then
                            ' Controls looked up by name return Nothing when no such control
                            ' exists, and the resulting exception lands in the Catch below with a
                            ' partly written file.
                            FileWriter.WriteLine(" P" & Format(Main.VerID(x), "00000") & " : " & fmTable1.Controls("fmVerP" & Main.VerID(x).ToString).Text)
                        End If
                        If Main.VerType(x) = 1 Then
                            For i As Integer = 1 To 100
                                If Main.VerValBez(x, i) = fmTable1.Controls("fmVerP" & Main.VerID(x).ToString).Text Then FileWriter.WriteLine(" P" & Format(Main.VerID(x), "00000") & " : " & Format(Main.VerValID(x, i), "00000"))
                            Next
                        End If
                    End If
                Next
                ' Flushing here ensures that all buffered lines reach the file before Close runs
                ' in Finally.
                FileWriter.Flush()
            End If
        Catch eW As Exception
            ' The message text comes from the resources, and the exception's own message is
            ' appended after a blank line.
            MsgBox(rm.GetString("SafeParameterError") & vbNewLine & vbNewLine & eW.Message)
        Finally
            ' The panels are hidden only when a file was actually created, since both steps depend
            ' on FileWriter being set.
            If Not FileWriter Is Nothing Then
                FileWriter.Close()
                Panel1.Visible = False
                Panel2.Visible = False
            End If
        End Try

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TimerType = 3
        ' -1 because the tick increments before it reads, so the first read is parameter 0; the
        ' bar is reset and the abort label enabled before the timer is switched on.
        TimerCount = -1
        Panel4.Width = 0
        WizzardTimer1.Enabled = True
        lbAbort.Visible = True
        lbAbort.Enabled = True
    End Sub

    Private Sub fmLimitM_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fmLimitM.ValueChanged
        ' Keeps both torque maxima at or below the limit; lowering a NumericUpDown's Maximum also
        ' pulls a larger current Value down to it.
        fmMaxMAuf.Maximum = fmLimitM.Value
        fmMaxMZu.Maximum = fmLimitM.Value
    End Sub


    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Dim Wert As Integer
        Dim pPar As Double
        Panel6.Width = 0
        ' Each successful step adds a fortieth of Panel5's width to Panel6, so the bar grows as
        ' the reads progress and is reset to 0 on both exit paths.
        pPar = Panel5.Width / 40
        ' Both timers are stopped so no tick can interleave its own device traffic with this
        ' sequence; only Timer_Work is restarted afterwards, at both exits.
        WizzardTimer1.Enabled = False
        Timer_Work.Enabled = False
        ' The device's ID is fetched and selected before any parameter read.
        If Main.IRDAGetFullID(ShortID, LongID) <> IRDAOK Then GoTo ErrorGetP
        If Main.IRDASetID(ShortID) <> IRDAOK Then GoTo ErrorGetP
        'fmLimitU und OXOX übergehen
        If Main.IRDAReadParameter(15, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmLimitM.Text = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(2, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmMaxMAuf.Text = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(3, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmMaxMZu.Text = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(133, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmDrehmoOffsetLinks.Text = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(134, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmDrehmoOffsetRechts.Text = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(138, Wert) <> IRDAOK Then GoTo ErrorGetP
        ' Parameters 138 and 139 are stored as hundredths, so 125 shows as 1.25.
        fmDrehmoKalibLinks.Text = Wert / 100
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(139, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmDrehmoKalibRechts.Text = Wert / 100
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(163, Wert) <> IRDAOK Then GoTo ErrorGetP
        ' Parameters 163, 277 and 289 go through ConvParamToForm and are then divided by 100, the
        ' inverse of what the matching Set handlers write.
        fmOut20mAKorr2.Text = Main.ConvParamToForm(Wert) / 100
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(277, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmSRG20mAKorr2.Text = Main.ConvParamToForm(Wert) / 100
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(289, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmPID20mAKorr2.Text = Main.ConvParamToForm(Wert) / 100
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(19, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmSprache.SelectedValue = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(135, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmInfozeile.Text = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(11, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmPotiSinn.Text = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(296, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmLCDKontrast.Text = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(20, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmFabNrL.Text = Wert : Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(21, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmFabNrH.Text = Wert : Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(198, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmFabNrCode.SelectedValue = Wert : Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(27, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmElFabNrL.Text = Wert : Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(28, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmElFabNrH.Text = Wert : Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(199, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmElFabNrCode.SelectedValue = Wert : Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(29, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmElCodeL.Text = Wert : Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(30, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmElCodeH.Text = Wert : Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(48, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmElSerie1.Text = Wert : Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(49, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmElSerie2.Text = Wert : Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(58, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmElSerie3.Text = Wert : Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(59, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmElSerie4.Text = Wert : Panel6.Width = Panel6.Width + pPar
        'Lese Smartcode
        Dim SmartCobuf1, SmartCobuf2, SmartCobuf3 As Integer
        FirmwareVersion = 0
        ' The firmware value read here decides below where the smartcode halves come from.
        If Main.IRDAReadValue(24, FirmwareVersion) <> IRDAOK Then GoTo ErrorGetP
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(97, Wert) <> IRDAOK Then GoTo ErrorGetP
        SmartCobuf1 = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(98, Wert) <> IRDAOK Then GoTo ErrorGetP
        SmartCobuf2 = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(99, Wert) <> IRDAOK Then GoTo ErrorGetP
        SmartCobuf3 = Wert
        Panel6.Width = Panel6.Width + pPar
        ' Older firmware shows parameters 98 and 99; newer firmware replaces them with values 25
        ' and 26, which also take part in the single error path.
        If FirmwareVersion < Main.Firmware_Smartcodes Then
            fmSmartcodeLow.Text = SmartCobuf2
            fmSmartcodeHigh.Text = SmartCobuf3
        Else
            If Main.IRDAReadValue(25, Wert) <> IRDAOK Then GoTo ErrorGetP
            SmartCobuf2 = Wert
            If Main.IRDAReadValue(26, Wert) <> IRDAOK Then GoTo ErrorGetP
            SmartCobuf3 = Wert
            fmSmartcodeLow.Text = SmartCobuf2
            fmSmartcodeHigh.Text = SmartCobuf3
        End If
        If Main.IRDAReadParameter(131, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmHWConfig.Value = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(130, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmBasisConf.Value = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(298, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmLCDGain.Text = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(47, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmGMRType.Text = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(136, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmFUnr.Text = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(297, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmAntriebsnr.Text = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(87, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmProjekt.SelectedValue = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(88, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmProjektSub.SelectedValue = Wert
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(90, Wert) <> IRDAOK Then GoTo ErrorGetP
        ' The KKS text is built by concatenating the converted parameters 90 to 95 in order, so an
        ' error part way through leaves a partial string.
        fmKKS.Text = Main.ConvKKSParamToForm(Wert)
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(91, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmKKS.Text = fmKKS.Text & Main.ConvKKSParamToForm(Wert)
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(92, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmKKS.Text = fmKKS.Text & Main.ConvKKSParamToForm(Wert)
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(93, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmKKS.Text = fmKKS.Text & Main.ConvKKSParamToForm(Wert)
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(94, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmKKS.Text = fmKKS.Text & Main.ConvKKSParamToForm(Wert)
        Panel6.Width = Panel6.Width + pPar
        If Main.IRDAReadParameter(95, Wert) <> IRDAOK Then GoTo ErrorGetP
        fmKKS.Text = fmKKS.Text & Main.ConvKKSParamToForm(Wert)
        Panel6.Width = Panel6.Width + pPar
        Panel6.Width = 0
        ' Runs only after every field has been filled, so it sees the freshly read smartcodes.
        SmartcodeValuechange()
        Timer_Work.Enabled = True
        Exit Sub
' Fields read before the failure keep their new values and the rest keep their old ones, so the
' form can be a mix after this message.
ErrorGetP:
        Panel6.Width = 0
        MsgBox("Error nicht alle Parameter wurden gelesen")
        Timer_Work.Enabled = True
    End Sub

    Private Sub SetSollCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetSollCall.Click
        ' Writes the form value times 100 through ConvFormToParam as parameter 277, the same
        ' parameter the mode-2 timer adjusts.
        If SetOneParameter(277, Main.ConvFormToParam(fmSRG20mAKorr2.Text * 100)) Then
            StateSRG20mAKorr2.Text = "OK"
            StateSRG20mAKorr2.ForeColor = Color.Blue
        Else
            StateSRG20mAKorr2.Text = "Error"
            StateSRG20mAKorr2.ForeColor = Color.Red
            Beep()
        End If
    End Sub

    Private Sub SetEISTCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetEISTCall.Click
        ' Same round-trip as SetIstCall_Click, here for parameter 289.
        If SetOneParameter(289, Main.ConvFormToParam(fmPID20mAKorr2.Text * 100)) = IRDAOK Then
            StatePID20mAKorr2.Text = "OK"
            StatePID20mAKorr2.ForeColor = Color.Blue
        Else
            StatePID20mAKorr2.Text = "Error"
            StatePID20mAKorr2.ForeColor = Color.Red
            Beep()
        End If
    End Sub

    Private Sub fmDrehmoKalibRechts_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fmDrehmoKalibRechts.ValueChanged
        ' Mirrors the value onto the track bar in hundredths, so 1.25 sets 125; a product outside
        ' the track bar's range raises an exception.
        TrackBar2.Value = fmDrehmoKalibRechts.Value * 100
    End Sub

End Class
