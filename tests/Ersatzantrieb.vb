' Start und Halt des Ersatzantriebs (stubs/start-actuator.sh) für die Tests.
Public Module Ersatzantrieb

    ''' <summary>
    ''' The ACTUATOR_DIR environment variable takes precedence; the fixed folder is used only when
    ''' it is unset.
    ''' </summary>
    Public ReadOnly Ordner As String = If(Environment.GetEnvironmentVariable("ACTUATOR_DIR"), "/tmp/smarttool-actuator")
    ''' <summary>
    ''' The stub's serial device is the file "A" in that folder.
    ''' </summary>
    Public ReadOnly Port As String = IO.Path.Combine(Ordner, "A")

    Public Sub Starten(ByVal ParamArray Optionen() As String)
        Skript("--background " & String.Join(" ", Optionen))
    End Sub

    Public Sub Stoppen()
        Skript("--stop")
    End Sub

    ' Was der Ersatzantrieb protokolliert hat (Befehle 12 und 13, Schreibzugriffe)
    Public Function Protokoll() As String
        Return IO.File.ReadAllText(IO.Path.Combine(Ordner, "actuator.log"))
    End Function

    Private Sub Skript(ByVal Argumente As String)
        ' Standard output is read to the end before waiting, so the script cannot stall on a full
        ' pipe.
        Using p As Process = Process.Start(New ProcessStartInfo("bash", IO.Path.Combine(Projekt(), "stubs", "start-actuator.sh") & " " & Argumente) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            p.StandardOutput.ReadToEnd()
            p.WaitForExit()
        End Using
    End Sub

End Module
