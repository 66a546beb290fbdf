<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Zugriff auf das Programm, wie es sich selbst zusammensetzt: Main ist die My.Forms-Standardinstanz.
Public Module Programm

    ''' <summary>
    ''' Keeps the INI setup to the first call within the test process.
    ''' </summary>
    Private Gestartet As Boolean

    Public Function Hauptfenster() As Main
        If Not Gestartet Then
            Gestartet = True
            ' Erster Start ohne Start-Assistent, Port des Ersatzantriebs
            Dim Ordner As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
            IO.Directory.CreateDirectory(Ordner)
            ' The INI must exist before My.Forms.Main is first created, so the window starts with
            ' the wizard off and with the stub's port.
            IO.File.WriteAllText(IO.Path.Combine(Ordner, "SMART.INI"), "showWizzard=0" & vbLf & "COM=" & Ersatzantrieb.Port & vbLf)
        End If
        ' Every test shares this one default instance, which is why test parallelization is
        ' disabled for the assembly.
        Dim m As Main = Global.SMARTTOOL.My.MyProject.Forms.Main
        If Not m.Visible Then m.Show()
        ' Processes pending window messages, so the form has finished loading before the caller
        ' uses it.
        Application.DoEvents()
        Return m
    End Function

    Public Function Feld(ByVal Ziel As Object, ByVal Name As String) As Object
        ' Public or private instance field by name. An unknown name gives Nothing from GetField,
        ' and GetValue then fails.
        Return Ziel.GetType().GetField(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(Ziel)
    End Function

    Public Sub FeldSetzen(ByVal Ziel As Object, ByVal Name As String, ByVal Wert As Object)
        Ziel.GetType().GetField(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).SetValue(Ziel, Wert)
    End Sub

    Public Function Aufruf(ByVal Ziel As Object, ByVal Name As String, ByVal ParamArray Argumente() As Object) As Object
        ' Calls a method by name; exceptions from it come back wrapped in
        ' TargetInvocationException.
        Return Ziel.GetType().GetMethod(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(Ziel, Argumente)
    End Function

    ' Führt Aktion einmal aus, sobald die Bedingung gilt (prüft alle 50 ms, auch während modaler Dialoge)
    Public Function Sobald(ByVal Bedingung As Func(Of Boolean), ByVal Aktion As Action) As Timer
        ' A Windows Forms timer ticks on the UI thread's message loop, so it still fires while a
        ' modal dialog runs its own loop.
        Dim Uhr As New Timer With {.Interval = 50}
        AddHandler Uhr.Tick, Sub()
                                 If Bedingung() Then
                                     ' Stopped before the action, so an action that opens another
                                     ' modal loop cannot be run again by later ticks.
                                     Uhr.Stop()
                                     Aktion()
                                 End If
                             End Sub
        Uhr.Start()
        Return Uhr
    End Function

    ' Das offene Fenster dieses Typs oder Titels, sonst Nothing
    Public Function Fenster(ByVal Typ As String) As Form
        ' Matches either the class name or the window title, and only visible forms count.
        Return Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) (f.GetType().Name = Typ OrElse f.Text = Typ) AndAlso f.Visible)
    End Function

    ' Führt Aktion aus, sobald ein Fenster dieses Typs oder Titels offen ist (modale Dialoge des Programms)
    Public Sub BeiFenster(ByVal Typ As String, ByVal Aktion As Action(Of Form))
        Sobald(Function() Fenster(Typ) IsNot Nothing, Sub() Aktion(Fenster(Typ)))
    End Sub

    ' Zeigt die Parametertabelle des Ersatzantriebs im Formular (Spalte 1)
    Public Function FormularMitErsatzparametern(ByVal m As Main) As Integer()
        Dim Werte() As Integer = Ersatzparameter()
        For n As Integer = 0 To 300
            m.pL(n, 1) = Werte(n)
        Next
        Aufruf(m, "ParameterToForm", 1)
        Return Werte
    End Function

    ' Parametertabelle des Ersatzantriebs (stubs/Actuator/parameters.dat)
    Public Function Ersatzparameter() As Integer()
        ' Indices 0 to 300, 301 values; parameters missing from the file stay 0.
        Dim Werte(300) As Integer
        For Each Zeile As String In IO.File.ReadAllLines(IO.Path.Combine(Projekt(), "stubs", "Actuator", "parameters.dat"))
            Dim Teile() As String = Zeile.Split(":"c)
            ' Only "number : value" lines count. Val reads the leading number, so " 77" becomes
            ' 77, and a line such as " Ver : 1.450" is skipped. A key above 300 would throw.
            If Teile.Length = 2 AndAlso IsNumeric(Teile(0)) Then Werte(CInt(Teile(0))) = CInt(Val(Teile(1)))
        Next
        Return Werte
    End Function

    Public Function Projekt() As String
        Dim Ordner As String = AppDomain.CurrentDomain.BaseDirectory
        While Not IO.File.Exists(IO.Path.Combine(Ordner, "README.md"))
            ' The trailing "/" is trimmed first, so "/a/b/" becomes "/a/b" and GetDirectoryName
            ' really climbs to "/a".
            Ordner = IO.Path.GetDirectoryName(Ordner.TrimEnd("/"c))
        End While
        Return Ordner
    End Function

End Module
