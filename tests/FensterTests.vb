''' <summary>
''' Tests for the main window's Options, Register, closing and parameter list features. They check
''' private fields through Feld and the SMART.INI file in local application data. Modal dialogs are
''' answered by BeiFenster timers armed before the menu click.
''' </summary>
Public Class FensterTests

    Private Function Einstellungen() As String
        Return IO.File.ReadAllText(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "SMART.INI"))
    End Function

    ' Extras > Optionen mit Port und Geschwindigkeit, bestätigt mit OK oder Abbrechen
    Private Sub Optionen(ByVal m As Main, ByVal Port As String, ByVal Geschwindigkeit As Integer, ByVal OK As Boolean)
        BeiFenster("SetPara", Sub(f)
                                  Dim Dialog As SetPara = f
                                  Dialog.fmSPmyCom.Text = Port
                                  Dialog.fmSPCommSpeed.Value = Geschwindigkeit
                                  If OK Then Dialog.fmOK.PerformClick() Else Dialog.fmCancel.PerformClick()
                              End Sub)
        m.mOptions.PerformClick()
    End Sub

    <Fact>
    Public Sub OptionenAendernDenPortFuerDenNaechstenStartAbbrechenAendertNichts()
        Dim m As Main = Hauptfenster()
        Dim Port As String = Feld(m, "myCOM")
        Optionen(m, "/dev/ttyTEST", 3, True)
        ' A freshly built Main must already pick up the saved port and speed, so OK stores them at
        ' once.
        Dim Neu As New Main()
        Assert.Equal("/dev/ttyTEST", Feld(Neu, "myCOM"))
        Assert.Equal(3, Feld(Neu, "myCommSpeed"))
        Neu.Dispose()
        ' Cancel with the old port must leave both the field and the INI on the test port.
        Optionen(m, Port, 2, False)
        Assert.Equal("/dev/ttyTEST", Feld(m, "myCOM"))
        Assert.Contains("COM=/dev/ttyTEST", Einstellungen())
        ' Restores the original port, so later tests still reach the stub.
        Optionen(m, Port, 2, True)
    End Sub

    <Fact>
    Public Sub RegistrierenBehaeltDieSeriennummerUndSchaltetNichtsFrei()
        Dim m As Main = Hauptfenster()
        ' The register dialog is found by its title, which equals the menu item's text.
        BeiFenster(m.mRegister.Text, Sub(f)
                                         f.Controls.OfType(Of TextBox).First().Text = "123456"
                                         f.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                                     End Sub)
        m.mRegister.PerformClick()
        Assert.Equal(123456L, Feld(m, "mySerialNo"))
        Assert.Contains("SerialNo=123456", Einstellungen())
        ' After registering, the parameter list, the wizard and the first system tab must stay
        ' locked.
        Assert.False(m.mParameterList.Visible)
        Assert.False(m.mWizzard.Visible)
        Assert.False(CType(Feld(m, "fmSmart"), Smart).TabPageSystem1.Enabled)
    End Sub

    <Fact>
    Public Sub SchliessenSchreibtDieEinstellungen()
        Dim m As Main = Hauptfenster()
        ' Deleting the INI first means only what Main_Closing writes can satisfy the checks.
        IO.File.Delete(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "SMART.INI"))
        ' The handler is called directly, so the shared main window stays open for later tests.
        Aufruf(m, "Main_Closing", m, New ComponentModel.CancelEventArgs())
        Assert.Contains("COM=" & Feld(m, "myCOM"), Einstellungen())
        Assert.Contains("xInfo=", Einstellungen())
        Assert.Contains("Language=en", Einstellungen())
    End Sub

    <Fact>
    Public Sub ParameterlisteZeigtDieWerteDesFormulars()
        Dim m As Main = Hauptfenster()
        CType(Feld(m, "fmSmart"), Smart).fmBoostAUF.Text = "123"
        Dim Liste As String = Nothing
        BeiFenster("ParameterList", Sub(f)
                                        Liste = CType(f, ParameterList).ParameterText.Text
                                        f.Close()
                                    End Sub)
        m.mParameterList.PerformClick()
        ' The list shows parameter 96 with a three-digit index, so "123" typed into fmBoostAUF
        ' appears as "096 : 123".
        Assert.Contains("096 : 123", Liste)
    End Sub

End Class
