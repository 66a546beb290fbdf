''' <summary>
''' Switches through all five language menu items. For each it checks the checkmark and the captions
''' of the File menu and the torque tab. It also checks that the form still holds the stub values.
''' English comes last, so later tests see English captions.
''' </summary>
Public Class SpracheTests

    <Fact>
    Public Sub JedeSpracheBeschriftetMenueUndFormularUndLaesstDieWerte()
        Dim m As Main = Hauptfenster()
        Dim smart As Smart = Feld(m, "fmSmart")
        Dim Werte() As Integer = FormularMitErsatzparametern(m)
        For Each Sprache In {Tuple.Create(m.mLang1, "&Datei", "Drehmoment"), Tuple.Create(m.mLang3, "&Soubor", "Moment"),
                             Tuple.Create(m.mLang4, "&Archivo", "Par"), Tuple.Create(m.mLang5, "&Fájl", "Nyomaték"),
                             Tuple.Create(m.mLang2, "&File", "Torque")}
            Sprache.Item1.PerformClick()
            Assert.True(Sprache.Item1.Checked)
            Assert.Equal(Sprache.Item2, m.mFile.Text)
            Assert.Equal(Sprache.Item3, smart.TabPageTorque.Text)
            Aufruf(m, "FormToParameter", 2)
            For n As Integer = 0 To 300
                Assert.True(Werte(n) = m.pL(n, 2), Sprache.Item2 & ": Parameter " & n)
            Next
        Next
    End Sub

End Class
