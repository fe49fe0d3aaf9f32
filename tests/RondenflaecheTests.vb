''' <summary>
''' Tests the disc area and volume calculators on a rondenflaeche window. The constructor reaches it
''' through the start form and metalldruecken, so every test starts from a fresh chain of windows,
''' and Dispose closes them all. Expected values follow 22/28 as the circle factor, for example
''' 22/28 · 10² = 78.57.
''' </summary>
Public Class RondenflaecheTests
    Implements IDisposable

    Private ReadOnly f As rondenflaeche

    Public Sub New()
        Dim m = Oeffne(Of metalldruecken)(Zeige(Of Form1)(), "Button10")
        f = Oeffne(Of rondenflaeche)(m, "Button1")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AlleSchliessen()
    End Sub

    <Fact>
    Public Sub FlaecheJedesTeils()
        Setze(f, "TextBox10", "10", "TextBox1", "3", "TextBox3", "8", "TextBox4", "10", "TextBox5", "7",
              "TextBox6", "4", "TextBox8", "10", "TextBox9", "16", "TextBox22", "7")
        For Each b In {"Button7", "Button4", "Button5", "Button6", "Button13"}
            Klick(f, b)
        Next
        ' 22/28 · 10² = 78.57, and 0,79 is that value divided by 100.
        Assert.Equal({"78,57", "0,79", "78,57", "0,79"}, {Txt(f, "Label49"), Txt(f, "Label52"), Txt(f, "Label92"), Txt(f, "Label100")})
        Assert.Equal({"5,00", "62,86", "0,63", "62,86", "0,63"}, {Txt(f, "TextBox2"), Txt(f, "Label13"), Txt(f, "Label16"), Txt(f, "Label94"), Txt(f, "Label102")})
        Assert.Equal({"220,00", "2,20", "220,00", "2,20"}, {Txt(f, "Label25"), Txt(f, "Label28"), Txt(f, "Label93"), Txt(f, "Label101")})
        Assert.Equal({"5,00", "204,29", "2,04", "204,29", "2,04"}, {Txt(f, "TextBox7"), Txt(f, "Label40"), Txt(f, "Label43"), Txt(f, "Label95"), Txt(f, "Label103")})
        Assert.Equal({"3,5", "154"}, {Txt(f, "TextBox24"), Txt(f, "Label159")})
        Setze(f, "TextBox23", "2", "TextBox24", "5")
        Klick(f, "Button14")
        Assert.Equal({"62,9", "0,63", "62,9", "0,63", "4,00"}, {Txt(f, "Label162"), Txt(f, "Label165"), Txt(f, "Label171"), Txt(f, "Label173"), Txt(f, "Label168")})
    End Sub

    <Fact>
    Public Sub RondendurchmesserAusDerSummeUndDerListe()
        Setze(f, "TextBox10", "10", "TextBox4", "10", "TextBox5", "7", "TextBox13", "1", "TextBox14", "2")
        Klick(f, "Button7")
        Klick(f, "Button5")
        Klick(f, "Button11")
        Assert.Equal({"298,57", "2,99", "3,00", "3,00"}, {Txt(f, "Label119"), Txt(f, "Label120"), Txt(f, "TextBox17"), Txt(f, "Label128")})
        ' The dot marks literal reset text, while computed values use the comma.
        Assert.Equal({"0.00", "0.00", "0.00"}, {Txt(f, "Label94"), Txt(f, "Label95"), Txt(f, "Label171")})
        Klick(f, "Button12")
        Assert.Equal({"19,5", "1,95"}, {Txt(f, "Label131"), Txt(f, "Label133")})
        Setze(f, "TextBox4", "0")
        Klick(f, "Button5")
        Klick(f, "Button11")
        Klick(f, "Button8")
        Assert.Equal({"78,57", "10", "1,00"}, {Txt(f, "Label58"), Txt(f, "Label69"), Txt(f, "Label76")})
    End Sub

    <Fact>
    Public Sub DurchmesserAusEingegebenerFlaecheOderNichts()
        Setze(f, "TextBox11", "78,57", "TextBox12", "0")
        Klick(f, "Button9")
        Klick(f, "Button10")
        ' Label71 still shows its own name, so neither handler writes it when TextBox12 is 0.
        Assert.Equal({"10", "1,00", "Label71"}, {Txt(f, "Label70"), Txt(f, "Label77"), Txt(f, "Label71")})
    End Sub

    <Fact>
    Public Sub GrenzwertBetaMax()
        Setze(f, "TextBox20", "100", "TextBox21", "2")
        Dim p = Ctl(f, "PictureBox5")
        ' OnClick is protected, so reflection raises the picture box's click.
        p.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p, {EventArgs.Empty})
        ' 200 = 100 · 2 and 50 = 100 / 2.
        Assert.Equal({"200", "50"}, {Txt(f, "Label143"), Txt(f, "Label146")})
        Assert.True(Ctl(f, "Label150").Visible)
    End Sub

    <Fact>
    Public Sub VolumenKonstantFuerFuenfBlechdicken()
        Setze(f, "TextBox10", "10", "TextBox13", "1", "TextBox11", "78,57")
        For Each b In {"Button7", "Button11", "Button8", "Button12", "Button9", "Button15"}
            Klick(f, b)
        Next
        ' The base 78.57 shows as 78,6, and Label202 takes Label69's 10. Each diameter is sqrt(28
        ' · 78.57 / (22 · t)) = sqrt(100 / t), so 14,1 and 5,8 fit thicknesses of 0.5 and 3.
        Assert.Equal({"78,6", "10", "14,1", "5,8"}, {Txt(f, "Label182"), Txt(f, "Label202"), Txt(f, "Label185"), Txt(f, "Label193")})
        ' Label232 equals Label185 because TextBox11 holds the same 78,57 as the base.
        Assert.Equal({"1", "16,0", "14,1"}, {Txt(f, "Label212"), Txt(f, "Label214"), Txt(f, "Label232")})
    End Sub

    <Fact>
    Public Sub VolumenGo()
        Setze(f, "TextBox25", "10", "TextBox26", "1")
        Klick(f, "Button16")
        ' The volume is 22/28 · 10² · 1 = 78.6, and sqrt(100 / t) gives 14,1, 10,0 and 5,8 for t =
        ' 0.5, 1 and 3.
        Assert.Equal({"78,6", "14,1", "10,0", "5,8"}, {Txt(f, "Label243"), Txt(f, "Label254"), Txt(f, "Label255"), Txt(f, "Label259")})
    End Sub

    <Fact>
    Public Sub KnoepfeFuehrenWeiter()
        Assert.NotNull(Oeffne(Of rondenvolumen)(f, "Button2"))
        ' Opening rondenvolumen leaves this window open.
        Assert.False(f.IsDisposed)
        Dim start = Offen(Of Form1)()
        Assert.NotSame(start, Oeffne(Of Form1)(f, "Button1"))
        ' Button1 closes this window and opens a new start form instead of reusing the old one.
        Assert.True(f.IsDisposed)
        Dim f2 = Zeige(Of rondenflaeche)()
        Dim rv = Offen(Of rondenvolumen)()
        ' Button17 likewise replaces this window with a new rondenvolumen.
        Assert.NotSame(rv, Oeffne(Of rondenvolumen)(f2, "Button17"))
        Assert.True(f2.IsDisposed)
        Dim f3 = Zeige(Of rondenflaeche)()
        Klick(f3, "Button3")
        Assert.True(f3.IsDisposed)
    End Sub
End Class
