''' <summary>
''' Tests for loading and saving parameter files and for the printout, all driven through the shared
''' main window from Hauptfenster. Values move between the Smart form's fields and column 1 or 2 of
''' m.pL through ParameterToForm and FormToParameter, called by reflection. They move between pL and
''' a file through ParameterFromDisk or the File menu. Modal message boxes and file dialogs are
''' answered by timers that BeiFenster sets up before the click that opens them. Files sit in the
''' temp folder under fixed names, so each run overwrites the last one's.
''' </summary>
Public Class DateiTests

    Private Function Datei(ByVal Name As String) As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), "smarttool-" & Name & ".dat")
    End Function

    <Fact>
    Public Sub SpeichernUndOeffnenStellenParameterUndFirmwareWiederHer()
        Dim m As Main = Hauptfenster()
        Dim smart As Smart = Feld(m, "fmSmart")
        Dim Werte() As Integer = FormularMitErsatzparametern(m)
        smart.fmBoostAUF.Text = "77"
        smart.fmFirmware.Text = "1450"
        ' The test then reads Datei("save"), so it expects the save to write to the path held in
        ' myFileName.
        FeldSetzen(m, "myFileName", Datei("save"))
        m.mSaveToDisk.PerformClick()
        smart.fmBoostAUF.Text = "5"
        smart.fmFirmware.Text = "0"
        ' Column 1 now holds 5 and 0 from the changed fields, so only ParameterFromDisk can bring
        ' back 77 and 1450.
        Aufruf(m, "FormToParameter", 1)
        Assert.True(m.ParameterFromDisk(Datei("save"), 1))
        Aufruf(m, "ParameterToForm", 1)
        Assert.Equal("77", smart.fmBoostAUF.Text)
        Assert.Equal("1450", smart.fmFirmware.Text)
        ' The firmware text "1450" ends up in slot 301, just past the 301 parameters 0 to 300.
        Assert.Equal(1450, m.pL(301, 1))
        ' fmBoostAUF is parameter 96, so the saved file must differ from the stub table in that
        ' slot only.
        Werte(96) = 77
        For n As Integer = 0 To 300
            Assert.True(Werte(n) = m.pL(n, 1), "Parameter " & n)
        Next
    End Sub

    <Fact>
    Public Sub FehlendeParameterWerdenMarkiertUndEineFehlendeDateiGemeldet()
        Dim m As Main = Hauptfenster()
        ' Only parameters 5 and 6 plus the version line are present, in the " n : value" layout
        ' with CRLF endings.
        IO.File.WriteAllText(Datei("teil"), " 5 :  77" & vbCrLf & " 6 : -3" & vbCrLf & " Ver : 1.130" & vbCrLf)
        Assert.True(m.ParameterFromDisk(Datei("teil"), 2))
        Assert.Equal(77, m.pL(5, 2))
        Assert.Equal(-3, m.pL(6, 2))
        ' Parameter 7 is absent from the file, and the test expects it to read as &H20000 rather
        ' than 0.
        Assert.Equal(&H20000, m.pL(7, 2))
        ' The version "1.130" is stored in slot 301 as 1130.
        Assert.Equal(1130, m.pL(301, 2))
        Dim Meldung As String = Nothing
        ' The timer must be armed before the call, because the message box is modal and blocks
        ' until the timer closes it.
        BeiFenster("MessageBoxForm", Sub(f)
                                         Meldung = f.Text
                                         f.Close()
                                     End Sub)
        Assert.False(m.ParameterFromDisk(Datei("fehlt-nicht-da"), 2))
        Assert.NotNull(Meldung)
    End Sub

    ' Datei > Öffnen über den Dialog: eine falsche Datei wird gemeldet und lässt das Formular stehen,
    ' eine Teildatei ohne Antriebstyp zeigt ihre Werte
    <Fact>
    Public Sub OeffnenEinerFalschenOderTeildateiBehaeltDasFormular()
        Dim m As Main = Hauptfenster()
        Dim smart As Smart = Feld(m, "fmSmart")
        FormularMitErsatzparametern(m)
        Dim Vorher As String = smart.fmBoostAUF.Text
        IO.File.WriteAllText(Datei("brief"), "Sehr geehrte Damen und Herren," & vbLf & "anbei die Unterlagen." & vbLf)
        ' This partial file uses LF endings and has no version line; only parameters 0 and 96 are
        ' set.
        IO.File.WriteAllText(Datei("teil"), " 0 :  155" & vbLf & " 96 :  77" & vbLf)
        ' Sobald stops after one hit, so this closes only the box raised by the letter file.
        BeiFenster("MessageBoxForm", Sub(f) f.Close())
        Oeffnen(m, Datei("brief"))
        Assert.Equal(Vorher, smart.fmBoostAUF.Text)
        Oeffnen(m, Datei("teil"))
        Assert.Equal("77", smart.fmBoostAUF.Text)
        ' A successful open also makes the opened file the current file name.
        Assert.Equal(Datei("teil"), Feld(m, "myFileName"))
    End Sub

    Private Sub Oeffnen(ByVal m As Main, ByVal Name As String)
        ' The dialog is modal, so the answer is queued before the menu click. The file name box is
        ' taken to be the ComboBox that starts empty.
        BeiFenster("DialogForm", Sub(f)
                                     f.Controls.OfType(Of ComboBox).First(Function(c) c.Text = "").Text = Name
                                     f.Controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                                     If f.Visible Then f.Close()
                                 End Sub)
        m.mOpenfromDisk.PerformClick()
    End Sub

    ' Der Ausdruck zeigt die Werte: ändert sich ein Parameter, ändert sich das Bild der Seite
    <Fact>
    Public Sub AusdruckZeigtDieWerteDesFormulars()
        Dim m As Main = Hauptfenster()
        Dim Werte() As Integer = Ersatzparameter()
        For n As Integer = 0 To 300
            m.pL(n, 1) = Werte(n)
        Next
        Dim Vorher As String = Seite(m)
        ' Each value is changed on its own and put back, so every page is compared with the same
        ' unchanged reference. Parameter 4 moves by 100, the others by 1.
        For Each n As Integer In {4, 283, 284, 286, 287, 288}
            m.pL(n, 1) = Werte(n) + IIf(n = 4, 100, 1)
            Dim Nachher As String = Seite(m)
            Assert.True(Vorher <> Nachher, "Parameter " & n & " fehlt im Ausdruck")
            m.pL(n, 1) = Werte(n)
        Next
        ' Drucken nach der Seitenansicht gibt die Seite dem Drucker, nicht wieder der Vorschau
        Dim Vorschau As New List(Of Boolean)
        ' Records, for each printed page, whether the print controller was a preview.
        Dim Seitenzaehler As Drawing.Printing.PrintPageEventHandler = Sub(s, e) Vorschau.Add(m.PrintDocument1.PrintController.IsPreview)
        AddHandler m.PrintDocument1.PrintPage, Seitenzaehler
        BeiFenster("PrintPreviewDialog", Sub(f) f.Close())
        m.mPreview.PerformClick()
        BeiFenster("Print", Sub(f) f.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick())
        m.mPrint.PerformClick()
        RemoveHandler m.PrintDocument1.PrintPage, Seitenzaehler
        ' Exactly two pages are expected: the preview's, then the real print's.
        Assert.Equal({True, False}, Vorschau)
    End Sub

    Private Function Seite(ByVal m As Main) As String
        ' The page is drawn into an 850×1100 bitmap with 50-pixel margins. The white clear keeps
        ' the background the same on every call.
        Using Bild As New Bitmap(850, 1100), g As Graphics = Graphics.FromImage(Bild)
            g.Clear(Color.White)
            m.PrintDocument1_PrintPage(m.PrintDocument1, New Drawing.Printing.PrintPageEventArgs(g, New Rectangle(50, 50, 750, 1000), New Rectangle(0, 0, 850, 1100), New Drawing.Printing.PageSettings()))
            Using s As New IO.MemoryStream()
                Bild.Save(s, Imaging.ImageFormat.Bmp)
                ' Only equality matters, so an MD5 of the bitmap bytes stands in for the whole
                ' image.
                Return Convert.ToBase64String(Security.Cryptography.MD5.Create().ComputeHash(s.ToArray()))
            End Using
        End Using
    End Function

End Class
