''' <summary>
''' Tests the calculator forms reached from the start form. The start field gives each test its own
''' Form1, since xUnit builds a new class instance per test, and Dispose closes all windows
''' afterwards.
''' </summary>
Public Class RechnerTests
    Implements IDisposable

    Private ReadOnly start As Form1 = Zeige(Of Form1)()

    Public Sub Dispose() Implements IDisposable.Dispose
        AlleSchliessen()
    End Sub

    <Fact>
    Public Sub DreieckAusDenKatheten()
        Dim f = Oeffne(Of Form2)(start, "Button1")
        Setze(f, "TextBox1", "3", "TextBox2", "4")
        Klick(f, "Button1")
        ' 3-4-5 triangle: hypotenuse 5, atan(3/4) = 36.87 degrees, area 3 · 4 / 2 = 6.
        Assert.Equal({"5,00", "36,87", "6,00"}, {Txt(f, "Label7"), Txt(f, "Label10"), Txt(f, "Label13")})
        Setze(f, "TextBox1", "5", "TextBox2", "12")
        Klick(f, "Button1")
        ' atan(5/12) = 22.62 degrees, and the area is 5 · 12 / 2 = 30.
        Assert.Equal({"13,00", "22,62", "30,00"}, {Txt(f, "Label7"), Txt(f, "Label10"), Txt(f, "Label13")})
        Setze(f, "TextBox2", "")
        Assert.Single(MitMsgBox(Sub() Klick(f, "Button1")))
        ' The earlier result stays, showing that the empty-input check exits before anything is
        ' written.
        Assert.Equal("13,00", Txt(f, "Label7"))
        Klick(f, "Button2")
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub WinkelInBogenmassUndZurueck()
        Dim f = Oeffne(Of Form4)(start, "Button8")
        Setze(f, "TextBox1", "90", "TextBox2", "1")
        Klick(f, "Button1")
        Klick(f, "Button2")
        ' 90 degrees = π/2 = 1.5708, and 1 radian = 180/π = 57.2958.
        Assert.Equal({"1,5708", "57,2958"}, {Txt(f, "Label2"), Txt(f, "Label4")})
        Setze(f, "TextBox1", "180", "TextBox2", "")
        Klick(f, "Button1")
        Assert.Equal("3,1416", Txt(f, "Label2"))
        ' Only the empty radian box is refused, and Label4 keeps 57,2958.
        Assert.Single(MitMsgBox(Sub() Klick(f, "Button2")))
        Assert.Equal("57,2958", Txt(f, "Label4"))
    End Sub

    <Fact>
    Public Sub Schnittgeschwindigkeit()
        Dim f = Oeffne(Of Form6)(start, "Button7")
        Setze(f, "TextBox1", "100", "TextBox2", "1000")
        Klick(f, "Button1")
        Assert.Equal("314,16", Txt(f, "Label6"))
        Setze(f, "TextBox1", "20", "TextBox2", "500")
        Klick(f, "Button1")
        ' 20 · π · 500 / 1000 = 31.42.
        Assert.Equal("31,42", Txt(f, "Label6"))
        Setze(f, "TextBox2", "")
        Assert.Single(MitMsgBox(Sub() Klick(f, "Button1")))
        Assert.Equal("31,42", Txt(f, "Label6"))
    End Sub

    <Fact>
    Public Sub Kesselformel()
        Dim f = Oeffne(Of kesselformel)(start, "Button11")
        Setze(f, "TextBox1", "10", "TextBox2", "100", "TextBox3", "2")
        Klick(f, "Button1")
        Assert.Equal("25,00", Txt(f, "Label8"))
        Setze(f, "TextBox1", "16", "TextBox2", "200", "TextBox3", "4")
        Klick(f, "Button1")
        ' 16 · 200 / (20 · 4) = 3200 / 80 = 40.
        Assert.Equal("40,00", Txt(f, "Label8"))
        Setze(f, "TextBox3", "0")
        ' With p and d present, the zero thickness reaches the second check.
        Assert.Equal({"Bitte Wandstärke s eingeben!"}, MitMsgBox(Sub() Klick(f, "Button1")))
        Setze(f, "TextBox1", "")
        ' An empty p trips the first check and exits, so the zero thickness is never looked at.
        Assert.Equal({"Bitte Druck p und Durchmesser d eingeben!"}, MitMsgBox(Sub() Klick(f, "Button1")))
        Assert.Equal("40,00", Txt(f, "Label8"))
    End Sub
End Class
