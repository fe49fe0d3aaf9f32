Partial Public Class rondenflaeche
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label13 receives the cone's lateral area from Button4. Button11 checks it for "leer" before
    ''' it sums the cone's copy in Label94.
    ''' </summary>
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label49 and Label52 hold the circle area and its hundredth from Button7. Button11 sums their
    ''' copies in Label92 and Label100, not these labels themselves.
    ''' </summary>
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label58 and Label61 receive the two formatted totals from Button11. Button8 parses Label58
    ''' back as an area and turns it into a diameter.
    ''' </summary>
    Friend WithEvents Label58 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button8 is switched on by Button11, so the diameter back-calculation can only be clicked
    ''' once a total has been built.
    ''' </summary>
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label92 to Label95 carry the full areas of circle, cylinder, cone and frustum into
    ''' Button11's first sum. Label100 to Label103 carry the same values divided by 100 into the
    ''' second sum.
    ''' </summary>
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox13, TextBox14, TextBox15, TextBox16, TextBox18 and TextBox19 are the six lengths that
    ''' Button11 adds into TextBox17. All six must hold numeric text.
    ''' </summary>
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label119 holds the summed areas and Label120 the summed hundredths. Button15 copies Label119
    ''' as its base value.
    ''' </summary>
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button12 is made visible by Button11 only when the length total is non-zero.
    ''' </summary>
    Friend WithEvents Button12 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label128 keeps the non-zero length total from Button11. Button12 and Button15 read it back
    ''' as a number.
    ''' </summary>
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label150 is hidden by PictureBox5 whenever the count in TextBox21 is not 2.
    ''' </summary>
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label168 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label171 and Label173 receive Button14's area and its hundredth. Button11 adds them as the
    ''' fifth summand of each total, or uses 0.00 when Label162 reads "leer".
    ''' </summary>
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label184, Label186, Label188, Label190 and Label192 are read by Button15 as divisors. Their
    ''' text must parse as numbers, or the division throws.
    ''' </summary>
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label246 to Label251 are the six divisors Button16 applies to the volume. Each must hold
    ''' numeric text.
    ''' </summary>
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Text is converted to Double implicitly with the current culture; Format writes back with the
    ''' same separator, so later reads of these labels parse again.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        ' uma is the diameter read from TextBox10. DI is the circle area and KOMMA the same area
        ' divided by 100.
        Dim uma, DI, KOMMA As Double
        uma = TextBox10.Text
        ' d·d·22/28 is d²·(22/7)/4, e.g. 10 gives 78.57; KOMMA is the same value divided by 100,
        ' here 0.79.
        DI = uma * uma * 22 / 28
        KOMMA = DI / 100 'DI = hier noch zwei Nullen am Ende
        Label49.Text = Format(DI, "####0.00")
        Label52.Text = Format(KOMMA, "####0.00")

        ' The copies in Label92 and Label100 are the values Button11 later sums for the circle.
        ' The original labels stay unchanged for display.
        Label92.Text = Label49.Text
        Label100.Text = Label52.Text
        'eventuell noch Nullstellen ausbügeln
        If Label49.Text = 0 Then
            Label92.Text = "0.00"
            Label100.Text = ".00"
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Kegel: Mantellinie l aus h und d, dann Mantelfläche
        Dim h, d, l, A As Double
        h = TextBox1.Text
        d = TextBox3.Text
        ' Slant height from the height and the radius d/2. For example, h 4 and d 6 give Sqrt(16 +
        ' 9) = 5.
        l = Math.Sqrt(h * h + d * d / 4)
        TextBox2.Text = Format(l, "####0.00")
        ' Lateral area π·r·l with π as 22/7 and r = d/2, written as l·d·22/14. For l 5 and d 6
        ' this is 660/14 = 47.14.
        A = l * d * 22 / 14
        Label13.Text = Format(A, "####0.00")
        ' Label16 gets the same area divided by 100. Its copy in Label102 forms the cone's part of
        ' Button11's second sum.
        Label16.Text = Format(A / 100, "####0.00")
        Label94.Text = Label13.Text
        Label102.Text = Label16.Text
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'Zylinder: Mantelfläche
        Dim h, d, A As Double
        h = TextBox4.Text
        d = TextBox5.Text
        ' Cylinder lateral area π·d·h with π as 22/7. For example, d 7 and h 10 give 220.00.
        A = d * h * 22 / 7
        Label25.Text = Format(A, "####0.00")
        Label28.Text = Format(A / 100, "####0.00")
        Label93.Text = Label25.Text
        Label101.Text = Label28.Text
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'Kegelstumpf: Mantellinie l aus h, d und D, dann Mantelfläche
        Dim h, d, DG, l, A As Double
        h = TextBox6.Text
        d = TextBox8.Text
        DG = TextBox9.Text
        ' Slant height uses the difference of the radii, (DG - d)/2. For example, h 4, d 4 and DG
        ' 10 give Sqrt(16 + 9) = 5.
        l = Math.Sqrt(h * h + ((DG - d) / 2) ^ 2)
        TextBox7.Text = Format(l, "####0.00")
        ' Frustum lateral area π·(r1 + r2)·l written as l·(d + DG)·22/14. With l 5, d 4 and DG 10
        ' this is 5·14·22/14 = 110.00.
        A = l * (d + DG) * 22 / 14
        Label40.Text = Format(A, "####0.00")
        Label43.Text = Format(A / 100, "####0.00")
        Label95.Text = Label40.Text
        Label103.Text = Label43.Text
    End Sub

    ''' <summary>
    ''' Closes this form and opens a new Form1. The handler keeps running after Close, so the new
    ''' form is still created and shown.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Startseite
        Me.Close()
        Dim NewForm As New Form1
        NewForm.Show()
    End Sub

    ''' <summary>
    ''' Opens another rondenvolumen form on each click while this form stays open.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Gewicht einer Ronde
        Dim neuform As New rondenvolumen
        neuform.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Close()
    End Sub

    ''' <summary>
    ''' Builds the area total and the hundredths total from the copy labels, then adds the six
    ''' lengths. Shapes whose result label still reads "leer" get 0.00 copies, so the later
    ''' conversions see numbers.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        'Nullstellen als Summanden zulassen
        If Label49.Text = "leer" Then
            Label92.Text = "0.00"
            Label100.Text = "0.00"
        End If

        If Label25.Text = "leer" Then
            Label93.Text = "0.00"
            Label101.Text = "0.00"
        End If

        If Label13.Text = "leer" Then
            Label94.Text = "0.00"
            Label102.Text = "0.00"
        End If

        If Label40.Text = "leer" Then
            Label95.Text = "0.00"
            Label103.Text = "0.00"
        End If

        If Label162.Text = "leer" Then
            Label171.Text = "0.00"
            Label173.Text = "0.00"
        End If
        ' eins, zwei and the FUM variables are reused for the area sum, the hundredths sum and the
        ' length sum. Each is assigned before it is read.
        Dim gesamt, uma, KOMMA, eins, zwei, FUM1, FUM2, FUM3, FUM4, FUM5 As Double

        eins = Label92.Text
        zwei = Label93.Text
        FUM1 = Label94.Text
        FUM2 = Label95.Text
        FUM5 = Label171.Text
        ' Every summand label must parse as a number under the current culture. Otherwise the
        ' implicit conversion throws before Label119 is written.
        gesamt = eins + zwei + FUM1 + FUM2 + FUM5
        Label119.Text = Format(gesamt, "####0.00")
        'Komma mit zusammenzählen
        eins = Label100.Text
        zwei = Label101.Text
        FUM1 = Label102.Text
        FUM2 = Label103.Text
        FUM3 = Label173.Text
        KOMMA = eins + zwei + FUM1 + FUM2 + FUM3
        Label120.Text = Format(KOMMA, "####0.00")


        'jetzt Rohr-Umfang fest
        Button8.Enabled = True
        'Länge zusammenzählen
        eins = TextBox13.Text
        zwei = TextBox14.Text
        FUM1 = TextBox15.Text
        FUM2 = TextBox16.Text
        FUM3 = TextBox18.Text
        FUM4 = TextBox19.Text

        ' Each length box is converted implicitly, so an empty or non-numeric box throws
        ' InvalidCastException and stops the whole handler after the area totals are already
        ' written.
        uma = eins + zwei + FUM1 + FUM2 + FUM3 + FUM4

        TextBox17.Text = Format(uma, "####0.00")
        'Flächeninhalt rein und Umfang raus
        Label58.Text = Label119.Text
        Label61.Text = Label120.Text
        ' TextBox17 holds the formatted text, which is compared numerically; Label128 and Button12
        ' change only for a non-zero length total.
        If TextBox17.Text = 0 Then
        Else
            Label128.Text = Format(uma, "####0.00")
            Button12.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Back-calculates a diameter from the area total in Label58. Label69 shows it to one decimal
    ''' and Label76 shows it divided by 10 to two decimals.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        'DI rueckrechnen 
        Dim DI, uma As Double
        uma = Label58.Text
        ' Inverse of the area formula, d = Sqrt(28·A/22), so 78.57 gives back 10.0; a negative
        ' area yields NaN.
        DI = Math.Sqrt(28 * uma / 22)
        ' Label69 is later copied by Button15 into Label195 and from there into Label202.
        Label69.Text = Format(DI, "###0.#")
        Label76.Text = Format(DI / 10, "###0.00")
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        'DI rueckrechnen 
        Dim DI, uma As Double
        ' Label128 is set by Button11 to the summed lengths from TextBox17, and only when that sum
        ' is non-zero; the result is shown ×10 in Label131.
        uma = Label128.Text
        DI = Math.Sqrt(28 * uma / 22)
        Label131.Text = Format(10 * DI, "###0.#")
        ' Label133 holds the unscaled diameter to two decimals, next to the ×10 value in Label131.
        Label133.Text = Format(DI, "###0.00")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Stops before Sqrt for zero or negative input; empty or non-numeric text still throws on
        ' the comparison.
        If TextBox11.Text <= 0 Then
            Exit Sub
        Else
            Dim DINNH, uma As Double
            uma = TextBox11.Text
            DINNH = Math.Sqrt(28 * uma / 22)
            ' Label70 is later copied into Label233 by Button15. TextBox11 itself is read again
            ' there with CDbl.
            Label70.Text = Format(DINNH, "###0.#")
            Label77.Text = Format(DINNH / 10, "###0.00")
        End If
    End Sub

    ''' <summary>
    ''' Works like Button9 but for TextBox12. It shows 10 times the diameter in Label71 and the
    ''' plain diameter in Label78, and zero or negative input leaves both labels unchanged.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If TextBox12.Text <= 0 Then
            Exit Sub
        Else
            Dim DINNH, uma As Double
            uma = TextBox12.Text
            DINNH = Math.Sqrt(28 * uma / 22)
            Label71.Text = Format(10 * DINNH, "###0.#")
            Label78.Text = Format(DINNH, "###0.00")
        End If
    End Sub

    ''' <summary>
    ''' Multiplies a count by a size into DI and derives t as half of what remains after one size is
    ''' removed. For example, seite 3 and seiten 4 give DI 12 and t 4.5.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Dim seiten, seite, DI, t As Double
        seite = TextBox20.Text
        seiten = TextBox21.Text
        ' Label150 is only ever hidden here, never shown again.
        If seiten <> 2 Then
            Label150.Visible = False
        End If
        DI = seiten * seite
        Label143.Text = Format(DI, "###0.#")
        't Rückrechnung
        t = (DI - seite) / 2
        Label146.Text = Format(t, "###0.#")
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim DI, t, INHALT As Double
        DI = TextBox22.Text
        ' Half of DI goes to TextBox24 rounded to one decimal, so Button14 reads the rounded
        ' value. For example, DI 7 gives 3.5.
        t = DI / 2
        TextBox24.Text = Format(t, "###0.#")
        ' (22/7)·DI², with DI squared rather than halved, e.g. DI 7 gives 154.0; t goes to
        ' TextBox24, which Button14 reads as its radius.
        INHALT = DI * DI * 22 / 7
        Label159.Text = Format(INHALT, "###0.#")
    End Sub

    ''' <summary>
    ''' Reads LOR and t, where t is normally filled by Button13 through TextBox24. It writes the
    ''' area both to the display labels and to Label171/Label173, which Button11 adds as its fifth
    ''' summand.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click


        Dim LOR, t, INHALT, SETI As Double

        LOR = TextBox23.Text
        t = TextBox24.Text



        'Inhalt Seitenfläche
        INHALT = (LOR * 2 * 22 * t) / 7
        Label162.Text = Format(INHALT, "###0.#")
        Label165.Text = Format(INHALT / 100, "###0.00")
        'und dann weiter für die eigentliche Grundfläche
        Label171.Text = Format(INHALT, "###0.#")
        Label173.Text = Format(INHALT / 100, "###0.00")

        'Höhe des Kugelabschnitts
        SETI = Math.Sqrt(LOR * (2 * t - LOR))
        Label168.Text = Format(SETI, "###0.00")

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Every share is converted back to a diameter with Sqrt(28·A/22).
        Dim grund, eingabe, liste, durchmesser, flaeche As Double

        ' Reads values written by Button11, Button8 and Button9; if those labels still hold
        ' non-numeric text the conversions throw.
        Label176.Text = Label119.Text
        Label195.Text = Label69.Text
        Label202.Text = Label195.Text

        grund = Label176.Text
        Label182.Text = Format(grund, "###0.#")
        're-use like above
        Label206.Text = Label128.Text
        Label215.Text = Label131.Text

        liste = Label206.Text
        Label212.Text = Format(liste, "###0.#")
        're-use like above
        Label224.Text = CDbl(TextBox11.Text)
        Label233.Text = Label70.Text

        eingabe = Label224.Text
        Label228.Text = Format(eingabe, "###0.#")

        'grundfläche variable und rechnung folgt
        flaeche = grund / Label184.Text
        durchmesser = Math.Sqrt(28 * flaeche / 22)
        Label185.Text = Format(durchmesser, "###0.0")
        flaeche = grund / Label186.Text
        durchmesser = Math.Sqrt(28 * flaeche / 22)
        Label187.Text = Format(durchmesser, "###0.0")
        flaeche = grund / Label188.Text
        durchmesser = Math.Sqrt(28 * flaeche / 22)
        Label189.Text = Format(durchmesser, "###0.0")
        flaeche = grund / Label190.Text
        durchmesser = Math.Sqrt(28 * flaeche / 22)
        Label191.Text = Format(durchmesser, "###0.0")
        flaeche = grund / Label192.Text
        durchmesser = Math.Sqrt(28 * flaeche / 22)
        Label193.Text = Format(durchmesser, "###0.0")

        ' liste is the length total from Label128, and these results are shown ×10.
        flaeche = liste / Label184.Text
        durchmesser = Math.Sqrt(28 * flaeche / 22)
        Label214.Text = Format(10 * durchmesser, "###0.0")
        flaeche = liste / Label186.Text
        durchmesser = Math.Sqrt(28 * flaeche / 22)
        Label216.Text = Format(10 * durchmesser, "###0.0")
        flaeche = liste / Label188.Text
        durchmesser = Math.Sqrt(28 * flaeche / 22)
        Label217.Text = Format(10 * durchmesser, "###0.0")
        flaeche = liste / Label190.Text
        durchmesser = Math.Sqrt(28 * flaeche / 22)
        Label218.Text = Format(10 * durchmesser, "###0.0")
        flaeche = liste / Label192.Text
        durchmesser = Math.Sqrt(28 * flaeche / 22)
        Label219.Text = Format(10 * durchmesser, "###0.0")

        ' eingabe is TextBox11's value, so each result here is the diameter Button9 would give for
        ' that share of the input.
        flaeche = eingabe / Label184.Text
        durchmesser = Math.Sqrt(28 * flaeche / 22)
        Label232.Text = Format(durchmesser, "###0.0")
        flaeche = eingabe / Label186.Text
        durchmesser = Math.Sqrt(28 * flaeche / 22)
        Label234.Text = Format(durchmesser, "###0.0")
        flaeche = eingabe / Label188.Text
        durchmesser = Math.Sqrt(28 * flaeche / 22)
        Label235.Text = Format(durchmesser, "###0.0")
        flaeche = eingabe / Label190.Text
        durchmesser = Math.Sqrt(28 * flaeche / 22)
        Label236.Text = Format(durchmesser, "###0.0")
        flaeche = eingabe / Label192.Text
        durchmesser = Math.Sqrt(28 * flaeche / 22)
        Label237.Text = Format(durchmesser, "###0.0")

    End Sub

    Private Sub Label69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label69.Click

    End Sub

    ''' <summary>
    ''' Turns a cylinder's diameter and height into a volume, using π/4 as 22/28. The volume is then
    ''' split by six divisors and each share is turned into a diameter.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim DIAM, HEIGHT, INHALT, VOL, DURCHMESSER As Double

        DIAM = TextBox25.Text
        HEIGHT = TextBox26.Text
        'inhalt für die Grundfläche!
        INHALT = 22 * DIAM * DIAM / 28
        VOL = HEIGHT * INHALT
        Label243.Text = Format(VOL, "###0.0")

        ' The volume is split by each label's divisor and every share is turned back into a
        ' diameter below.
        Dim FLAECHE1 As Double = VOL / Label246.Text
        Dim FLAECHE2 As Double = VOL / Label247.Text
        Dim FLAECHE3 As Double = VOL / Label248.Text
        Dim FLAECHE4 As Double = VOL / Label249.Text
        Dim FLAECHE5 As Double = VOL / Label250.Text
        Dim FLAECHE6 As Double = VOL / Label251.Text

        ' Each share is treated as an area. For example, a volume of 157.14 divided by 2 is 78.57,
        ' which gives diameter 10.0.
        DURCHMESSER = Math.Sqrt(28 * FLAECHE1 / 22)
        Label254.Text = Format(DURCHMESSER, "###0.0")

        DURCHMESSER = Math.Sqrt(28 * FLAECHE2 / 22)
        Label255.Text = Format(DURCHMESSER, "###0.0")

        DURCHMESSER = Math.Sqrt(28 * FLAECHE3 / 22)
        Label256.Text = Format(DURCHMESSER, "###0.0")

        DURCHMESSER = Math.Sqrt(28 * FLAECHE4 / 22)
        Label257.Text = Format(DURCHMESSER, "###0.0")

        DURCHMESSER = Math.Sqrt(28 * FLAECHE5 / 22)
        Label258.Text = Format(DURCHMESSER, "###0.0")

        DURCHMESSER = Math.Sqrt(28 * FLAECHE6 / 22)
        Label259.Text = Format(DURCHMESSER, "###0.0")

    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' The rest of this handler still runs after Close(), so the volume form is created and
        ' shown afterwards.
        Close()
        Dim rz As rondenvolumen = New rondenvolumen()
        rz.Show()

    End Sub


End Class
