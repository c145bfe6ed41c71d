'Startet das gebaute Programm wie ein Benutzer (mono, unter Xvfb) und bedient es mit xdotool.
Module Programm

    Public Const Formular As String = "Jalnero"
    ''' <summary>
    ''' xdotool treats --name as a regular expression, so "$" anchors the match to the end of the
    ''' title.
    ''' </summary>
    Public Const Meldungsfenster As String = "Internetseitenaufrufe$"

    ''' <summary>
    ''' This climbs four levels from the test output directory to the repository root.
    ''' </summary>
    Private ReadOnly Wurzel As String = Path.GetFullPath(Path.Combine(AppContext.BaseDirectory, "..", "..", "..", ".."))
    Private ReadOnly Exe As String = Path.Combine(Wurzel, "src", "bin", "Debug", "net48", "berwachungDerInternetseitenaufru.exe")
    Private Protokoll As String
    Private Letzter As Process

    Sub New()
        'Die Einstellung BrowserURL des gebauten Programms zeigt auf stubs/browser.
        Dim Config As String = Exe & ".config"
        ' The group captures everything up to the opening value tag of the BrowserURL setting, and
        ' the text up to the next "<" is replaced with the stub path.
        File.WriteAllText(Config, Regex.Replace(File.ReadAllText(Config), "(name=""BrowserURL""[^>]*>\s*<value>)[^<]*", "${1}" & Path.Combine(Wurzel, "stubs", "browser")))
    End Sub

    Function Starten(ParamArray Argumente() As String) As Process
        'Ein Lauf, den ein fehlgeschlagener Test offen ließ, stört die folgenden nicht.
        If Letzter IsNot Nothing AndAlso Not Letzter.HasExited Then Letzter.Kill()
        ' A fresh, not yet existing path per run means a log left by an earlier run is never read.
        Protokoll = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Dim Zeile As String = """" & Exe & """"
        For Each Argument As String In Argumente
            ' Each argument is quoted, and inner quotes are backslash-escaped, so a value like x"y
            ' reaches the program as one argument.
            Zeile &= " """ & Argument.Replace("""", "\""") & """"
        Next
        Dim Start As New ProcessStartInfo("mono", Zeile) With {.UseShellExecute = False}
        ' Child processes inherit this environment, so the stub can find the log path.
        Start.EnvironmentVariables("BROWSER_LOG") = Protokoll
        Letzter = Process.Start(Start)
        Return Letzter
    End Function

    Function Xdotool(Argumente As String) As String
        Using Lauf As Process = Process.Start(New ProcessStartInfo("xdotool", Argumente) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' Reading all output before WaitForExit keeps a full pipe from blocking xdotool.
            Dim Ausgabe As String = Lauf.StandardOutput.ReadToEnd()
            Lauf.WaitForExit()
            Return Ausgabe.Trim()
        End Using
    End Function

    Function Fenster(Name As String) As String
        ' There are up to 100 tries at 200 ms each, about 20 seconds.
        For Versuch As Integer = 1 To 100
            Dim Gefunden As String = Xdotool("search --onlyvisible --name " & Name)
            If Gefunden <> "" Then Return Gefunden.Split(ControlChars.Lf)(0)
            Threading.Thread.Sleep(200)
        Next
        Assert.Fail("Kein Fenster " & Name)
        Return Nothing
    End Function

    Sub Taste(Fenster As String, Name As String)
        Xdotool("windowfocus " & Fenster & " key " & Name)
    End Sub

    'Klickt an die Stelle X, Y der Formularmaße des Designers (434 x 275), umgerechnet auf das Fenster.
    Sub Klicken(Fenster As String, X As Integer, Y As Integer, Optional Anzahl As Integer = 1)
        Dim Lage As New Dictionary(Of String, Integer)
        ' The --shell output is KEY=value lines. For example, X=100 and WIDTH=868 turn designer X
        ' 320 into 100 + 320*868\434 = 740, using integer division.
        For Each Zeile As String In Xdotool("getwindowgeometry --shell " & Fenster).Split(ControlChars.Lf)
            Dim Teile() As String = Zeile.Split("="c)
            Lage(Teile(0)) = CInt(Teile(1))
        Next
        Xdotool(String.Format("mousemove {0} {1} click --repeat {2} --delay 80 1", Lage("X") + X * Lage("WIDTH") \ 434, Lage("Y") + Y * Lage("HEIGHT") \ 275, Anzahl))
    End Sub

    Function Beendet(Lauf As Process) As Boolean
        If Lauf.WaitForExit(15000) Then Return True
        ' On timeout the process is killed so it cannot disturb the next test.
        Lauf.Kill()
        Return False
    End Function

    'Was stubs/browser aufgezeichnet hat; nichts, wenn er binnen drei Sekunden nicht gestartet wurde.
    Function Aufgezeichnet() As String()
        ' There are 30 tries at 100 ms each.
        For Versuch As Integer = 1 To 30
            If File.Exists(Protokoll) Then Return File.ReadAllLines(Protokoll)
            Threading.Thread.Sleep(100)
        Next
        Return {}
    End Function
End Module
