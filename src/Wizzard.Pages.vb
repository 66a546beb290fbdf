' Drives a multi-page setup wizard that writes numbered parameters to a device through Main's IRDA
' routines and shows each result on the page. Buttons only change the selected tab, and
' TabControl1_SelectedIndexChanged does the per-page work: it stops WizzardTimer1, switches the 20
' mA output mode through Set20mAOut, fills the version table once, and calls IRDAGotoMenu for some
' pages. Each Set button converts its control value, sends it through SetOneParameter, and shows
' OK in blue or Error in red with a beep. How the smartcode is written depends on the firmware
' version read as value 24: older firmware gets the low and high codes directly, and newer
' firmware gets three codes built by Main.SmartcodeNew. Wizzard_Load must run first, because it
' resets openWizzard, fills the combo boxes in a required order, labels the check boxes and opens
' the COM port.
Partial Public Class Wizzard
    Inherits Form

    ''' <summary>
    ''' Reduces Main.IRDASetParameter to IRDAOK or IRDAFailed, so any non-OK code from the device
    ''' becomes IRDAFailed. Callers often pass TextBox text, which Visual Basic converts to Integer
    ''' implicitly, so non-numeric text raises an exception instead of returning IRDAFailed.
    ''' </summary>
    Private Function SetOneParameter(ParameterNo As Integer, ParameterValue As Integer) As Integer

        If Main.IRDASetParameter(ParameterNo, ParameterValue) = IRDAOK Then
            Return IRDAOK
        End If

        Return IRDAFailed
    End Function

    ''' <summary>
    ''' Copies a device value into a parameter by reading value ValueNo into ValueValue and then
    ''' writing it as parameter ParameterNo. ValueValue holds the read result even when the write
    ''' fails, and the result does not depend on whether WizzardTimer1 is running.
    ''' </summary>
    Private Function SetOneValue(ValueNo As Integer, ParameterNo As Integer, ByRef ValueValue As Integer) As Integer

        If WizzardTimer1.Enabled = False Then
            If Main.IRDAReadValue(ValueNo, ValueValue) = IRDAOK Then
                If Main.IRDASetParameter(ParameterNo, ValueValue) = IRDAOK Then
                    Return IRDAOK
                End If
                Return IRDAFailed
            End If
            Return IRDAFailed
        End If

        If Main.IRDAReadValue(ValueNo, ValueValue) = IRDAOK Then
            If Main.IRDASetParameter(ParameterNo, ValueValue) = IRDAOK Then
                Return IRDAOK
            End If
            Return IRDAFailed
        End If

        Return IRDAFailed
    End Function

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        ' Scales the track bar by 100 for display, so a position of 125 shows as 1.25 and the
        ' default of 100 set in Load corresponds to 1.00.
        fmDrehmoKalibLinks.Text = (TrackBar1.Value / 100)
    End Sub
    Private Sub TrackBar2_Scroll(sender As Object, e As EventArgs) Handles TrackBar2.Scroll
        fmDrehmoKalibRechts.Text = (TrackBar2.Value / 100)
    End Sub
    Private Sub fmDrehmoKalibLinks_ValueChanged(sender As Object, e As EventArgs) Handles fmDrehmoKalibLinks.ValueChanged
        ' Sets the track bar back from the edited value with the same factor, 1.25 giving 125. A
        ' value outside the track bar's Minimum..Maximum raises ArgumentOutOfRangeException. A
        ' programmatic Value change does not raise Scroll, so the two handlers do not call each
        ' other in a loop.
        TrackBar1.Value = fmDrehmoKalibLinks.Value * 100
    End Sub

    Private Sub SetDELCal_Click(sender As Object, e As EventArgs) Handles SetDELCal.Click
        ' Sends the factor times 100 as an integer, so "1.25" is written as 125. Visual Basic's
        ' Double-to-Integer conversion rounds half to even, which means a third decimal place is
        ' rounded away.
        If SetOneParameter(138, CDbl(fmDrehmoKalibLinks.Text) * 100) = IRDAOK Then
            StateDrehmoKalibLinks.Text = "OK"
            StateDrehmoKalibLinks.ForeColor = System.Drawing.Color.Blue
        Else
            StateDrehmoKalibLinks.Text = "Error"
            StateDrehmoKalibLinks.ForeColor = System.Drawing.Color.Red
            Beep()
        End If
    End Sub
    Private Sub SetDERCal_Click(sender As Object, e As EventArgs) Handles SetDERCal.Click
        ' Mirrors SetDELCal_Click for the right side, using parameter 139 and the right-hand
        ' controls.
        If SetOneParameter(139, CDbl(fmDrehmoKalibRechts.Text) * 100) = IRDAOK Then
            StateDrehmoKalibRechts.Text = "OK"
            StateDrehmoKalibRechts.ForeColor = System.Drawing.Color.Blue
        Else
            StateDrehmoKalibRechts.Text = "Error"
            StateDrehmoKalibRechts.ForeColor = System.Drawing.Color.Red
            Beep()
        End If
    End Sub
    Private Sub SetT_Click(sender As Object, e As EventArgs) Handles SetT.Click
        ' AndAlso sends parameters 15, 2 and 3 in that order and stops at the first failure, so a
        ' failed write leaves the later ones unsent while the earlier ones stay on the device.
        If (SetOneParameter(15, fmLimitM.Text) = IRDAOK) AndAlso (SetOneParameter(2, fmMaxMAuf.Text) = IRDAOK) AndAlso (SetOneParameter(3, fmMaxMZu.Text) = IRDAOK) Then
            StateTorque.Text = "OK"
            StateTorque.ForeColor = System.Drawing.Color.Blue
        Else
            StateTorque.Text = "Error"
            StateTorque.ForeColor = System.Drawing.Color.Red
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Each ButtonN handler only selects a tab. The page-specific work runs in
    ''' TabControl1_SelectedIndexChanged, which the selection change raises. Some targets are
    ''' shared: Button11 and Button14 both lead to TabPage15.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TabControl1.SelectedTab = TabPage2
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TabControl1.SelectedTab = TabPage3
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TabControl1.SelectedTab = TabPage4
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        TabControl1.SelectedTab = TabPage2
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        TabControl1.SelectedTab = TabPage5
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        TabControl1.SelectedTab = TabPage3
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        TabControl1.SelectedTab = TabPage6
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        TabControl1.SelectedTab = TabPage4
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        TabControl1.SelectedTab = TabPage15
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        TabControl1.SelectedTab = TabPage5
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        TabControl1.SelectedTab = TabPage8
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        TabControl1.SelectedTab = TabPage15
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        TabControl1.SelectedTab = TabPage9
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        TabControl1.SelectedTab = TabPage7
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        TabControl1.SelectedTab = TabPage10
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        TabControl1.SelectedTab = TabPage8
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        TabControl1.SelectedTab = TabPage11
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        TabControl1.SelectedTab = TabPage9
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        TabControl1.SelectedTab = TabPage12
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        TabControl1.SelectedTab = TabPage10
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        TabControl1.SelectedTab = TabPage14
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        TabControl1.SelectedTab = TabPage12
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        TabControl1.SelectedTab = TabPage13
    End Sub

    ''' <summary>
    ''' Runs on every tab switch, including those made by the wizard buttons.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Stops any timer run started by AutoSollCal_Click as soon as the user leaves or changes
        ' the page.
        WizzardTimer1.Enabled = False
        If (AutoISTCall.Checked = True) Then Call Set20mAOut()

        Select Case TabControl1.SelectedTab.Name
            Case "TabPage1"
            Case "TabPage2"
                ' openWizzard is shared with the TabPage12 case and reset only in Wizzard_Load, so
                ' the table is filled on the first visit to either page and never again while the
                ' form stays open.
                If openWizzard = 0 Then
                    openWizzard = 1
                    For i = 1 To 100
                        ' For each used entry i, finds the k whose VerValID equals the numeric
                        ' value of VerStd(i) and writes that text into control "fmVerP" plus
                        ' VerID. For example, VerID(3)=7, VerStd(3)="2" and VerValID(3,5)=2 put
                        ' VerValBez(3,5) into fmVerP7. When several k match, the last one wins.
                        ' Every non-zero VerID needs a matching control on fmTable1.
                        If Main.VerID(i) <> 0 Then
                            For k = 1 To 100
                                If Main.VerValID(i, k) = Val(Main.VerStd(i)) Then fmTable1.Controls.Item("fmVerP" + Main.VerID(i).ToString).Text = Main.VerValBez(i, k)
                            Next
                        End If
                    Next
                End If
            Case "TabPage3"
            Case "TabPage4"
                ' Entering TabPage4 sends IRDAGotoMenu "S4" and entering TabPage5 sends "S2". This
                ' happens on every entry, whether the tab was reached by button or by clicking the
                ' tab itself.
                Call IRDAGotoMenu("S4")
            Case "TabPage5"
                Call IRDAGotoMenu("S2")
            Case "TabPage6"
            Case "TabPage7"
            Case "TabPage8"
                If (AutoISTCall.Checked = False) Then Call Set20mAOut()
            Case "TabPage9"
                ' Resets the width of Panel2 to zero on entry, the same starting width
                ' AutoSollCal_Click sets before it enables the timer.
                Panel2.Width = 0
            Case "TabPage10"
            Case "TabPage11"
            Case "TabPage12"
                If openWizzard = 0 Then
                    openWizzard = 1
                    For i = 1 To 100
                        If Main.VerID(i) <> 0 Then
                            For k = 1 To 100
                                If Main.VerValID(i, k) = Val(Main.VerStd(i)) Then fmTable1.Controls.Item("fmVerP" + Main.VerID(i).ToString).Text = Main.VerValBez(i, k)
                            Next
                        End If
                    Next
                End If
            Case "TabPage13"
            Case "TabPage14"
                ' Entering TabPage14 resets Panel4 to zero width and hides lbAbort.
                Panel4.Width = 0
                lbAbort.Visible = False
        End Select
    End Sub

    Private Sub lbCalibGMR_Click(sender As Object, e As EventArgs) Handles lbCalibGMR.Click
        ' Sends Main.IRDACommandSetSplitted with both arguments zero and does not check or show a
        ' result.
        Call Main.IRDACommandSetSplitted(0, 0)
    End Sub

    Private Sub SetSmartcode_Click(sender As Object, e As EventArgs) Handles SetSmartcode.Click
        Dim SC As Integer
        Dim SCR As Integer
        Dim SCL As Integer

        SmartcodeValuechange()

        FirmwareVersion = 0
        ' FirmwareVersion is cleared before the read, and a failed read goes straight to the error
        ' display without sending anything.
        If Main.IRDAReadValue(24, FirmwareVersion) = IRDAOK Then
            If FirmwareVersion < Main.Firmware_Smartcodes Then
                'Setzen der Smartcode Steuerung
                If SetOneParameter(98, fmSmartcodeLow.Text) = IRDAOK Then
                    If SetOneParameter(99, fmSmartcodeHigh.Text) = IRDAOK Then
                    Else
                        GoTo Err1
                    End If
                Else
                    GoTo Err1
                End If
            Else
                ' Newer firmware gets three codes built by Main.SmartcodeNew from the smartcode
                ' and electronics fields. They are shown in hex before any write, so "1234 A B"
                ' means SC=4660, SCL=10 and SCR=11, even if a later write fails.
                Call Main.SmartcodeNew(fmSmartcodeLow.Text, fmSmartcodeHigh.Text, fmElCodeL.Text, fmElCodeH.Text, fmElSerie1.Text, fmElSerie2.Text, fmElSerie3.Text, fmElSerie4.Text, SC, SCL, SCR)
                fmSmartcode.Text = Hex(SC) + " " + Hex(SCL) + " " + Hex(SCR)
                'Setzen der Smartcode Steuerung
                If SetOneParameter(97, SC) = IRDAOK Then
                    If SetOneParameter(98, SCL) = IRDAOK Then
                        If SetOneParameter(99, SCR) = IRDAOK Then
                        Else
                            GoTo Err1
                        End If
                    Else
                        GoTo Err1
                    End If
                Else
                    GoTo Err1
                End If
            End If

            'SMC 0x0001 Freigabe Analogausgang
            If fmcb01.Checked Then
                If SetOneParameter(162, 1) = IRDAOK Then
                Else
                    GoTo Err1
                End If
            Else
                If SetOneParameter(162, 0) = IRDAOK Then
                Else
                    GoTo Err1
                End If
            End If
            'SMC 0x0004 Freigabe Relais2
            If fmcb03.Checked Then
                If SetOneParameter(276, 1) = IRDAOK Then
                Else
                    GoTo Err1
                End If
            Else
                If SetOneParameter(276, 0) = IRDAOK Then
                Else
                    GoTo Err1
                End If
            End If
            'SMC 0x0200 oder 0x0400 Freigabe Modbus
            If fmcb10.Checked Or fmcb11.Checked Then
                If SetOneParameter(140, 2) = IRDAOK Then
                Else
                    GoTo Err1
                End If
            Else
                If SetOneParameter(140, 0) = IRDAOK Then
                Else
                    GoTo Err1
                End If
            End If

            StateSmartcode.Text = "OK"
            StateSmartcode.ForeColor = System.Drawing.Color.Blue
            Call SmartcodeValuechange()
        Else
Err1:
            ' Err1 is reached both by GoTo from a failed write and by falling into this Else when
            ' the firmware version cannot be read.
            StateSmartcode.Text = "Error"
            StateSmartcode.ForeColor = System.Drawing.Color.Red
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Toggles between two modes, using AutoISTCall as the state. When it is cleared, the routine
    ''' sets a fixed smartcode and analog output values and then checks the box. When it is checked,
    ''' it writes different analog values, reapplies the user's smartcode and enable flags, and
    ''' clears the box. The box changes only on full success, so after an error the next call
    ''' retries the same direction.
    ''' </summary>
    Private Sub Set20mAOut()
        Dim SC As Integer
        Dim SCR As Integer
        Dim SCL As Integer

        If (AutoISTCall.Checked = False) Then
            FirmwareVersion = 0
            If Main.IRDAReadValue(24, FirmwareVersion) = IRDAOK Then
                If FirmwareVersion < Main.Firmware_Smartcodes Then
                    'Setzen der Smartcode Steuerung
                    If SetOneParameter(98, 3) = IRDAOK Then
                        If SetOneParameter(99, 0) = IRDAOK Then
                        Else
                            GoTo Err2
                        End If
                    Else
                        GoTo Err2
                    End If
                Else
                    ' Newer firmware builds the three codes from the fixed pair 3 and 0 plus the
                    ' electronics fields. Unlike the other paths, fmSmartcode is updated only
                    ' after all three writes succeed.
                    Call Main.SmartcodeNew(3, 0, fmElCodeL.Text, fmElCodeH.Text, fmElSerie1.Text, fmElSerie2.Text, fmElSerie3.Text, fmElSerie4.Text, SC, SCL, SCR)
                    'Setzen der Smartcode Steuerung
                    If SetOneParameter(97, SC) = IRDAOK Then
                        If SetOneParameter(98, SCL) = IRDAOK Then
                            If SetOneParameter(99, SCR) = IRDAOK Then
                            Else
                                GoTo Err2
                            End If
                        Else
                            GoTo Err2
                        End If
                    Else
                        GoTo Err2
                    End If
                    fmSmartcode.Text = Hex(SC) + " " + Hex(SCL) + " " + Hex(SCR)
                End If

                'Setzen der Werte die durch den Kalibrierungszyklus verändert wurden falls autocall kein Häkchen hat
                'SMC 0x0001 Freigabe Analogausgang
                If SetOneParameter(162, 1) = IRDAOK Then
                Else
                    GoTo Err2
                End If
                'Setzen der Daten für den Analogausgang
                If SetOneParameter(160, 2000) = IRDAOK Then
                Else
                    GoTo Err2
                End If
                If SetOneParameter(161, 2000) = IRDAOK Then
                Else
                    GoTo Err2
                End If
                AutoISTCall.Checked = True
            Else
                GoTo Err2
            End If
        Else
            'SMC 0x0001 Freigabe Analogausgang
            If SetOneParameter(162, 1) = IRDAOK Then
            Else
                GoTo Err2
            End If
            'Setzen der Daten für den Analogausgang
            If SetOneParameter(160, 400) = IRDAOK Then
            Else
                GoTo Err2
            End If
            If SetOneParameter(161, 2000) = IRDAOK Then
            Else
                GoTo Err2
            End If

            Call SmartcodeValuechange()

            FirmwareVersion = 0
            If Main.IRDAReadValue(24, FirmwareVersion) = IRDAOK Then
                If FirmwareVersion < Main.Firmware_Smartcodes Then
                    'Setzen der Smartcode Steuerung
                    If SetOneParameter(98, fmSmartcodeLow.Text) = IRDAOK Then
                        If SetOneParameter(99, fmSmartcodeHigh.Text) = IRDAOK Then
                        Else
                            GoTo Err2
                        End If
                    Else
                        GoTo Err2
                    End If
                Else
                    Call Main.SmartcodeNew(fmSmartcodeLow.Text, fmSmartcodeHigh.Text, fmElCodeL.Text, fmElCodeH.Text, fmElSerie1.Text, fmElSerie2.Text, fmElSerie3.Text, fmElSerie4.Text, SC, SCL, SCR)
                    fmSmartcode.Text = Hex(SC) + " " + Hex(SCL) + " " + Hex(SCR)
                    'Setzen der Smartcode Steuerung
                    If SetOneParameter(97, SC) = IRDAOK Then
                        If SetOneParameter(98, SCL) = IRDAOK Then
                            If SetOneParameter(99, SCR) = IRDAOK Then
                            Else
                                GoTo Err2
                            End If
                        Else
                            GoTo Err2
                        End If
                    Else
                        GoTo Err2
                    End If
                End If


                'SMC 0x0001 Freigabe Analogausgang
                If fmcb01.Checked Then
                    If SetOneParameter(162, 1) = IRDAOK Then
                    Else
                        GoTo Err2
                    End If
                Else
                    If SetOneParameter(162, 0) = IRDAOK Then
                    Else
                        GoTo Err2
                    End If
                End If
                'SMC 0x0004 Freigabe Relais2
                If fmcb03.Checked Then
                    If SetOneParameter(276, 1) = IRDAOK Then
                    Else
                        GoTo Err2
                    End If
                Else
                    If SetOneParameter(276, 0) = IRDAOK Then
                    Else
                        GoTo Err2
                    End If
                End If
                'SMC 0x0200 oder 0x0400 Freigabe Modbus
                If fmcb10.Checked Or fmcb11.Checked Then
                    If SetOneParameter(140, 2) = IRDAOK Then
                    Else
                        GoTo Err2
                    End If
                Else
                    If SetOneParameter(140, 0) = IRDAOK Then
                    Else
                        GoTo Err2
                    End If
                End If

                AutoISTCall.Checked = False
            Else
                GoTo Err2
            End If
        End If
        ' Both modes report success with the same text, so the label does not show which direction
        ' was applied.
        StateOut20mAKorr2Set.Text = "Output set to 20mA OK"
        StateOut20mAKorr2Set.ForeColor = System.Drawing.Color.Blue
        Exit Sub

' Err2 sets the label to Error, does not beep, and shows a message box. AutoISTCall keeps its old
' state.
Err2:
        StateOut20mAKorr2Set.Text = "Error"
        StateOut20mAKorr2Set.ForeColor = System.Drawing.Color.Red
        MsgBox("Error nich alle Parameter wurden gesetzt")
    End Sub

    ''' <summary>
    ''' Binds four language names read from the resources, with device values 0 to 3. Binding
    ''' through DisplayMember "Name" and ValueMember "Value" requires Parameter to expose properties
    ''' with those names. SelectedValue then returns the number that SetLanguage_Click sends.
    ''' </summary>
    Private Sub FillItemsLanguage(ByVal cmb As ComboBox)
        Dim items As New ArrayList()
        Dim RM As Resources.ResourceManager
        RM = New Resources.ResourceManager(GetType(Dictionary))

        items.Add(New Parameter(RM.GetString("Language0"), 0))
        items.Add(New Parameter(RM.GetString("Language1"), 1))
        items.Add(New Parameter(RM.GetString("Language2"), 2))
        items.Add(New Parameter(RM.GetString("Language3"), 3))

        cmb.DataSource = items
        cmb.DisplayMember = "Name"
        cmb.ValueMember = "Value"
    End Sub
    Private Sub FillItemsProjekt(ByVal cmb As ComboBox)
        Dim items As New ArrayList()
        Dim k As Integer


        k = 0
        ' Column 0 of PN holds the project names and the first empty entry ends the list. Nothing
        ' also stops it, since Visual Basic treats Nothing as equal to "". Each item's Value
        ' equals its row, which lets FillItemsProjektSub use fmProjekt.SelectedIndex as the PN
        ' row.
        While PN(k, 0) <> ""
            items.Add(New Parameter(PN(k, 0), k))
            k = k + 1
        End While

        cmb.DataSource = items
        cmb.DisplayMember = "Name"
        cmb.ValueMember = "Value"
    End Sub

    Private Sub FillItemsProjektSub(ByVal cmb As ComboBox)
        Dim items As New ArrayList()
        Dim k As Integer


        ' Sub-entries start at column 1 of the selected project's row, so a project with entries
        ' in columns 1 and 2 yields values 1 and 2. fmProjekt must already be filled and have a
        ' selection, because a SelectedIndex of -1 is not a valid PN row.
        k = 1
        While PN(fmProjekt.SelectedIndex, k) <> ""
            items.Add(New Parameter(PN(fmProjekt.SelectedIndex, k), k))
            k = k + 1
        End While

        cmb.DataSource = items
        cmb.DisplayMember = "Name"
        cmb.ValueMember = "Value"
    End Sub

    Private Sub FillItemsBasisConf(ByVal cmb As ComboBox)
        Dim items As New ArrayList()
        Dim RM As Resources.ResourceManager
        RM = New Resources.ResourceManager(GetType(Dictionary))

        ' Each value is the hex number in its resource key: 0x0100=256, 0x0200=512, 0x0300=768 and
        ' 0x0400=1024.
        items.Add(New Parameter(RM.GetString("BasisConf0x0000"), 0))
        items.Add(New Parameter(RM.GetString("BasisConf0x0100"), 256))
        items.Add(New Parameter(RM.GetString("BasisConf0x0200"), 512))
        items.Add(New Parameter(RM.GetString("BasisConf0x0300"), 768))
        items.Add(New Parameter(RM.GetString("BasisConf0x0400"), 1024))

        cmb.DataSource = items
        cmb.DisplayMember = "Name"
        cmb.ValueMember = "Value"

    End Sub

    Private Sub Wizzard_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim RM As Resources.ResourceManager
        RM = New Resources.ResourceManager(GetType(Dictionary))

        ' Resetting openWizzard lets the version table fill again on the first visit to TabPage2
        ' or TabPage12 after each load.
        openWizzard = 0

        ' The order matters: SetPN fills PN before FillItemsProjekt reads it, and binding
        ' fmProjekt selects its first row before FillItemsProjektSub uses that index.
        Call SetPN()
        Call FillItemsLanguage(fmSprache)
        Call FillItemsProjekt(fmProjekt)
        Call FillItemsProjektSub(fmProjektSub)
        Call FillItemsBasisConf(fmBasisConfdb)
        Call FillItemsTable1()
        Call Smart.FillItemsFabNrCode(fmFabNrCode)
        Call Smart.FillItemsFabNrCode(fmElFabNrCode)

        ' Selects the entry with device value 1, which is the item built from "Language1", not the
        ' second position by accident.
        fmSprache.SelectedValue = 1
        fmBasisConfdb.SelectedValue = 0

        ' Starts both track bars at 100, which is 1.00 by the /100 scale. The Scroll handlers do
        ' not run for this, so the factor text boxes keep their designer values.
        TrackBar1.Value = 100
        TrackBar2.Value = 100

        ' Check box fmcbNN is labelled with the resource key for bit 2^(NN-1), so fmcb10 gets
        ' "Smartcode0x0200", which matches the Modbus test in SetSmartcode_Click.
        fmcb01.Text = RM.GetString("Smartcode0x0001")
        fmcb02.Text = RM.GetString("Smartcode0x0002")
        fmcb03.Text = RM.GetString("Smartcode0x0004")
        fmcb04.Text = RM.GetString("Smartcode0x0008")
        fmcb05.Text = RM.GetString("Smartcode0x0010")
        fmcb06.Text = RM.GetString("Smartcode0x0020")
        fmcb07.Text = RM.GetString("Smartcode0x0040")
        fmcb08.Text = RM.GetString("Smartcode0x0080")
        fmcb09.Text = RM.GetString("Smartcode0x0100")
        fmcb10.Text = RM.GetString("Smartcode0x0200")
        fmcb11.Text = RM.GetString("Smartcode0x0400")
        fmcb12.Text = RM.GetString("Smartcode0x0800")
        fmcb13.Text = RM.GetString("Smartcode0x1000")
        fmcb14.Text = RM.GetString("Smartcode0x2000")
        fmcb15.Text = RM.GetString("Smartcode0x4000")
        fmcb16.Text = RM.GetString("Smartcode0x8000")

        fmHWConfcb01.Text = RM.GetString("HWConf0x0001")
        fmHWConfcb02.Text = RM.GetString("HWConf0x0002")
        fmHWConfcb03.Text = RM.GetString("HWConf0x0004")
        fmHWConfcb04.Text = RM.GetString("HWConf0x0008")
        fmHWConfcb05.Text = RM.GetString("HWConf0x0010")
        fmHWConfcb06.Text = RM.GetString("HWConf0x0020")
        fmHWConfcb07.Text = RM.GetString("HWConf0x0040")
        fmHWConfcb08.Text = RM.GetString("HWConf0x0080")
        fmHWConfcb09.Text = RM.GetString("HWConf0x0100")
        fmHWConfcb10.Text = RM.GetString("HWConf0x0200")
        fmHWConfcb11.Text = RM.GetString("HWConf0x0400")
        fmHWConfcb12.Text = RM.GetString("HWConf0x0800")
        fmHWConfcb13.Text = RM.GetString("HWConf0x1000")
        fmHWConfcb14.Text = RM.GetString("HWConf0x2000")
        fmHWConfcb15.Text = RM.GetString("HWConf0x4000")
        fmHWConfcb16.Text = RM.GetString("HWConf0x8000")


        ' fmBasisConfcb09 to fmBasisConfcb11 get no text here. The 0x0100 to 0x0400 keys name the
        ' entries of fmBasisConfdb instead.
        fmBasisConfcb01.Text = RM.GetString("BasisConf0x0001")
        fmBasisConfcb02.Text = RM.GetString("BasisConf0x0002")
        fmBasisConfcb03.Text = RM.GetString("BasisConf0x0004")
        fmBasisConfcb04.Text = RM.GetString("BasisConf0x0008")
        fmBasisConfcb05.Text = RM.GetString("BasisConf0x0010")
        fmBasisConfcb06.Text = RM.GetString("BasisConf0x0020")
        fmBasisConfcb07.Text = RM.GetString("BasisConf0x0040")
        fmBasisConfcb08.Text = RM.GetString("BasisConf0x0080")
        fmBasisConfcb12.Text = RM.GetString("BasisConf0x0800")
        fmBasisConfcb13.Text = RM.GetString("BasisConf0x1000")
        fmBasisConfcb14.Text = RM.GetString("BasisConf0x2000")
        fmBasisConfcb15.Text = RM.GetString("BasisConf0x4000")
        fmBasisConfcb16.Text = RM.GetString("BasisConf0x8000")

        'Open Terminal
        If Main.ComPortOpen(fmMyCom.Text, ShortID, LongID) <> IRDAOK Then
            MsgBox("Error opening IRDA")
        End If

    End Sub

    Private Sub SetLanguage_Click(sender As Object, e As EventArgs) Handles SetLanguage.Click
        ' SelectedValue is an Object holding the bound Integer from FillItemsLanguage, so it
        ' converts directly to the parameter value 0 to 3.
        If SetOneParameter(19, fmSprache.SelectedValue) = IRDAOK Then
            StateSprache.Text = "OK"
            StateSprache.ForeColor = System.Drawing.Color.Blue
        Else
            StateSprache.Text = "Error"
            StateSprache.ForeColor = System.Drawing.Color.Red
            Beep()
        End If
    End Sub

    Private Sub SetInfoZeile_Click(sender As Object, e As EventArgs) Handles SetInfoZeile.Click
        ' The info-line text is sent as an Integer parameter through implicit conversion, so it
        ' has to be numeric.
        If SetOneParameter(135, fmInfozeile.Text) = IRDAOK Then
            StateInfozeile.Text = "OK"
            StateInfozeile.ForeColor = System.Drawing.Color.Blue
        Else
            StateInfozeile.Text = "Error"
            StateInfozeile.ForeColor = System.Drawing.Color.Red
            Beep()
        End If
    End Sub

    Private Sub AutoSollCal_Click(sender As Object, e As EventArgs) Handles AutoSollCal.Click
        'Durchführen der automatischen Kalibrierung
        If Main.IRDASetParameter(277, 1000) = IRDAOK Then
            TimerType = 2
            TimerCount = 0
            Panel1.Visible = True
            Panel2.Visible = True
            Panel2.Width = 0
            WizzardTimer1.Enabled = True
            ' OK here reports only that parameter 277 was accepted, not the outcome of the
            ' timer-driven run that follows.
            StateSRG20mAKorr2.Text = "OK"
            StateSRG20mAKorr2.ForeColor = System.Drawing.Color.Blue
        Else
            StateSRG20mAKorr2.Text = "Error"
            StateSRG20mAKorr2.ForeColor = System.Drawing.Color.Red
            Beep()
        End If
    End Sub

End Class
