' Handles part of the wizard form: it keeps two configuration codes in step with their checkboxes
' and dropdown, writes them to the device, and polls the device connection on a timer. Each
' checkbox, dropdown-close or key-up handler rebuilds a code only while SmartCodeUpdate is zero,
' so code that sets the controls itself can hold the rebuild off by making it nonzero. The Set
' button rebuilds both codes before sending them as parameters 131 and 130. The timer is a state
' machine kept in fmTimerStatus.Text that moves through "", "checkKomm", "checkSwitch" and "OK",
' and shows progress through four checkmark controls and a firmware text label.
Partial Public Class Wizzard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every hardware checkbox shares HWConfigCBchange, so adding a checkbox to this code needs
    ''' only one more handler of this shape.
    ''' </summary>
    Private Sub fmHWConfcb13_CheckedChanged(sender As Object, e As EventArgs) Handles fmHWConfcb13.CheckedChanged
        If SmartCodeUpdate = 0 Then HWConfigCBchange()
    End Sub
    Private Sub fmHWConfcb14_CheckedChanged(sender As Object, e As EventArgs) Handles fmHWConfcb14.CheckedChanged
        If SmartCodeUpdate = 0 Then HWConfigCBchange()
    End Sub
    Private Sub fmHWConfcb15_CheckedChanged(sender As Object, e As EventArgs) Handles fmHWConfcb15.CheckedChanged
        If SmartCodeUpdate = 0 Then HWConfigCBchange()
    End Sub
    Private Sub fmHWConfcb16_CheckedChanged(sender As Object, e As EventArgs) Handles fmHWConfcb16.CheckedChanged
        If SmartCodeUpdate = 0 Then HWConfigCBchange()
    End Sub
    ''' <summary>
    ''' Every basis checkbox shares BasisConfCBchange, so the basis code is always rebuilt from the
    ''' full set of controls, never patched bit by bit.
    ''' </summary>
    Private Sub fmBasisConfcb01_CheckedChanged(sender As Object, e As EventArgs) Handles fmBasisConfcb01.CheckedChanged
        If SmartCodeUpdate = 0 Then BasisConfCBchange()
    End Sub
    Private Sub fmBasisConfcb02_CheckedChanged(sender As Object, e As EventArgs) Handles fmBasisConfcb02.CheckedChanged
        If SmartCodeUpdate = 0 Then BasisConfCBchange()
    End Sub
    Private Sub fmBasisConfcb03_CheckedChanged(sender As Object, e As EventArgs) Handles fmBasisConfcb03.CheckedChanged
        If SmartCodeUpdate = 0 Then BasisConfCBchange()
    End Sub
    Private Sub fmBasisConfcb04_CheckedChanged(sender As Object, e As EventArgs) Handles fmBasisConfcb04.CheckedChanged
        If SmartCodeUpdate = 0 Then BasisConfCBchange()
    End Sub
    Private Sub fmBasisConfcb05_CheckedChanged(sender As Object, e As EventArgs) Handles fmBasisConfcb05.CheckedChanged
        If SmartCodeUpdate = 0 Then BasisConfCBchange()
    End Sub
    Private Sub fmBasisConfcb06_CheckedChanged(sender As Object, e As EventArgs) Handles fmBasisConfcb06.CheckedChanged
        If SmartCodeUpdate = 0 Then BasisConfCBchange()
    End Sub
    Private Sub fmBasisConfcb07_CheckedChanged(sender As Object, e As EventArgs) Handles fmBasisConfcb07.CheckedChanged
        If SmartCodeUpdate = 0 Then BasisConfCBchange()
    End Sub
    Private Sub fmBasisConfcb08_CheckedChanged(sender As Object, e As EventArgs) Handles fmBasisConfcb08.CheckedChanged
        If SmartCodeUpdate = 0 Then BasisConfCBchange()
    End Sub
    Private Sub fmBasisConfcb12_CheckedChanged(sender As Object, e As EventArgs) Handles fmBasisConfcb12.CheckedChanged
        If SmartCodeUpdate = 0 Then BasisConfCBchange()
    End Sub
    Private Sub fmBasisConfcb13_CheckedChanged(sender As Object, e As EventArgs) Handles fmBasisConfcb13.CheckedChanged
        If SmartCodeUpdate = 0 Then BasisConfCBchange()
    End Sub
    Private Sub fmBasisConfcb14_CheckedChanged(sender As Object, e As EventArgs) Handles fmBasisConfcb14.CheckedChanged
        If SmartCodeUpdate = 0 Then BasisConfCBchange()
    End Sub
    Private Sub fmBasisConfcb15_CheckedChanged(sender As Object, e As EventArgs) Handles fmBasisConfcb15.CheckedChanged
        If SmartCodeUpdate = 0 Then BasisConfCBchange()
    End Sub
    Private Sub fmBasisConfcb16_CheckedChanged(sender As Object, e As EventArgs) Handles fmBasisConfcb16.CheckedChanged
        If SmartCodeUpdate = 0 Then BasisConfCBchange()
    End Sub
    Private Sub SetConfigCode_Click(sender As Object, e As EventArgs) Handles SetConfigCode.Click
        ' Both codes are rebuilt first, so the values sent match the controls even if
        ' SmartCodeUpdate held back earlier updates.
        HWConfigCBchange()
        BasisConfCBchange()
        ' AndAlso skips writing parameter 130 when writing 131 fails, and either failure shows
        ' "Error" in red and beeps.
        If (SetOneParameter(131, CInt(fmHWConfig.Value)) = IRDAOK) AndAlso (SetOneParameter(130, CInt(fmBasisConf.Value)) = IRDAOK) Then
            StateConfigCode.Text = "OK"
            StateConfigCode.ForeColor = Color.Blue
        Else
            StateConfigCode.Text = "Error"
            StateConfigCode.ForeColor = Color.Red
            Beep()
        End If
    End Sub
    ''' <summary>
    ''' Closing the dropdown and releasing a key in it both trigger a rebuild, so a choice counts
    ''' whether made with the mouse or the keyboard.
    ''' </summary>
    Private Sub fmBasisConfdb_DropDownClosed(sender As Object, e As EventArgs) Handles fmBasisConfdb.DropDownClosed
        If SmartCodeUpdate = 0 Then BasisConfCBchange()
    End Sub

    Private Sub fmBasisConfdb_KeyUp(sender As Object, e As KeyEventArgs) Handles fmBasisConfdb.KeyUp
        If SmartCodeUpdate = 0 Then BasisConfCBchange()
    End Sub
    ''' <summary>
    ''' Several If blocks follow in a row rather than ElseIf, so a state set by one block is acted
    ''' on by the next in the same tick; a good connection can go from "" through to "OK" in a
    ''' single tick.
    ''' </summary>
    Private Sub Timer_Work_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_Work.Tick
        Dim w As Int32

        fmDLLVersion.Text = SMARTTOOL.Main.IRDADLLVersion
        ' An empty status means the port is not yet open.
        If fmTimerStatus.Text = "" Then
            Dim r As Int32
            r = SMARTTOOL.Main.ComPortOpen(fmMyCom.Text, ShortID, LongID)
            If r <> IRDAOK Then
                ' Code 10011 lights only the first checkmark, and any other failure clears all
                ' four; the status stays empty either way, so the next tick tries to open the port
                ' again.
                If r = "10011" Then
                    fmMaxautoWizzardOK1.Visible = True
                    fmMaxautoWizzardOK2.Visible = False
                    fmMaxautoWizzardOK3.Visible = False
                    fmMaxautoWizzardOK4.Visible = False
                    lbMaxautoWizzardText5.Text = ""
                ElseIf r = "10011" Then
                    fmMaxautoWizzardOK1.Visible = True
                    fmMaxautoWizzardOK2.Visible = True
                    fmMaxautoWizzardOK3.Visible = False
                    fmMaxautoWizzardOK4.Visible = False
                    lbMaxautoWizzardText5.Text = ""
                Else
                    fmMaxautoWizzardOK1.Visible = False
                    fmMaxautoWizzardOK2.Visible = False
                    fmMaxautoWizzardOK3.Visible = False
                    fmMaxautoWizzardOK4.Visible = False
                    lbMaxautoWizzardText5.Text = ""
                End If
            Else
                ' A successful open moves the state on and lights the first two checkmarks.
                fmTimerStatus.Text = "checkKomm"
                fmMaxautoWizzardOK1.Visible = True
                fmMaxautoWizzardOK2.Visible = True
                fmMaxautoWizzardOK3.Visible = False
                fmMaxautoWizzardOK4.Visible = False
                lbMaxautoWizzardText5.Text = ""
            End If
        End If
        If fmTimerStatus.Text = "checkKomm" Then
            ' If the full ID cannot be read, the port is closed and reopened and the state stays
            ' "checkKomm" for a retry on the next tick.
            If SMARTTOOL.Main.IRDAGetFullID(ShortID, LongID) <> IRDAOK Then
                fmMaxautoWizzardOK3.Visible = False
                lbMaxautoWizzardText5.Text = ""
                SMARTTOOL.Main.IRDAComPortClose()
                SMARTTOOL.Main.IRDAOpenPort(fmMyCom.Text)
            ElseIf SMARTTOOL.Main.IRDASetID(ShortID) <> IRDAOK Then
                fmMaxautoWizzardOK3.Visible = False
                lbMaxautoWizzardText5.Text = ""
            ElseIf SMARTTOOL.Main.IRDAReadValue(24, w) <> IRDAOK Then
                ' A failed read here does not retry; it goes to COMERROR instead.
                GoTo COMERROR
            Else
                lbMaxautoWizzardText5.Text = lbMaxautoWizzardText5.Text & vbNewLine & "Firmware: " & SMARTTOOL.Main.FirmwareToString(w)
                fmTimerStatus.Text = "checkSwitch"
                fmMaxautoWizzardOK3.Visible = True
            End If
        End If
        If fmTimerStatus.Text = "checkSwitch" Then
            If SMARTTOOL.Main.IRDAReadValue(19, w) <> IRDAOK Then
                fmTimerStatus.Text = "checkKomm"
                fmMaxautoWizzardOK4.Visible = False
            ElseIf Int(w / 256) = 3 Then
                fmTimerStatus.Text = "OK"
                fmMaxautoWizzardOK4.Visible = True
            Else
                fmMaxautoWizzardOK4.Visible = False
            End If
        End If
        ' In the "OK" state value 19 is still polled each tick, so a read error falls back to
        ' "checkKomm" and a high byte other than 3 falls back to "checkSwitch".
        If fmTimerStatus.Text = "OK" Then
            If SMARTTOOL.Main.IRDAReadValue(19, w) <> IRDAOK Then
                fmTimerStatus.Text = "checkKomm"
                fmMaxautoWizzardOK4.Visible = False
            ElseIf Int(w / 256) <> 3 Then
                fmTimerStatus.Text = "checkSwitch"
                fmMaxautoWizzardOK4.Visible = False
            End If
        End If
        Exit Sub
' Reached only from the failed firmware read; it sets TimerType to 0, hides lbAbort and beeps, and
' fmTimerStatus is left unchanged.
COMERROR:
        TimerType = 0
        lbAbort.Visible = False
        Beep()
    End Sub

End Class
