Partial Public Class rondenvolumen
    Inherits System.Windows.Forms.Form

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
        ' Each base value from these three blocks is later divided by the same five thickness
        ' labels (Label184 to Label192), and each quotient is turned back into a diameter.
        ' Label202 ends up with Label69's text via Label195.
        Label176.Text = Label119.Text
        Label195.Text = Label69.Text
        Label202.Text = Label195.Text
        Dim textfeld1 As Double
        ' Implicit String-to-Double conversion uses the current culture. Non-numeric text throws
        ' InvalidCastException here, after the labels above have already been overwritten.
        textfeld1 = Label176.Text
        Label182.Text = Format(textfeld1, "###0.#")

        Label206.Text = Label128.Text
        Label215.Text = Label131.Text
        Dim textfeld2 As Double
        textfeld2 = Label206.Text
        Label212.Text = Format(textfeld2, "###0.#")

        Label224.Text = CStr(CDbl(TextBox11.Text))
        Label233.Text = Label70.Text
        Dim textfeld3 As Double
        textfeld3 = Label224.Text
        Label228.Text = Format(textfeld3, "###0.#")


        'Einheitenrechnungen
        Dim ua, textfeld4, gewicht1 As Double
        textfeld4 = Label184.Text
        ' Double division never throws. A thickness label of 0 gives Infinity, and a negative one
        ' gives a negative quotient, so Math.Sqrt returns NaN.
        gewicht1 = textfeld1 / textfeld4
        ' 22/28 stands in for pi/4, so this inverts the disc volume V = 22/28 * d² * t to d =
        ' sqrt(28 * V / (22 * t)). Example: base 1100 and thickness 2 give sqrt(28 * 550 / 22) =
        ' sqrt(700) = 26.5.
        ua = Math.Sqrt(28 * gewicht1 / 22)
        Label185.Text = Format(ua, "###0.0")

        Dim ub, textfeld5, gewicht2 As Double
        textfeld5 = Label186.Text
        gewicht2 = textfeld1 / textfeld5
        ub = Math.Sqrt(28 * gewicht2 / 22)
        Label187.Text = Format(ub, "###0.0")

        Dim uc, textfeld6, gewicht3 As Double
        textfeld6 = Label188.Text
        gewicht3 = textfeld1 / textfeld6
        uc = Math.Sqrt(28 * gewicht3 / 22)
        Label189.Text = Format(uc, "###0.0")

        Dim ud, textfeld7, gewicht4 As Double
        textfeld7 = Label190.Text
        gewicht4 = textfeld1 / textfeld7
        ud = Math.Sqrt(28 * gewicht4 / 22)
        Label191.Text = Format(ud, "###0.0")

        Dim ue, textfeld8, gewicht5 As Double
        textfeld8 = Label192.Text
        gewicht5 = textfeld1 / textfeld8
        ue = Math.Sqrt(28 * gewicht5 / 22)
        Label193.Text = Format(ue, "###0.0")

        Dim uf, textfeld9, gewicht6 As Double
        textfeld9 = Label184.Text
        gewicht6 = textfeld2 / textfeld9
        uf = Math.Sqrt(28 * gewicht6 / 22)
        ' Only this second row is multiplied by 10 before display. The first and third rows show
        ' the root unscaled.
        Label214.Text = Format(10 * uf, "###0.0")

        Dim ug, textfeld10, gewicht7 As Double
        textfeld10 = Label186.Text
        gewicht7 = textfeld2 / textfeld10
        ug = Math.Sqrt(28 * gewicht7 / 22)
        Label216.Text = Format(10 * ug, "###0.0")

        Dim uh, textfeld11, gewicht8 As Double
        textfeld11 = Label188.Text
        gewicht8 = textfeld2 / textfeld11
        uh = Math.Sqrt(28 * gewicht8 / 22)
        Label217.Text = Format(10 * uh, "###0.0")

        Dim ui, textfeld12, gewicht9 As Double
        textfeld12 = Label190.Text
        gewicht9 = textfeld2 / textfeld12
        ui = Math.Sqrt(28 * gewicht9 / 22)
        Label218.Text = Format(10 * ui, "###0.0")

        Dim uj, textfeld13, gewicht10 As Double
        textfeld13 = Label192.Text
        gewicht10 = textfeld2 / textfeld13
        uj = Math.Sqrt(28 * gewicht10 / 22)
        Label219.Text = Format(10 * uj, "###0.0")

        Dim uk, textfeld14, gewicht11 As Double
        textfeld14 = Label184.Text
        gewicht11 = textfeld3 / textfeld14
        uk = Math.Sqrt(28 * gewicht11 / 22)
        Label232.Text = Format(uk, "###0.0")

        Dim ul, textfeld15, gewicht12 As Double
        textfeld15 = Label186.Text
        gewicht12 = textfeld3 / textfeld15
        ul = Math.Sqrt(28 * gewicht12 / 22)
        Label234.Text = Format(ul, "###0.0")

        Dim um, textfeld16, gewicht13 As Double
        textfeld16 = Label188.Text
        gewicht13 = textfeld3 / textfeld16
        um = Math.Sqrt(28 * gewicht13 / 22)
        Label235.Text = Format(um, "###0.0")

        Dim un, textfeld17, gewicht14 As Double
        textfeld17 = Label190.Text
        gewicht14 = textfeld3 / textfeld17
        un = Math.Sqrt(28 * gewicht14 / 22)
        Label236.Text = Format(un, "###0.0")

        Dim uo, textfeld18, gewicht15 As Double
        textfeld18 = Label192.Text
        gewicht15 = textfeld3 / textfeld18
        uo = Math.Sqrt(28 * gewicht15 / 22)
        Label237.Text = Format(uo, "###0.0")

    End Sub


    'Rechnen Q1
    Private Sub Label69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label69.Click

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim z1, z2, z24, z3, z4, ez, z5, ez2, z6, ez3 As Double
        z1 = TextBox25.Text
        z2 = TextBox26.Text
        z24 = 22 * z1 * z1 / 28
        z3 = z2 * z24
        Label243.Text = Format(z3, "###0.0")

        Dim za As Double
        za = Label246.Text
        Dim zb As Double
        zb = Label247.Text
        Dim zc As Double
        zc = Label248.Text
        Dim zd As Double
        zd = Label249.Text
        Dim ez4, z7 As Double
        Dim ze As Double
        ze = Label250.Text
        Dim ez5, z8 As Double
        Dim zf As Double
        zf = Label251.Text
        Dim ez6, z9 As Double

        ez = z3 / za
        ez2 = z3 / zb
        ez3 = z3 / zc
        ez4 = z3 / zd
        ez5 = z3 / ze
        ez6 = z3 / zf

        z4 = Math.Sqrt(28 * ez / 22)
        Label254.Text = Format(z4, "###0.0")

        z5 = Math.Sqrt(28 * ez2 / 22)
        Label255.Text = Format(z5, "###0.0")

        z6 = Math.Sqrt(28 * ez3 / 22)
        Label256.Text = Format(z6, "###0.0")

        z7 = Math.Sqrt(28 * ez4 / 22)
        Label257.Text = Format(z7, "###0.0")

        z8 = Math.Sqrt(28 * ez5 / 22)
        Label258.Text = Format(z8, "###0.0")

        z9 = Math.Sqrt(28 * ez6 / 22)
        Label259.Text = Format(z9, "###0.0")

    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Me.Close()
        Dim rundenflaeche As New rondenflaeche
        rundenflaeche.Show()
    End Sub

    'Rechnen Q2
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        Dim z40, z41, z42 As Double
        z40 = TextBox20.Text
        z41 = TextBox21.Text
        z42 = TextBox28.Text
        Label355.Text = Format(z42, "####0.#")

        Dim z44 As Double
        ' Ring area is 22/28 * (D² - d²). Example: D = 40 and d = 20 give 22 * 1200 / 28 = 942.9.
        ' When the inner diameter exceeds the outer one, the result is negative.
        z44 = 22 * (z40 * z40 - z41 * z41) / 28
        Label141.Text = Format(z44, "###0.0")

        Dim z45 As Double
        ' The area is shown a second time divided by 100, with two decimals.
        z45 = z44 / 100
        Label142.Text = Format(z45, "###0.00")

        Dim z46 As Double
        ' Volume is area times the thickness from TextBox28. Example: 942.9 * 5 = 4714.3, which
        ' shows as 4.71 after the division by 1000 below.
        z46 = z44 * z42
        Label147.Text = Format(z46, "###0.0")

        Dim z47 As Double
        z47 = z46 / 1000
        Label148.Text = Format(z47, "###0.00")

        Dim z48 As Double
        ' Wall thickness is half the diameter difference. Example: (40 - 20) / 2 = 10.0.
        z48 = (z40 - z41) / 2
        Label307.Text = Format(z48, "###0.0")

        ' These copies take the already formatted text, so they carry the same rounding as the
        ' source labels.
        Label297.Text = Label141.Text
        Label298.Text = Label142.Text
        Label302.Text = Label147.Text
        Label303.Text = Label148.Text

        ' The test reads the rounded label text, not z44. Any area below 0.05 in magnitude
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
