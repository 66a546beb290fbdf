' Assistent für die Übertragung zwischen Antrieb und Parameterspalte: 2.1 Antrieb lesen, 2.2 Antrieb
' schreiben. Den Ablauf führt Main.MainTimer1_Tick über die versteckten Felder und die Haken dieser Form.
Partial Public Class TransferWizzard

    ''' <summary>
    ''' Public, so a caller can relabel the form after a language change. Load runs it only when the
    ''' form is first loaded.
    ''' </summary>
    Public Sub Beschriftung()
        Dim rm As New System.Resources.ResourceManager(GetType(Dictionary))
        Me.Text = rm.GetString("lbTWTitle")
        lbCW20Text1.Text = rm.GetString("lbTWChoice")
        bCW20Read.Text = rm.GetString("mLoadParameter")
        bCW20Write.Text = rm.GetString("mSafeParameter")
        bCW20File.Text = rm.GetString("lbTWFromFile")
        ' Replace removes every "&" from the reused menu texts, so they read as plain titles.
        lbCW21Title.Text = Replace(rm.GetString("mLoadParameter"), "&", "")
        lbCW22Title.Text = Replace(rm.GetString("mSafeParameter"), "&", "")
        lbCW21Text2.Text = rm.GetString("lbTWOpenPort")
        lbCW21Text3.Text = rm.GetString("lbTWCheckDongle")
        lbCW21Text4.Text = rm.GetString("lbTWCheckKomm")
        lbCW21Text5.Text = rm.GetString("lbTWCheckSwitch")
        lbCW22Text1.Text = rm.GetString("lbTWFileData")
        lbCW22Text3.Text = rm.GetString("lbTWOpenPort")
        lbCW22Text4.Text = rm.GetString("lbTWCheckDongle")
        lbCW22Text5.Text = rm.GetString("lbTWCheckKomm")
        lbCW22Text6.Text = rm.GetString("lbTWCheckSwitch")
        fmCW22CB1.Text = rm.GetString("lbTWEndPos")
        bCW21Abort.Text = rm.GetString("lbTWAbort")
        bCW22Abort.Text = rm.GetString("lbTWAbort")
        bCW22Save.Text = rm.GetString("lbTWSave")
        bCancel.Text = rm.GetString("lbCancel")
    End Sub

    ' Haken (0), Kreuz (1) und Info-Zeichen (2), zur Laufzeit gezeichnet
    Private Function Symbol(ByVal Art As Integer) As Bitmap
        ' The Graphics is disposed below, but the bitmap is returned and belongs to the control
        ' that shows it.
        Dim b As New Bitmap(24, 24)
        Dim g As Graphics = Graphics.FromImage(b)
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        If Art = 0 Then
            g.DrawLines(New Pen(Color.Green, 3), New Point() {New Point(4, 12), New Point(10, 18), New Point(20, 5)})
        ElseIf Art = 1 Then
            g.DrawLine(New Pen(Color.Red, 3), 5, 5, 19, 19)
            g.DrawLine(New Pen(Color.Red, 3), 19, 5, 5, 19)
        Else
            g.FillEllipse(Brushes.RoyalBlue, 2, 2, 20, 20)
            g.DrawString("i", New Font("Arial", 11, FontStyle.Bold), Brushes.White, 7, 3)
        End If
        g.Dispose()
        Return b
    End Function

    Private Sub TransferWizzard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One check-mark bitmap is shared by all ten check images. The cross and the info sign get
        ' their own.
        Dim Haken As Bitmap = Symbol(0)
        Beschriftung()
        fmCW21OK1.Image = Haken
        fmCW21OK2.Image = Haken
        fmCW21OK3.Image = Haken
        fmCW21OK4.Image = Haken
        fmCW22OK1.Image = Haken
        fmCW22OK2.Image = Haken
        fmCW22OK3.Image = Haken
        fmCW22OK4.Image = Haken
        fmCW22OK5.Image = Haken
        fmCW22OK6.Image = Haken
        fmCW22Error1.Image = Symbol(1)
        fmCW22Info.Image = Symbol(2)
    End Sub

    ' Dieselbe Instanz wird immer wieder mit ShowDialog gezeigt: bei jedem Zeigen Haken und Texte
    ' zurücksetzen und die Seite nach fmTimerStatus wählen ("" = Auswahl 2.1/2.2).
    Private Sub TransferWizzard_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        Dim rm As New System.Resources.ResourceManager(GetType(Dictionary))
        ' VisibleChanged also fires on hiding, and only the change to visible resets the page.
        If Not Me.Visible Then Exit Sub
        fmCW21OK1.Visible = False
        fmCW21OK2.Visible = False
        fmCW21OK3.Visible = False
        fmCW21OK4.Visible = False
        fmCW22OK1.Visible = False
        fmCW22OK2.Visible = False
        fmCW22OK3.Visible = False
        fmCW22OK4.Visible = False
        fmCW22OK5.Visible = False
        fmCW22OK6.Visible = False
        fmCW22Error1.Visible = False
        fmCW22Info.Visible = False
        lbCW21Text6.Text = ""
        lbCW22Text2.Text = ""
        lbCW22Text7.Text = ""
        lbCW22Text8.Text = ""
        lbCW22Text10.Text = ""
        ' Only this label gets a resource text and black colour back. The other status texts start
        ' empty.
        lbCW22Text9.Text = rm.GetString("lbTW22Text91")
        lbCW22Text9.ForeColor = Color.Black
        fmCW21Progress.Value = 0
        fmCW22Progress.Value = 0
        fmCW21Progress.Visible = False
        fmCW22Progress.Visible = False
        bCW21Abort.Visible = False
        bCW22Abort.Visible = False
        bCW22Save.Visible = False
        ' The end-position box starts unticked and disabled each time the form is shown.
        fmCW22CB1.Checked = False
        fmCW22CB1.Enabled = False
        ' Seite runs last, so the chosen page appears with the state already reset.
        Seite()
    End Sub

    Private Sub Seite()
        ' At most one panel is visible. "" shows the choice page, and "2.1-openPort" shows pCW21
        ' only. A text matching none of these, such as "3", hides all three.
        pCW20.Visible = (fmTimerStatus.Text = "")
        pCW21.Visible = fmTimerStatus.Text.StartsWith("2.1")
        pCW22.Visible = fmTimerStatus.Text.StartsWith("2.2")
    End Sub

    ' Auswahlseite: die Spalte hat der Aufrufer schon gefüllt, MainTimer1 läuft bereits
    Private Sub bCW20Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCW20Read.Click
        ' The status text both selects the page through Seite and names the step the timer runs
        ' next.
        fmTimerStatus.Text = "2.1-openPort"
        Seite()
    End Sub

    Private Sub bCW20Write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCW20Write.Click
        fmTimerStatus.Text = "2.2-openFile"
        Seite()
    End Sub

    ' 2.2 aus einer .dat-Datei: sie wird in die Spalte fmSpalte gelesen (Main.ParameterFromDisk)
    Private Sub bCW20File_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCW20File.Click
        Dim OpenTextDialog As New OpenFileDialog
        OpenTextDialog.Filter = "SMART Dat File (*.dat)|*.dat"
        ' AndAlso runs ParameterFromDisk only after the user confirms a file. A False result
        ' leaves the choice page showing.
        If OpenTextDialog.ShowDialog = DialogResult.OK AndAlso Main.ParameterFromDisk(OpenTextDialog.FileName, fmSpalte.Text) Then
            ' This reuses the write button to set "2.2-openFile" and switch the page. The form is
            ' already visible, so VisibleChanged does not reset the check mark set next.
            bCW20Write_Click(sender, e)
            ' The first check mark shows that the file is already loaded.
            fmCW22OK1.Visible = True
        End If
    End Sub

    ' Abbruch: ein gesperrter Abort-Knopf ist das Signal, das MainTimer1_Tick liest
    Private Sub bCW21Abort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCW21Abort.Click
        ' The click only clears Enabled. The transfer stops when the timer reads that flag.
        bCW21Abort.Enabled = False
    End Sub

    Private Sub bCW22Abort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCW22Abort.Click
        bCW22Abort.Enabled = False
    End Sub

    ' Schreiben starten (wie Main.TransferTimer.vb im Listenmodus)
    Private Sub bCW22Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCW22Save.Click
        ' bCW22Abort is enabled again here, so an abort from an earlier run does not carry over.
        bCW22Abort.Visible = True
        bCW22Abort.Enabled = True
        fmCW22Progress.Visible = True
        ' "2.2-Save" hands the write over to the timer.
        fmTimerStatus.Text = "2.2-Save"
        ' An error text left from an earlier step is cleared before saving starts.
        fmIrdaError.Text = ""
    End Sub

    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click
        ' Closing a form shown with ShowDialog hides it without disposing it. The next ShowDialog
        ' then goes through the reset in VisibleChanged.
        Me.Close()
    End Sub

End Class
