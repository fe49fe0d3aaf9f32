''' <summary>
''' Tests the length converter reached from the start form: the meter results, the input checks and
''' the round trip to infolängen.
''' </summary>
Public Class LaengenTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        AlleSchliessen()
    End Sub

    Private Function OeffneLaenge() As länge
        ' Opens the start form, then umrechnen through its Button6, then länge through Button1
        ' there.
        Return Oeffne(Of länge)(Oeffne(Of umrechnen)(Zeige(Of Form1)(), "Button6"), "Button1")
    End Function

    <Fact>
    Public Sub MetalldrueckenOeffnetBeideRechner()
        Dim m = Oeffne(Of metalldruecken)(Zeige(Of Form1)(), "Button10")
        Assert.NotNull(Oeffne(Of rondenflaeche)(m, "Button1"))
        Assert.NotNull(Oeffne(Of rondenvolumen)(m, "Button2"))
        Klick(m, "Button3")
        Assert.True(m.IsDisposed)
    End Sub

    <Fact>
    Public Sub LaengeRechnetInMeter()
        Dim f = OeffneLaenge()
        Dim liste = CType(Ctl(f, "ListBox1"), ListBox)
        liste.SelectedIndex = 0
        Setze(f, "TextBox1", "2")
        Klick(f, "Button1")
        ' 2 × 0.0254 = 0.0508. The comma shows that the tests expect a culture with a comma as
        ' decimal separator.
        Assert.Equal("0,0508 m", Txt(f, "Label3"))
        liste.SelectedItem = "Seemeile"
        Setze(f, "TextBox1", "1")
        Klick(f, "Button1")
        ' Seemeile must sit at the index of factor 1852 for this to hold.
        Assert.Equal("1852 m", Txt(f, "Label3"))
    End Sub

    <Fact>
    Public Sub LaengeFragtNachEinheitUndMenge()
        Dim f = OeffneLaenge()
        Setze(f, "TextBox1", "2")
        ' The unit is checked before the amount, so only one message appears.
        Assert.Equal({"Bitte eine Längeneinheit auswählen!"}, MitMsgBox(Sub() Klick(f, "Button1")))
        CType(Ctl(f, "ListBox1"), ListBox).SelectedIndex = 1
        Setze(f, "TextBox1", "")
        Assert.Equal({"Bitte Menge eingeben!"}, MitMsgBox(Sub() Klick(f, "Button1")))
        ' Both checks exit before Label3 is written, so it is still empty.
        Assert.Equal("", Txt(f, "Label3"))
    End Sub

    <Fact>
    Public Sub LaengeUndInfoseiteFuehrenZueinander()
        Dim f = OeffneLaenge()
        Dim info = Oeffne(Of infolängen)(f, "Button2")
        Assert.True(f.IsDisposed)
        Assert.StartsWith("Heute ist die Seemeile", Txt(info, "Label45"))
        Dim zurueck = Oeffne(Of länge)(info, "Button2")
        ' Going back builds a new länge rather than reusing the closed one.
        Assert.NotSame(f, zurueck)
        Assert.True(info.IsDisposed)
        Dim info2 = Oeffne(Of infolängen)(zurueck, "Button2")
        Dim start = Offen(Of Form1)()
        Assert.NotSame(start, Oeffne(Of Form1)(info2, "Button1"))
        Assert.True(info2.IsDisposed)
    End Sub
End Class
