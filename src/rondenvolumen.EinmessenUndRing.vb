' This form turns entered or copied numbers into circle diameters, cylinder volumes and ring
' figures. Each button handler reads its inputs from text boxes or labels, converts the text to
' Double, and writes the formatted results back into labels. Button15 takes three source values
' and, for each one, divides it by each of five divisor labels, then converts each quotient into
' the diameter of a circle with that area. Button16 computes a cylinder volume and splits it
' across six divisor labels in the same way. Button18 works out the area, volume and wall
' thickness of a ring, and Button17 replaces this form with a new rondenflaeche form.
Partial Public Class rondenvolumen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are declared WithEvents so that Handles clauses such as Label69.Click can
    ''' bind to them. Several labels are read back as numbers (the divisors Label184 to Label192 and
    ''' Label246 to Label251), so their text must stay numeric, or the implicit conversions below
    ''' throw.
    ''' </summary>
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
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
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label


    'Einmessen
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' The order matters: Label202 copies Label195 only after Label195 has been refreshed, and
        ' grund is parsed from Label176 after the copy.
        Label176.Text = Label119.Text
        Label195.Text = Label69.Text
        Label202.Text = Label195.Text
        Dim grund As Double
        ' Assigning label text to a Double converts it using the current culture. An empty or
        ' non-numeric text throws InvalidCastException.
        grund = Label176.Text
        ' With "###0.#" at most one decimal shows, so 1234.56 becomes "1234.6" and 12 becomes
        ' "12".
        Label182.Text = Format(grund, "###0.#")

        Label206.Text = Label128.Text
        Label215.Text = Label131.Text
        Dim liste As Double
        liste = Label206.Text
        Label212.Text = Format(liste, "###0.#")

        ' The round trip through CDbl rejects non-numeric input at once and rewrites the text in
        ' canonical form, for example "12,50" becomes "12,5" in a comma-decimal culture.
        Label224.Text = CStr(CDbl(TextBox11.Text))
        Label233.Text = Label70.Text
        Dim eingabe As Double
        eingabe = Label224.Text
        Label228.Text = Format(eingabe, "###0.#")


        'Einheitenrechnungen
        Dim durchmesser1, flaeche1 As Double
        ' Each divisor label splits the value into an area, and 28/22 inverts the approximation
        ' pi/4 ≈ 22/28, so d = sqrt(28·A/22). For grund 7857.14 and divisor 1, d = sqrt(10000) =
        ' 100.0. A divisor of 0 yields Infinity and a negative area yields NaN, not an exception.
        flaeche1 = grund / Label184.Text
        durchmesser1 = Math.Sqrt(28 * flaeche1 / 22)
        Label185.Text = Format(durchmesser1, "###0.0")

        Dim durchmesser2, flaeche2 As Double
        flaeche2 = grund / Label186.Text
        durchmesser2 = Math.Sqrt(28 * flaeche2 / 22)
        Label187.Text = Format(durchmesser2, "###0.0")

        Dim durchmesser3, flaeche3 As Double
        flaeche3 = grund / Label188.Text
        durchmesser3 = Math.Sqrt(28 * flaeche3 / 22)
        Label189.Text = Format(durchmesser3, "###0.0")

        Dim durchmesser4, flaeche4 As Double
        flaeche4 = grund / Label190.Text
        durchmesser4 = Math.Sqrt(28 * flaeche4 / 22)
        Label191.Text = Format(durchmesser4, "###0.0")

        Dim durchmesser5, flaeche5 As Double
        flaeche5 = grund / Label192.Text
        durchmesser5 = Math.Sqrt(28 * flaeche5 / 22)
        Label193.Text = Format(durchmesser5, "###0.0")

        Dim durchmesser6, flaeche6 As Double
        ' The five liste results are multiplied by 10 before formatting, unlike the grund and
        ' eingabe rows, so a diameter of 3.2 displays as "32.0".
        flaeche6 = liste / Label184.Text
        durchmesser6 = Math.Sqrt(28 * flaeche6 / 22)
        Label214.Text = Format(10 * durchmesser6, "###0.0")

        Dim durchmesser7, flaeche7 As Double
        flaeche7 = liste / Label186.Text
        durchmesser7 = Math.Sqrt(28 * flaeche7 / 22)
        Label216.Text = Format(10 * durchmesser7, "###0.0")

        Dim durchmesser8, flaeche8 As Double
        flaeche8 = liste / Label188.Text
        durchmesser8 = Math.Sqrt(28 * flaeche8 / 22)
        Label217.Text = Format(10 * durchmesser8, "###0.0")

        Dim durchmesser9, flaeche9 As Double
        flaeche9 = liste / Label190.Text
        durchmesser9 = Math.Sqrt(28 * flaeche9 / 22)
        Label218.Text = Format(10 * durchmesser9, "###0.0")

        Dim durchmesser10, flaeche10 As Double
        flaeche10 = liste / Label192.Text
        durchmesser10 = Math.Sqrt(28 * flaeche10 / 22)
        Label219.Text = Format(10 * durchmesser10, "###0.0")

        Dim durchmesser11, flaeche11 As Double
        ' The eingabe row reuses the same five divisor labels as the other two rows. Changing one
        ' divisor therefore changes one column in all three rows.
        flaeche11 = eingabe / Label184.Text
        durchmesser11 = Math.Sqrt(28 * flaeche11 / 22)
        Label232.Text = Format(durchmesser11, "###0.0")

        Dim durchmesser12, flaeche12 As Double
        flaeche12 = eingabe / Label186.Text
        durchmesser12 = Math.Sqrt(28 * flaeche12 / 22)
        Label234.Text = Format(durchmesser12, "###0.0")

        Dim durchmesser13, flaeche13 As Double
        flaeche13 = eingabe / Label188.Text
        durchmesser13 = Math.Sqrt(28 * flaeche13 / 22)
        Label235.Text = Format(durchmesser13, "###0.0")

        Dim durchmesser14, flaeche14 As Double
        flaeche14 = eingabe / Label190.Text
        durchmesser14 = Math.Sqrt(28 * flaeche14 / 22)
        Label236.Text = Format(durchmesser14, "###0.0")

        Dim durchmesser15, flaeche15 As Double
        flaeche15 = eingabe / Label192.Text
        durchmesser15 = Math.Sqrt(28 * flaeche15 / 22)
        Label237.Text = Format(durchmesser15, "###0.0")

    End Sub


    'Rechnen Q1
    Private Sub Label69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label69.Click

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim DIAM, HEIGHT, INHALT, VOL, DURCHMESSER1, FLAECHE1, DURCHMESSER2, FLAECHE2, DURCHMESSER3, FLAECHE3 As Double
        ' Both text boxes are converted implicitly, so blank or non-numeric entries throw before
        ' any label is updated.
        DIAM = TextBox25.Text
        HEIGHT = TextBox26.Text
        ' INHALT is the circle area 22·D²/28, and VOL is that area times the height. For D = 100
        ' and H = 2: INHALT = 7857.14 and VOL = 15714.3.
        INHALT = 22 * DIAM * DIAM / 28
        VOL = HEIGHT * INHALT
        Label243.Text = Format(VOL, "###0.0")

        Dim FLAECHE4, DURCHMESSER4 As Double
        Dim FLAECHE5, DURCHMESSER5 As Double
        Dim FLAECHE6, DURCHMESSER6 As Double

        ' Each divisor label splits VOL into an area, and the diameter is taken back from that
        ' area below. In effect each result is D·sqrt(H/k). With D = 100, H = 2 and k = 2 the area
        ' is 7857.14, and the displayed diameter is "100.0".
        FLAECHE1 = VOL / Label246.Text
        FLAECHE2 = VOL / Label247.Text
        FLAECHE3 = VOL / Label248.Text
        FLAECHE4 = VOL / Label249.Text
        FLAECHE5 = VOL / Label250.Text
        FLAECHE6 = VOL / Label251.Text

        DURCHMESSER1 = Math.Sqrt(28 * FLAECHE1 / 22)
        Label254.Text = Format(DURCHMESSER1, "###0.0")

        DURCHMESSER2 = Math.Sqrt(28 * FLAECHE2 / 22)
        Label255.Text = Format(DURCHMESSER2, "###0.0")

        DURCHMESSER3 = Math.Sqrt(28 * FLAECHE3 / 22)
        Label256.Text = Format(DURCHMESSER3, "###0.0")

        DURCHMESSER4 = Math.Sqrt(28 * FLAECHE4 / 22)
        Label257.Text = Format(DURCHMESSER4, "###0.0")

        DURCHMESSER5 = Math.Sqrt(28 * FLAECHE5 / 22)
        Label258.Text = Format(DURCHMESSER5, "###0.0")

        DURCHMESSER6 = Math.Sqrt(28 * FLAECHE6 / 22)
        Label259.Text = Format(DURCHMESSER6, "###0.0")

    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' Close does not end this handler, so the new rondenflaeche form is still created and
        ' shown afterwards.
        Me.Close()
        Dim rundenflaeche As New rondenflaeche
        rundenflaeche.Show()
    End Sub

    'Rechnen Q2
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        ' aussen and innen are the outer and inner diameters, and s is the multiplier for volume.
        ' Nothing checks that innen is not larger than aussen; if it is, the area and the wall
        ' thickness come out negative.
        Dim aussen, innen, s As Double
        aussen = TextBox20.Text
        innen = TextBox21.Text
        s = TextBox28.Text
        Label355.Text = Format(s, "####0.#")

        Dim flaeche As Double
        ' The ring area is the outer circle minus the inner one, using 22/28. For aussen 50 and
        ' innen 30: 22·1600/28 = 1257.14, shown as "1257.1".
        flaeche = 22 * (aussen * aussen - innen * innen) / 28
        Label141.Text = Format(flaeche, "###0.0")

        Dim flaecheCm As Double
        ' The divisors 100 and 1000 scale the area and the volume for the two-decimal labels. For
        ' the example above these give "12.57" and "2.51".
        flaecheCm = flaeche / 100
        Label142.Text = Format(flaecheCm, "###0.00")

        Dim volumen As Double
        ' The volume uses the unrounded flaeche, not the label text. With s = 2 it is 2514.29,
        ' shown as "2514.3".
        volumen = flaeche * s
        Label147.Text = Format(volumen, "###0.0")

        Dim volumenCm As Double
        volumenCm = volumen / 1000
        Label148.Text = Format(volumenCm, "###0.00")

        Dim wand As Double
        ' The wall thickness is half the difference of the diameters: (50 − 30)/2 = 10, shown as
        ' "10.0".
        wand = (aussen - innen) / 2
        Label307.Text = Format(wand, "###0.0")

        ' The copies take the already formatted text, so they show exactly the same rounding as
        ' Label141, Label142, Label147 and Label148.
        Label297.Text = Label141.Text
        Label298.Text = Label142.Text
        Label302.Text = Label147.Text
        Label303.Text = Label148.Text

        ' The test reads the rounded label text, not flaeche. Any area below 0.05 in magnitude
        ' therefore counts as zero, and all four copies are reset to the fixed text "0.00".
        ' Label141 itself keeps "0.0".
        If CDbl(Label141.Text) = 0 Then
            Label297.Text = "0.00"
            Label298.Text = "0.00"
            Label302.Text = "0.00"
            Label303.Text = "0.00"
        End If
    End Sub
End Class
