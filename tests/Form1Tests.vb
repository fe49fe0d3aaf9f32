''' <summary>
''' Tests the start form's startup, clock label, printer query and close button; Dispose closes all
''' windows after every test.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        AlleSchliessen()
    End Sub

    <Fact>
    Public Sub ProgrammStartetMitForm1UndEndetMitIhr()
        Dim app = Activator.CreateInstance(GetType(Form1).Assembly.GetType("Fenvetra.My.MyApplication"), True)
        Dim hauptfenster As Form = Nothing
        Dim t As New Timer With {.Interval = 500}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               hauptfenster = Offen(Of Form1)()
                               hauptfenster.Close()
                           End Sub
        t.Start()
        ' Run blocks in its message loop, so the timer started beforehand must find and close
        ' Form1 for this call to return.
        app.GetType().GetMethod("Run", {GetType(String())}).Invoke(app, {New String() {}})
        Assert.NotNull(hauptfenster)
        Assert.True(hauptfenster.IsDisposed)
    End Sub

    <Fact>
    Public Sub ZeitanzeigeZeigtDieUhrzeit()
        Dim f = Zeige(Of Form1)()
        Dim vorher = Now.ToShortTimeString
        Dim l = Ctl(f, "zeitanzeige")
        ' OnClick is protected, so reflection raises the click a user would make.
        l.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(l, {EventArgs.Empty})
        Assert.StartsWith("jetzt ist es ", l.Text)
        ' After the 13-character prefix, the time must match a reading taken before or after the
        ' click, so a minute change in between still passes.
        Assert.Contains(l.Text.Substring(13), {vorher, Now.ToShortTimeString})
    End Sub

    <Fact>
    Public Sub DruckerAbfrageFindetDieCupsWarteschlange()
        Dim f = Zeige(Of Form1)()
        Assert.True(f.IsPrinter())
        Assert.Equal({"Drucker vorhanden"}, MitMsgBox(Sub() Klick(f, "Button4")))
    End Sub

    <Fact>
    Public Sub SchliessenSchliesstDieStartseite()
        Dim f = Zeige(Of Form1)()
        Klick(f, "Button3")
        Assert.True(f.IsDisposed)
    End Sub
End Class
