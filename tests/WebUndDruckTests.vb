''' <summary>
''' Checks that the start form's web, mail and print windows hand their requests to the system.
''' Opened addresses and mail links are caught through a log file named in XDG_OPEN_LOG, which
''' Geoeffnet polls. Printing is checked by waiting for a new PDF in the PDF folder under HOME and
''' reading its text with pdftotext. Each test gets its own Form1 and log file, and Dispose closes
''' the windows and deletes the log.
''' </summary>
Public Class WebUndDruckTests
    Implements IDisposable

    Private ReadOnly start As Form1 = Zeige(Of Form1)()
    ''' <summary>
    ''' GetTempFileName creates the file empty, so an empty read means nothing has been opened yet.
    ''' </summary>
    Private ReadOnly protokoll As String = IO.Path.GetTempFileName()

    Public Sub New()
        ' This is set before any button is clicked, so opened addresses land in this test's own
        ' log.
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", protokoll)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AlleSchliessen()
        IO.File.Delete(protokoll)
    End Sub

    ''' <summary>Waits for the stand-in opener to log an address, or until the time is up.</summary>
    Private Function Geoeffnet(ByVal sekunden As Integer) As String()
        Dim bis = Now.AddSeconds(sekunden)
        ' Polls every 100 ms and stops as soon as anything is written or the deadline passes, so a
        ' test that expects nothing waits the full time.
        While IO.File.ReadAllText(protokoll) = "" AndAlso Now < bis
            Threading.Thread.Sleep(100)
        End While
        Return IO.File.ReadAllLines(protokoll)
    End Function

    <Fact>
    Public Sub WebseiteWirdImBrowserGeoeffnet()
        Dim f = Oeffne(Of Form3)(start, "Button2")
        Setze(f, "TextBox1", "https://www.example.org/seite?a=1")
        Klick(f, "Button1")
        Assert.Equal({"https://www.example.org/seite?a=1"}, Geoeffnet(10))
    End Sub

    <Fact>
    Public Sub WebkontaktOeffnetEineNeueMail()
        Dim f = Oeffne(Of webkontakt)(start, "Button9")
        Setze(f, "TextBox1", "Frage & Antwort", "TextBox2", "Grüße aus Köln")
        Klick(f, "Button1")
        ' Subject and body are percent-encoded as UTF-8: a space becomes %20, & becomes %26, and
        ' each umlaut becomes two bytes.
        Assert.Equal({"mailto:mustermann@mail.example?subject=Frage%20%26%20Antwort&body=Gr%C3%BC%C3%9Fe%20aus%20K%C3%B6ln"}, Geoeffnet(10))
    End Sub

    <Fact>
    Public Sub LeereFelderOeffnenNichts()
        Dim w = Oeffne(Of Form3)(start, "Button2")
        Assert.Equal({"Bitte Webadresse eingeben!"}, MitMsgBox(Sub() Klick(w, "Button1")))
        Dim k = Oeffne(Of webkontakt)(start, "Button9")
        Setze(k, "TextBox1", "Betreff")
        Assert.Equal({"Bitte Nachricht eingeben!"}, MitMsgBox(Sub() Klick(k, "Button1")))
        Dim d = Oeffne(Of Form10)(start, "Button5")
        Assert.Equal({"Bitte Datei wählen!"}, MitMsgBox(Sub() Klick(d, "Button2")))
        ' A two-second wait is enough to show that none of the three empty-field clicks opened
        ' anything.
        Assert.Empty(Geoeffnet(2))
    End Sub

    <Fact>
    Public Sub DateiWirdGedruckt()
        Dim ordner = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        ' Lists the PDFs that already exist, so only a file created by this print counts.
        Dim vorher = If(IO.Directory.Exists(ordner), IO.Directory.GetFiles(ordner, "*.pdf"), New String() {})
        Dim datei = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(datei, {"Fenvetra Drucktest", "zweite Zeile 4711"})
        Dim f = Oeffne(Of Form10)(start, "Button5")
        Setze(f, "TextBox1", datei)
        Klick(f, "Button2")
        Dim neu As String = Nothing
        Dim bis = Now.AddSeconds(60)
        While neu Is Nothing AndAlso Now < bis
            Threading.Thread.Sleep(500)
            If IO.Directory.Exists(ordner) Then neu = IO.Directory.GetFiles(ordner, "*.pdf").Except(vorher).FirstOrDefault()
        End While
        Assert.NotNull(neu)
        ' A short pause gives the new file time to be written completely before it is read.
        Threading.Thread.Sleep(1000)
        ' The path is quoted to allow spaces, and "-" makes pdftotext write the text to standard
        ' output.
        Dim p = Process.Start(New ProcessStartInfo("pdftotext", """" & neu & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Assert.Contains("Fenvetra Drucktest", text)
        Assert.Contains("zweite Zeile 4711", text)
        IO.File.Delete(datei)
    End Sub
End Class
