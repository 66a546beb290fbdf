' Writes identification parameters to a connected device through Main's IRDA calls, and keeps the
' Wizzard form's configuration controls consistent with each other. Click handlers select the
' device by its short ID, write numbered parameters from text fields, and show OK or Error in a
' status label. FillItemsTable1 builds labelled inputs from the Main.Ver* tables. The
' serial-number validation later finds those inputs by name and fills them from a parameter file.
' Two 16-bit values are mirrored into checkboxes and back, and the shared SmartCodeUpdate flag is
' set while values are pushed into checkboxes so that their change handlers do not write back
' mid-update.
Imports System.IO
Partial Public Class Wizzard
    Inherits System.Windows.Forms.Form

    Private Sub SetKKS_Click(sender As Object, e As EventArgs) Handles SetKKS.Click
        ' err stays -1 only if every write succeeds. A failure sets it to 0, but the remaining
        ' writes are still attempted, so some groups may be written and others not.
        Dim err As Integer = -1

        ' The KKS text is cut into six 3-character groups starting at positions 1, 4, 7, 10, 13
        ' and 16. Each group is converted by Main.ConvKKSFormToParam and written to parameters 90
        ' to 95 in turn, so for an 18-character code the sixth group is characters 16 to 18. A
        ' shorter text gives shorter or empty pieces for the late groups, since Mid returns what
        ' is left.
        If SetOneParameter(90, Main.ConvKKSFormToParam(Mid(fmKKS.Text, 1, 3))) <> IRDAOK Then err = 0
        If SetOneParameter(91, Main.ConvKKSFormToParam(Mid(fmKKS.Text, 4, 3))) <> IRDAOK Then err = 0
        If SetOneParameter(92, Main.ConvKKSFormToParam(Mid(fmKKS.Text, 7, 3))) <> IRDAOK Then err = 0
        If SetOneParameter(93, Main.ConvKKSFormToParam(Mid(fmKKS.Text, 10, 3))) <> IRDAOK Then err = 0
        If SetOneParameter(94, Main.ConvKKSFormToParam(Mid(fmKKS.Text, 13, 3))) <> IRDAOK Then err = 0
        If SetOneParameter(95, Main.ConvKKSFormToParam(Mid(fmKKS.Text, 16, 3))) <> IRDAOK Then err = 0


        If err = -1 Then
            StateKKS.Text = "OK"
            StateKKS.ForeColor = Color.Blue
        Else
            StateKKS.Text = "Error"
            StateKKS.ForeColor = Color.Red
            Beep()
        End If
    End Sub

    Private Sub fmProjekt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles fmProjekt.SelectedIndexChanged
        ' Refill the sub-project list whenever the selected project changes, so it matches the new
        ' selection.
        FillItemsProjektSub(fmProjektSub)
    End Sub

    Private Sub SetElSerie_Click(sender As Object, e As EventArgs) Handles SetElSerie.Click

        ' The device is addressed by the short ID read here. All four serial fields must then be
        ' filled, and any empty field or failing call ends at err.
        If Main.IRDAGetFullID(ShortID, LongID) = IRDAOK Then

            If Main.IRDASetID(ShortID) = IRDAOK Then
                If fmElSerie1.Text = "" Then GoTo err
                If fmElSerie2.Text = "" Then GoTo err
                If fmElSerie3.Text = "" Then GoTo err
                If fmElSerie4.Text = "" Then GoTo err

                ' Parameters 48, 49, 58 and 59 are written in that order, and the chain stops at
                ' the first failure. Values written before the failure stay on the device, and
                ' only a fully successful chain reaches the OK state and Exit Sub.
                If (Main.IRDASetParameter(48, fmElSerie1.Text) = IRDAOK) Then
                    If (Main.IRDASetParameter(49, fmElSerie2.Text) = IRDAOK) Then
                        If (Main.IRDASetParameter(58, fmElSerie3.Text) = IRDAOK) Then
                            If (Main.IRDASetParameter(59, fmElSerie4.Text) = IRDAOK) Then
                                StateElSerie.Text = "OK"
                                StateElSerie.ForeColor = Color.Blue
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            End If
        End If

' Reached by GoTo for an empty field, and by falling through whenever any ID or parameter call
' fails.
err:
        StateElSerie.Text = "Error"
        StateElSerie.ForeColor = Color.Red
        Beep()
    End Sub

    Private Sub SetElCode_Click(sender As Object, e As EventArgs) Handles SetElCode.Click
        ' Same pattern as SetElSerie_Click: read the ID, select the device, require both code
        ' fields, then write fmElCodeL to parameter 29 and fmElCodeH to parameter 30.
        If Main.IRDAGetFullID(ShortID, LongID) = IRDAOK Then
            If Main.IRDASetID(ShortID) = IRDAOK Then
                If fmElCodeL.Text = "" Then GoTo err
                If fmElCodeH.Text = "" Then GoTo err

                If (Main.IRDASetParameter(29, fmElCodeL.Text) = IRDAOK) Then
                    If (Main.IRDASetParameter(30, fmElCodeH.Text) = IRDAOK) Then

                        StateElCode.Text = "OK"
                        StateElCode.ForeColor = Color.Blue
                        Exit Sub
                    End If
                End If
            End If
        End If

err:
        StateElCode.Text = "Error"
        StateElCode.ForeColor = Color.Red
        Beep()
    End Sub

    ''' <summary>
    ''' Builds one label plus one input for each used slot of the Main.Ver* tables, covering slots 1
    ''' to 100, where a slot is used when its VerID is non-zero. Inputs are named "fmVerP" followed
    ''' by the slot's VerID, and fmSerialSMARTStart_Validated relies on that name to find them. A
    ''' VerType of 0 gives a TextBox, 1 gives a ComboBox, and any other type gets only the label.
    ''' </summary>
    Private Sub FillItemsTable1()
        Dim n As Integer
        Dim items As ArrayList
        Dim tb As TextBox
        Dim cb As ComboBox
        Dim lb As Label

        For n = 1 To 100

            If Not (Main.VerID(n) = 0) Then

                lb = New Label
                lb.Name = "lbVerP" & Main.VerID(n).ToString
                lb.Text = Main.VerBez(n)
                lb.Width = 200
                lb.Height = 18
                fmTable1.Controls.Add(lb)


                If Main.VerType(n) = 0 Then 'TextBox
                    tb = New TextBox
                    tb.Name = "fmVerP" & Main.VerID(n).ToString
                    tb.Text = ""
                    tb.Width = 200
                    lb.Height = 18
                    fmTable1.Controls.Add(tb)

                End If

                If Main.VerType(n) = 1 Then 'ComboBox
                    cb = New ComboBox
                    cb.Name = "fmVerP" & Main.VerID(n).ToString
                    cb.Width = 200
                    lb.Height = 18

                    ' Combo entries come from VerValBez and VerValID for slot n, skipping IDs of
                    ' 0. Each Parameter supplies Name for display and Value as the selected value,
                    ' per the DisplayMember and ValueMember set below.
                    items = New ArrayList

                    For m = 1 To 100

                        If Not (Main.VerValID(n, m) = 0) Then

                            items.Add(New Parameter(Main.VerValBez(n, m), Main.VerValID(n, m)))
                        End If

                    Next
                    cb.DataSource = items
                    cb.DisplayMember = "Name"
                    cb.ValueMember = "Value"

                    fmTable1.Controls.Add(cb)

                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Navigation buttons only switch the visible tab page.
    ''' </summary>
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        TabControl1.SelectedTab = TabPage11
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        TabControl1.SelectedTab = TabPage13
    End Sub

    ''' <summary>
    ''' Keeps the start field in step with the main serial field once that field is validated.
    ''' </summary>
    Private Sub fmSerialSMART_Validated(sender As Object, e As EventArgs) Handles fmSerialSMART.Validated
        fmSerialSMARTStart.Text = fmSerialSMART.Text
    End Sub
    ''' <summary>
    ''' Entering the start field clears it so a new serial number can be typed from scratch.
    ''' </summary>
    Private Sub fmSerialSMARTStart_GotFocus(sender As Object, e As EventArgs) Handles fmSerialSMARTStart.GotFocus
        fmSerialSMARTStart.Text = ""
    End Sub

    ''' <summary>
    ''' Enter moves focus on to fmFabNrH. Leaving the field makes WinForms run validation, which
    ''' raises the Validated handler below and loads the parameter file.
    ''' </summary>
    Private Sub fmSerialSMARTStart_KeyDown(sender As Object, e As Windows.Forms.KeyEventArgs) Handles fmSerialSMARTStart.KeyDown
        If e.KeyCode = Keys.Enter Then
            fmFabNrH.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Loads the parameter file named after the entered serial and shows its values in the controls
    ''' made by FillItemsTable1. Nothing happens for an empty serial.
    ''' </summary>
    Private Sub fmSerialSMARTStart_Validated(sender As Object, e As EventArgs) Handles fmSerialSMARTStart.Validated

        Dim n As Integer
        Dim TextIn As String
        Dim sr As StreamReader = Nothing
        Dim rm As New System.Resources.ResourceManager(GetType(Dictionary))

        fmSerialSMART.Text = fmSerialSMARTStart.Text

        If Not (fmSerialSMART.Text = "") Then
            Try
                ' All 100 values are cleared first, so a missing or unreadable file leaves the
                ' text inputs blank rather than showing the previous serial's data.
                For n = 1 To 100
                    Main.VerVal(n) = ""
                Next

                ' The file name is the serial text plus ".dat", opened from a fixed network share.
                sr = File.OpenText("\\fileserver.example\irda\SMARTCON_Ver_Daten\" & fmSerialSMARTStart.Text & ".dat")

                'read parameters file
                TextIn = sr.ReadLine()
                n = 1
                While Not (TextIn Is Nothing)

                    ' Only lines beginning with a space and "P" count, and each match fills the
                    ' next VerVal slot. Slot order therefore follows line order in the file, not
                    ' any number written in the line. The value starts two characters after the
                    ' first colon: for " P12: 345" the colon is at 5 and the length is 9, so Mid
                    ' takes 3 characters from position 7, giving "345".
                    If Strings.Left(TextIn, 2) = " P" Then
                        Main.VerVal(n) = Mid(TextIn, InStr(1, TextIn, ":") + 2, Len(TextIn) - InStr(1, TextIn, ":") - 1)
                        n = n + 1
                    End If

                    TextIn = sr.ReadLine()
                End While

            Catch ex As Exception
                ' Any open or read error is reported with the localized LoadParameterError text
                ' and the exception message. The Finally block closes the reader whether or not
                ' reading succeeded.
                MsgBox(rm.GetString("LoadParameterError") & vbCrLf & vbCrLf & ex.Message)
            Finally
                If sr IsNot Nothing Then
                    sr.Close()
                End If
            End Try

            ' This runs even after a load error. Text inputs take the raw value. For a combo, the
            ' value is read with Val and matched against the slot's VerValIDs, and the matching
            ' entry's name becomes the text. If nothing matches, the combo text is left unchanged;
            ' if several match, the last one wins.
            For n = 1 To 100
                If Not (Main.VerID(n) = 0) Then
                    If Main.VerType(n) = 0 Then
                        fmTable1.Controls("fmVerP" & Main.VerID(n).ToString).Text = Main.VerVal(n)
                    End If
                    If Main.VerType(n) = 1 Then
                        For m = 1 To 100
                            If Main.VerValID(n, m) = Val(Main.VerVal(n)) Then

                                fmTable1.Controls("fmVerP" & Main.VerID(n).ToString).Text = Main.VerValBez(n, m)
                            End If
                        Next
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' SmartCodeUpdate is 1 while checkboxes are set, so their CheckedChanged handlers skip
    ''' HWConfigCBchange. The code takes position 16 of Main.ConvertDecimalToBinaryDouble's result
    ''' as the bit worth 1 and position 1 as the bit worth 32768, matching the weights in
    ''' HWConfigCBchange. For value 5, positions 16 and 14 are "1", so cb01 and cb03 get checked.
    ''' The comparison with 1 relies on VB converting the one-character string.
    ''' </summary>
    Private Sub fmHWConfig_ValueChanged(sender As Object, e As EventArgs) Handles fmHWConfig.ValueChanged
        SmartCodeUpdate = 1
        If Mid(Main.ConvertDecimalToBinaryDouble(fmHWConfig.Value), 16, 1) = 1 Then fmHWConfcb01.Checked = True Else fmHWConfcb01.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmHWConfig.Value), 15, 1) = 1 Then fmHWConfcb02.Checked = True Else fmHWConfcb02.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmHWConfig.Value), 14, 1) = 1 Then fmHWConfcb03.Checked = True Else fmHWConfcb03.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmHWConfig.Value), 13, 1) = 1 Then fmHWConfcb04.Checked = True Else fmHWConfcb04.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmHWConfig.Value), 12, 1) = 1 Then fmHWConfcb05.Checked = True Else fmHWConfcb05.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmHWConfig.Value), 11, 1) = 1 Then fmHWConfcb06.Checked = True Else fmHWConfcb06.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmHWConfig.Value), 10, 1) = 1 Then fmHWConfcb07.Checked = True Else fmHWConfcb07.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmHWConfig.Value), 9, 1) = 1 Then fmHWConfcb08.Checked = True Else fmHWConfcb08.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmHWConfig.Value), 8, 1) = 1 Then fmHWConfcb09.Checked = True Else fmHWConfcb09.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmHWConfig.Value), 7, 1) = 1 Then fmHWConfcb10.Checked = True Else fmHWConfcb10.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmHWConfig.Value), 6, 1) = 1 Then fmHWConfcb11.Checked = True Else fmHWConfcb11.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmHWConfig.Value), 5, 1) = 1 Then fmHWConfcb12.Checked = True Else fmHWConfcb12.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmHWConfig.Value), 4, 1) = 1 Then fmHWConfcb13.Checked = True Else fmHWConfcb13.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmHWConfig.Value), 3, 1) = 1 Then fmHWConfcb14.Checked = True Else fmHWConfcb14.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmHWConfig.Value), 2, 1) = 1 Then fmHWConfcb15.Checked = True Else fmHWConfcb15.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmHWConfig.Value), 1, 1) = 1 Then fmHWConfcb16.Checked = True Else fmHWConfcb16.Checked = False
        ' Clear the guard so later checkbox changes update the value again.
        SmartCodeUpdate = 0
    End Sub
    ''' <summary>
    ''' Rebuilds the value from the checkboxes, with checkbox k adding 2^(k-1): cb01 and cb03
    ''' checked give 1 + 4 = 5. Assigning Value can raise fmHWConfig_ValueChanged, which resets the
    ''' checkboxes under the guard.
    ''' </summary>
    Private Sub HWConfigCBchange()
        Dim a As Integer = 0
        If fmHWConfcb01.Checked Then a = a + 1
        If fmHWConfcb02.Checked Then a = a + 2
        If fmHWConfcb03.Checked Then a = a + 4
        If fmHWConfcb04.Checked Then a = a + 8
        If fmHWConfcb05.Checked Then a = a + 16
        If fmHWConfcb06.Checked Then a = a + 32
        If fmHWConfcb07.Checked Then a = a + 64
        If fmHWConfcb08.Checked Then a = a + 128
        If fmHWConfcb09.Checked Then a = a + 256
        If fmHWConfcb10.Checked Then a = a + 512
        If fmHWConfcb11.Checked Then a = a + 1024
        If fmHWConfcb12.Checked Then a = a + 2048
        If fmHWConfcb13.Checked Then a = a + 4096
        If fmHWConfcb14.Checked Then a = a + 8192
        If fmHWConfcb15.Checked Then a = a + 16384
        If fmHWConfcb16.Checked Then a = a + 32768
        fmHWConfig.Value = a

    End Sub

    ''' <summary>
    ''' Same layout as the hardware value, except that positions 6 to 8 (worth 1024, 512 and 256) go
    ''' to the fmBasisConfdb list instead of to checkboxes.
    ''' </summary>
    Private Sub fmBasisConf_ValueChanged(sender As Object, e As EventArgs) Handles fmBasisConf.ValueChanged
        SmartCodeUpdate = 1
        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 16, 1) = 1 Then fmBasisConfcb01.Checked = True Else fmBasisConfcb01.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 15, 1) = 1 Then fmBasisConfcb02.Checked = True Else fmBasisConfcb02.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 14, 1) = 1 Then fmBasisConfcb03.Checked = True Else fmBasisConfcb03.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 13, 1) = 1 Then fmBasisConfcb04.Checked = True Else fmBasisConfcb04.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 12, 1) = 1 Then fmBasisConfcb05.Checked = True Else fmBasisConfcb05.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 11, 1) = 1 Then fmBasisConfcb06.Checked = True Else fmBasisConfcb06.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 10, 1) = 1 Then fmBasisConfcb07.Checked = True Else fmBasisConfcb07.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 9, 1) = 1 Then fmBasisConfcb08.Checked = True Else fmBasisConfcb08.Checked = False

        ' m becomes 256, 512, or 768 when both lower bits are set. It becomes 1024 whenever that
        ' bit is set, overriding the others because it is checked last. For 770 (512 + 256 + 2),
        ' cb02 is checked and m is 768.
        Dim m As Integer = 0
        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 8, 1) = 1 Then m = 256
        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 7, 1) = 1 Then m = 512
        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 8, 1) = 1 And Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 7, 1) = 1 Then m = 768
        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 6, 1) = 1 Then m = 1024
        fmBasisConfdb.SelectedValue = m

        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 5, 1) = 1 Then fmBasisConfcb12.Checked = True Else fmBasisConfcb12.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 4, 1) = 1 Then fmBasisConfcb13.Checked = True Else fmBasisConfcb13.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 3, 1) = 1 Then fmBasisConfcb14.Checked = True Else fmBasisConfcb14.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 2, 1) = 1 Then fmBasisConfcb15.Checked = True Else fmBasisConfcb15.Checked = False
        If Mid(Main.ConvertDecimalToBinaryDouble(fmBasisConf.Value), 1, 1) = 1 Then fmBasisConfcb16.Checked = True Else fmBasisConfcb16.Checked = False
        SmartCodeUpdate = 0
    End Sub
    ''' <summary>
    ''' Inverse of fmBasisConf_ValueChanged: checkbox weights plus the list's SelectedValue, so cb02
    ''' with 768 selected gives 770.
    ''' </summary>
    Private Sub BasisConfCBchange()
        Dim a As Integer = 0
        If fmBasisConfcb01.Checked Then a = a + 1
        If fmBasisConfcb02.Checked Then a = a + 2
        If fmBasisConfcb03.Checked Then a = a + 4
        If fmBasisConfcb04.Checked Then a = a + 8
        If fmBasisConfcb05.Checked Then a = a + 16
        If fmBasisConfcb06.Checked Then a = a + 32
        If fmBasisConfcb07.Checked Then a = a + 64
        If fmBasisConfcb08.Checked Then a = a + 128


        ' SelectedValue is an Object, so this addition relies on VB late-bound conversion. The
        ' list's values are the multiples of 256 that fmBasisConf_ValueChanged selects.
        a = a + fmBasisConfdb.SelectedValue

        If fmBasisConfcb12.Checked Then a = a + 2048
        If fmBasisConfcb13.Checked Then a = a + 4096
        If fmBasisConfcb14.Checked Then a = a + 8192
        If fmBasisConfcb15.Checked Then a = a + 16384
        If fmBasisConfcb16.Checked Then a = a + 32768

        fmBasisConf.Value = a

    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        TabControl1.SelectedTab = TabPage7
    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        TabControl1.SelectedTab = TabPage6
    End Sub

    ''' <summary>
    ''' Each checkbox handler recomputes the value only when SmartCodeUpdate is 0, not while
    ''' fmHWConfig_ValueChanged is syncing the boxes. Without the guard, every box set during
    ''' syncing would rewrite the value from a half-updated set of checkboxes.
    ''' </summary>
    Private Sub fmHWConfcb01_CheckedChanged(sender As Object, e As EventArgs) Handles fmHWConfcb01.CheckedChanged
        If SmartCodeUpdate = 0 Then HWConfigCBchange()
    End Sub

    Private Sub fmHWConfcb02_CheckedChanged(sender As Object, e As EventArgs) Handles fmHWConfcb02.CheckedChanged
        If SmartCodeUpdate = 0 Then HWConfigCBchange()
    End Sub

    Private Sub fmHWConfcb03_CheckedChanged(sender As Object, e As EventArgs) Handles fmHWConfcb03.CheckedChanged
        If SmartCodeUpdate = 0 Then HWConfigCBchange()
    End Sub

    Private Sub fmHWConfcb04_CheckedChanged(sender As Object, e As EventArgs) Handles fmHWConfcb04.CheckedChanged
        If SmartCodeUpdate = 0 Then HWConfigCBchange()
    End Sub

    Private Sub fmHWConfcb05_CheckedChanged(sender As Object, e As EventArgs) Handles fmHWConfcb05.CheckedChanged
        If SmartCodeUpdate = 0 Then HWConfigCBchange()
    End Sub

    Private Sub fmHWConfcb06_CheckedChanged(sender As Object, e As EventArgs) Handles fmHWConfcb06.CheckedChanged
        If SmartCodeUpdate = 0 Then HWConfigCBchange()
    End Sub

    Private Sub fmHWConfcb07_CheckedChanged(sender As Object, e As EventArgs) Handles fmHWConfcb07.CheckedChanged
        If SmartCodeUpdate = 0 Then HWConfigCBchange()
    End Sub

    Private Sub fmHWConfcb08_CheckedChanged(sender As Object, e As EventArgs) Handles fmHWConfcb08.CheckedChanged
        If SmartCodeUpdate = 0 Then HWConfigCBchange()
    End Sub

    Private Sub fmHWConfcb09_CheckedChanged(sender As Object, e As EventArgs) Handles fmHWConfcb09.CheckedChanged
        If SmartCodeUpdate = 0 Then HWConfigCBchange()
    End Sub

    Private Sub fmHWConfcb10_CheckedChanged(sender As Object, e As EventArgs) Handles fmHWConfcb10.CheckedChanged
        If SmartCodeUpdate = 0 Then HWConfigCBchange()
    End Sub

    Private Sub fmHWConfcb11_CheckedChanged(sender As Object, e As EventArgs) Handles fmHWConfcb11.CheckedChanged
        If SmartCodeUpdate = 0 Then HWConfigCBchange()
    End Sub

    ''' <summary>
    ''' cb12 stands for the bit worth 2048 in HWConfigCBchange.
    ''' </summary>
    Private Sub fmHWConfcb12_CheckedChanged(sender As Object, e As EventArgs) Handles fmHWConfcb12.CheckedChanged
        If SmartCodeUpdate = 0 Then HWConfigCBchange()
    End Sub
End Class
