''' <summary>
''' Runs the built program end to end: each test starts it with an address argument, waits for its
''' window, presses a key or clicks, then checks that the process exits within the timeout and what
''' the browser stub logged. The expected log is "-private-window" followed by the address that
''' should have been opened. Aufgezeichnet reads the log of the most recent Starten call, so each
''' test starts exactly one run before checking.
''' </summary>
Public Class Aufträge

    Private Const Adresse As String = "http://example.test/seite"

    <Fact>
    Public Sub JaÖffnetDieAdresseAusDerTabelle()
        Dim Lauf As Process = Starten(Adresse & "?a=1&b=2")
        Taste(Fenster(Formular), "Return")
        Assert.True(Beendet(Lauf))
        Assert.Equal({"-private-window", Adresse & "?a=1&b=2"}, Aufgezeichnet())
    End Sub

    <Fact>
    Public Sub JaLässtLeereZeilenAusUndMaskiertAnführungszeichen()
        Dim Lauf As Process = Starten(Adresse & "?a=&b=2&c=x""y")
        Taste(Fenster(Formular), "Return")
        Assert.True(Beendet(Lauf))
        ' The expected address drops the empty "a=" piece and sends the quote in c percent-encoded
        ' as %22.
        Assert.Equal({"-private-window", Adresse & "?b=2&c=x%22y"}, Aufgezeichnet())
    End Sub

    <Fact>
    Public Sub JaSendetDenInDerTabelleGeändertenWert()
        Dim Lauf As Process = Starten(Adresse & "?a=1&b=2")
        Dim Form As String = Fenster(Formular)
        ' The point is given in designer coordinates (434 x 275), and Klicken scales it to the
        ' real window; the test expects this click to select the value of a, so the typed "neu"
        ' replaces "1".
        Klicken(Form, 320, 107)
        Xdotool("type neu")
        Klicken(Form, 110, 250)
        Assert.True(Beendet(Lauf))
        Assert.Equal({"-private-window", Adresse & "?a=neu&b=2"}, Aufgezeichnet())
    End Sub

    <Fact>
    Public Sub NeinSchließtOhneBrowser()
        Dim Lauf As Process = Starten(Adresse & "?a=1")
        Taste(Fenster(Formular), "Escape")
        Assert.True(Beendet(Lauf))
        Assert.Empty(Aufgezeichnet())
    End Sub

    <Fact>
    Public Sub DoppelklickAufDieAdresseÖffnetSieOhneParameter()
        Dim Lauf As Process = Starten(Adresse & "?a=1&b=2")
        ' Passing 2 makes Klicken repeat the click as a double click; the expected log shows the
        ' bare address with the query dropped.
        Klicken(Fenster(Formular), 217, 42, 2)
        Assert.True(Beendet(Lauf))
        Assert.Equal({"-private-window", Adresse}, Aufgezeichnet())
    End Sub

    'Ohne Argument, mit zweien, mit zwei "?" und mit einem Stück ohne genau ein "=".
    <Theory>
    <InlineData("")>
    <InlineData(Adresse & " " & Adresse)>
    <InlineData(Adresse & "?a=1?b=2")>
    <InlineData(Adresse & "?flag&a=1")>
    Public Sub FalscherStartMeldetUndEndet(Argumente As String)
        ' Splitting on spaces turns "" into no arguments at all and the doubled address into two
        ' separate arguments.
        Dim Lauf As Process = Starten(Argumente.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
        Dim Meldung As String = Fenster(Meldungsfenster)
        ' The message window is awaited first, so the form has had its chance to appear before its
        ' absence is checked; an empty trimmed search result means no window matched.
        Assert.Equal("", Xdotool("search --onlyvisible --name " & Formular))
        Taste(Meldung, "Return")
        Assert.True(Beendet(Lauf))
        Assert.Empty(Aufgezeichnet())
    End Sub
End Class
