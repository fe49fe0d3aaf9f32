''' <summary>
''' Drives the rondenvolumen form through its text boxes and buttons and compares the shown texts
''' exactly, including decimal commas and rounding. The constructor reaches a fresh form from Form1
''' through metalldruecken, and Dispose calls AlleSchliessen after each test, so no form state
''' carries from one test to the next. Tests type values with Setze and press buttons with Klick in
''' the order the form needs: part results must exist before Button11 totals them, and the total
''' comes before the reverse calculations. MitMsgBox returns the message box texts raised by the
''' wrapped clicks.
''' </summary>
Public Class RondenvolumenTests
    Implements IDisposable

    Private ReadOnly f As rondenvolumen

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts on an untouched
    ''' rondenvolumen form reached by two button clicks.
    ''' </summary>
    Public Sub New()
        Dim m = Oeffne(Of metalldruecken)(Zeige(Of Form1)(), "Button10")
        f = Oeffne(Of rondenvolumen)(m, "Button2")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AlleSchliessen()
    End Sub

    <Fact>
    Public Sub FlaecheUndGewichtJedesTeils()
        ' The expected values match areas taken with 22/7 for pi: 10 in TextBox10 yields 22/7 ·
        ' 10² / 4 = 78,57, not 78,54.
        Setze(f, "TextBox1", "3", "TextBox3", "8", "TextBox30", "7,85", "TextBox4", "10", "TextBox5", "7",
              "TextBox6", "4", "TextBox8", "10", "TextBox9", "16", "TextBox10", "10", "TextBox22", "10", "TextBox23", "2",
              "TextBox20", "40", "TextBox21", "20", "TextBox28", "5")
        ' All seven part buttons are pressed first, and the assertions then read every result row
        ' at once.
        For Each b In {"Button4", "Button5", "Button6", "Button7", "Button13", "Button14", "Button18"}
            Klick(f, b)
        Next
        Assert.Equal({"5,00", "62,86", "0,63", "493,43", "0,49"}, {Txt(f, "TextBox2"), Txt(f, "Label13"), Txt(f, "Label16"), Txt(f, "Label326"), Txt(f, "Label327")})
        ' These summary fields repeat the values of the first row above.
        Assert.Equal({"62,86", "0,63", "493,43", "0,49"}, {Txt(f, "Label94"), Txt(f, "Label102"), Txt(f, "Label280"), Txt(f, "Label281")})
        Assert.Equal({"220,00", "2,20", "220,00", "0,22", "220,00"}, {Txt(f, "Label25"), Txt(f, "Label28"), Txt(f, "Label318"), Txt(f, "Label319"), Txt(f, "Label93")})
        Assert.Equal({"5,00", "204,29", "2,04", "204,29", "0,20", "2,04"}, {Txt(f, "TextBox7"), Txt(f, "Label40"), Txt(f, "Label43"), Txt(f, "Label334"), Txt(f, "Label335"), Txt(f, "Label103")})
        ' Each value also appears scaled by fixed factors: 78,57 is shown again as 0,79 (÷100) and
        ' as 0,08 (÷1000).
        Assert.Equal({"78,57", "0,79", "78,57", "0,08", "78,57"}, {Txt(f, "Label49"), Txt(f, "Label52"), Txt(f, "Label264"), Txt(f, "Label267"), Txt(f, "Label92")})
        Assert.Equal({"5", "314,3"}, {Txt(f, "TextBox24"), Txt(f, "Label159")})
        Assert.Equal({"62,9", "0,63", "62,9", "0,06", "4,00"}, {Txt(f, "Label162"), Txt(f, "Label165"), Txt(f, "Label346"), Txt(f, "Label347"), Txt(f, "Label168")})
        Assert.Equal({"942,9", "9,43", "4714,3", "4,71", "10,0"}, {Txt(f, "Label141"), Txt(f, "Label142"), Txt(f, "Label147"), Txt(f, "Label148"), Txt(f, "Label307")})
    End Sub

    <Fact>
    Public Sub NullFlaecheSetztDieSummenzeilenAufNull()
        Setze(f, "TextBox6", "0", "TextBox8", "0", "TextBox9", "0")
        Klick(f, "Button6")
        ' With all three inputs at zero, the totals read "0.00" with a point, unlike the
        ' comma-formatted results, so the exact text is pinned.
        Assert.Equal({"0.00", "0.00", "0.00", "0.00"}, {Txt(f, "Label95"), Txt(f, "Label103"), Txt(f, "Label285"), Txt(f, "Label286")})
    End Sub

    <Fact>
    Public Sub GesamtgewichtUeberBerechneteUndLeereTeile()
        Setze(f, "TextBox10", "10", "TextBox1", "3", "TextBox3", "8", "TextBox13", "2", "TextBox34", "7,857")
        Klick(f, "Button7")
        Klick(f, "Button4")
        ' Only Button7 and Button4 were computed, so the total is 78,57 + 62,86 = 141,43, while
        ' the untouched parts stay "0.00".
        Klick(f, "Button11")
        Assert.Equal({"141,43", "1,42", "141,43", "0,14"}, {Txt(f, "Label119"), Txt(f, "Label120"), Txt(f, "Label311"), Txt(f, "Label312")})
        Assert.Equal({"0.00", "0.00", "0.00", "0.00"}, {Txt(f, "Label93"), Txt(f, "Label95"), Txt(f, "Label171"), Txt(f, "Label297")})
        ' The 2 in TextBox13 shows up as 200 in Label116, the same ×100 factor that the part rows
        ' use.
        Assert.Equal({"2,00", "200", "7,86", "7,86", "7,857"}, {Txt(f, "TextBox17"), Txt(f, "Label116"), Txt(f, "TextBox41"), Txt(f, "Label122"), Txt(f, "Label128")})
        ' Button8 and Button12 must be enabled after the total, because DurchmesserZurueck presses
        ' them next.
        Assert.True(Ctl(f, "Button8").Enabled And Ctl(f, "Button12").Enabled)
    End Sub

    <Fact>
    Public Sub GesamtgewichtOhneBlechdickeSchliesstDasFenster()
        Setze(f, "TextBox27", "0")
        ' A zero in TextBox27 makes Button11 show this message and close the form instead of
        ' computing.
        Assert.Equal({"Bitte Wandstärke bzw. Blechdicke s1 der Ronde eingben!"}, MitMsgBox(Sub() Klick(f, "Button11")))
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub DurchmesserZurueck()
        Setze(f, "TextBox10", "10", "TextBox34", "7,857")
        Klick(f, "Button7")
        Klick(f, "Button11")
        Klick(f, "Button8")
        Klick(f, "Button12")
        Assert.Equal({"78,57", "10", "1,00"}, {Txt(f, "TextBox44"), Txt(f, "Label69"), Txt(f, "Label76")})
        Assert.Equal({"7,86", "100", "10,00"}, {Txt(f, "TextBox43"), Txt(f, "Label131"), Txt(f, "Label133")})
        Setze(f, "TextBox11", "78,57", "TextBox42", "1", "TextBox12", "7,857")
        ' Both messages appear even with values typed in, yet the results still show up in Label70
        ' to Label78 afterwards.
        Assert.Equal({"Bitte Flächenwert eingeben", "Bitte Volumenwert eingeben"}, MitMsgBox(Sub()
                                                                                                 Klick(f, "Button9")
                                                                                                 Klick(f, "Button10")
                                                                                             End Sub))
        Assert.Equal({"10", "1,00", "100", "10,00"}, {Txt(f, "Label70"), Txt(f, "Label77"), Txt(f, "Label71"), Txt(f, "Label78")})
    End Sub

    <Fact>
    Public Sub DurchmesserZurueckAusDenSummenWennNichtsEingegeben()
        Setze(f, "TextBox13", "1", "TextBox34", "7,857")
        Klick(f, "Button11")
        Assert.Equal({"Bitte Flächenwert eingeben", "Bitte Blechdicke eingeben"}, MitMsgBox(Sub()
                                                                                                Klick(f, "Button9")
                                                                                                Klick(f, "Button10")
                                                                                            End Sub))
        ' With TextBox11 empty, Button9 takes 100 from the total (1 × 100) and derives 11,3, which
        ' matches √(4 · 100 / (22/7)) ≈ 11,28. TextBox12 keeps its label text because no thickness
        ' was given.
        Assert.Equal({"100", "11,3", "Volumen in cm³"}, {Txt(f, "TextBox11"), Txt(f, "Label70"), Txt(f, "TextBox12")})
        Setze(f, "TextBox42", "1")
        Assert.Equal({"Bitte Volumenwert eingeben"}, MitMsgBox(Sub() Klick(f, "Button10")))
        ' Once TextBox42 holds 1, the volume message still appears, but TextBox12 is now filled
        ' with 7,86.
        Assert.Equal({"7,86", "100"}, {Txt(f, "TextBox12"), Txt(f, "Label71")})
    End Sub

    <Fact>
    Public Sub EinmessenFuerFuenfBlechdicken()
        Setze(f, "TextBox10", "10", "TextBox34", "1", "TextBox11", "78,57")
        Klick(f, "Button7")
        Klick(f, "Button11")
        Klick(f, "Button8")
        Klick(f, "Button12")
        ' Button9 raises a message box here, and its text is not checked.
        MitMsgBox(Sub() Klick(f, "Button9"))
        Klick(f, "Button15")
        ' Only a few cells of the table filled by Button15 are checked, starting from area 78,6 at
        ' 10.
        Assert.Equal({"78,6", "10", "14,1", "5,8"}, {Txt(f, "Label182"), Txt(f, "Label202"), Txt(f, "Label185"), Txt(f, "Label193")})
        Assert.Equal({"1", "16,0", "78,6", "14,1"}, {Txt(f, "Label212"), Txt(f, "Label214"), Txt(f, "Label228"), Txt(f, "Label232")})
    End Sub

    <Fact>
    Public Sub VolumenGo()
        Setze(f, "TextBox25", "10", "TextBox26", "1")
        Klick(f, "Button16")
        ' Button16 works from its own two inputs and gives the same 78,6 and 14,1 as the table in
        ' the previous test.
        Assert.Equal({"78,6", "14,1", "10,0", "5,8"}, {Txt(f, "Label243"), Txt(f, "Label254"), Txt(f, "Label255"), Txt(f, "Label259")})
    End Sub

    <Fact>
    Public Sub KnoepfeFuehrenWeiter()
        Dim start = Offen(Of Form1)()
        ' Button1 leads to a new Form1, not the one shown first, and closes this form.
        Assert.NotSame(start, Oeffne(Of Form1)(f, "Button1"))
        Assert.True(f.IsDisposed)
        Dim f2 = Zeige(Of rondenvolumen)()
        Assert.NotNull(Oeffne(Of metalldruecken)(f2, "Button2"))
        Assert.NotNull(Oeffne(Of rondenflaeche)(f2, "Button17"))
        Assert.True(f2.IsDisposed)
        Dim f3 = Zeige(Of rondenvolumen)()
        ' Button3 is checked only for closing the form.
        Klick(f3, "Button3")
        Assert.True(f3.IsDisposed)
    End Sub
End Class
