<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Zugriff auf das Programm, wie es sich selbst zusammensetzt: Main ist die My.Forms-Standardinstanz.
Public Module Programm

    Public Function Hauptfenster() As Main
        Dim m As Main = Global.SMARTTOOL.My.MyProject.Forms.Main
        If Not m.Visible Then m.Show()
        Application.DoEvents()
        Return m
    End Function

    Public Function Feld(ByVal Ziel As Object, ByVal Name As String) As Object
        Return Ziel.GetType().GetField(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(Ziel)
    End Function

    Public Sub FeldSetzen(ByVal Ziel As Object, ByVal Name As String, ByVal Wert As Object)
        Ziel.GetType().GetField(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).SetValue(Ziel, Wert)
    End Sub

    Public Function Aufruf(ByVal Ziel As Object, ByVal Name As String, ByVal ParamArray Argumente() As Object) As Object
        Return Ziel.GetType().GetMethod(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(Ziel, Argumente)
    End Function

    ' Parametertabelle des Ersatzantriebs (stubs/Actuator/parameters.dat)
    Public Function Ersatzparameter() As Integer()
        Dim Werte(300) As Integer
        For Each Zeile As String In IO.File.ReadAllLines(IO.Path.Combine(Projekt(), "stubs", "Actuator", "parameters.dat"))
            Dim Teile() As String = Zeile.Split(":"c)
            If Teile.Length = 2 AndAlso IsNumeric(Teile(0)) Then Werte(CInt(Teile(0))) = CInt(Val(Teile(1)))
        Next
        Return Werte
    End Function

    Public Function Projekt() As String
        Dim Ordner As String = AppDomain.CurrentDomain.BaseDirectory
        While Not IO.File.Exists(IO.Path.Combine(Ordner, "README.md"))
            Ordner = IO.Path.GetDirectoryName(Ordner.TrimEnd("/"c))
        End While
        Return Ordner
    End Function

End Module
