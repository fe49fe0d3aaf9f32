' Windows form that works out surface areas of turned and flat circular parts from dimensions
' typed into text boxes, multiplies each area by a specific-weight factor, and shows the results
' in labels, with π taken as 22/7 throughout. Each part button (4, 5, 6, 7, 14) writes its results
' to display labels and copies them to a second set of labels. Button11 adds those copies into
' totals and enables Button8 and Button12, which turn the totals back into a blank diameter using
' the thickness in TextBox27. Buttons 9 and 10 do the same back-calculation from a typed area or
' volume, and Button13 fills TextBox24, which Button14 reads as its h. Other buttons close this
' form or open other forms.
Partial Public Class rondenvolumen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Of the controls declared here, the shown code reads TextBox33 into the first Button11 sum
    ''' and TextBox34 to TextBox40 into the second, whose result goes to TextBox41. TextBox42 is the
    ''' thickness for Button10, TextBox43 to TextBox45 are filled by Buttons 8 and 12, and Label354
    ''' and Label356 echo the specific weights used by Buttons 6 and 14.
    ''' </summary>
    Friend WithEvents Label354 As System.Windows.Forms.Label
    Friend WithEvents Label355 As System.Windows.Forms.Label
    Friend WithEvents Label356 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label357 As System.Windows.Forms.Label
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '---- Schliessen der Gewichtsberechung
        Me.Close()
        ' --- Startet Form 1 (Rohlinge)
        Dim NewForm As New Form1
        NewForm.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Close
        Me.Close()
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Start Icon metall drücken
        Dim NewForm As New metalldruecken
        ' This form stays open; each click creates another instance.
        NewForm.Show()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Ronde gedreht Volumen 

        Dim a As Double
        Dim b As Double
        Dim c As Double
        Dim d As Double
        Dim h As Double
        Dim f As Double
        Dim g As Double


        Dim spezw = CDbl(TextBox30.Text)
        Label353.Text = Format(spezw, "####0.#")
        a = CDbl(TextBox1.Text)
        c = CDbl(TextBox3.Text)

        ' b is the slant side for height a and diameter c. For a = 40 and c = 60, b = √(1600 +
        ' 900) = 50.
        b = Math.Sqrt(a * a + (c * c) / 4)
        TextBox2.Enabled = True
        TextBox2.Text = Format(b, "####0.00")
        ' Reads b back from TextBox2, so the area uses b rounded to two decimals. The factor 22/14
        ' gives π·(c/2)·b; with b = 50 and c = 60, d = 4714.29 and h = 47.14.
        d = CDbl(TextBox2.Text) * CDbl(TextBox3.Text) * 22 / 14
        h = d / 100
        f = d * spezw
        g = f / 1000


        Label13.Text = Format(d, "####0.00")
        Label16.Text = Format(h, "####0.00")
        Label326.Text = Format(f, "####0.00")
        Label327.Text = Format(g, "####0.00")

        ' These copies are what Button11 adds up; the labels above are only for display.
        Label94.Text = Label13.Text
        Label102.Text = Label16.Text
        Label280.Text = Label326.Text
        Label281.Text = Label327.Text

        ' Compares the rounded text, so a result under 0.005 also zeros the copies.
        If CDbl(Label13.Text) = 0 Then
            Label94.Text = "0.00"
            Label102.Text = "0.00"
            Label280.Text = "0.00"
            Label281.Text = "0.00"

        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'Scheibe gedreht(Gewicht)

        Dim d As Double, h As Double, f As Double, g As Double

        Dim spezw = CDbl(TextBox29.Text)
        Label352.Text = Format(spezw, "####0.#")
        ' π·TextBox4·TextBox5 with π = 22/7; for example 10 and 20 give 628.57, and h is then
        ' 6.29.
        d = CDbl(TextBox4.Text) * CDbl(TextBox5.Text) * 22 / 7
        h = d / 100
        f = d * spezw
        g = f / 1000


        Label25.Text = Format(d, "####0.00")
        Label28.Text = Format(h, "####0.00")
        Label318.Text = Format(f, "####0.00")
        Label319.Text = Format(g, "####0.00")


        Label93.Text = Label25.Text
        Label101.Text = Label28.Text
        Label275.Text = Label318.Text
        Label276.Text = Label319.Text

        If CDbl(Label25.Text) = 0 Then
            Label93.Text = "0.00"
            Label101.Text = "0.00"
            Label275.Text = "0.00"
            Label276.Text = "0.00"

        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'Ronde konisch
        '************ Berechnen der Variablen
        Dim d As Double
        Dim k As Double
        Dim f As Double
        Dim g As Double
        Dim h As Double
        Dim i As Double
        Dim spezw = CDbl(TextBox31.Text)
        Label354.Text = Format(spezw, "####0.#")

        d = CDbl(TextBox6.Text)
        f = CDbl(TextBox8.Text)
        g = CDbl(TextBox9.Text)

        ' The expression is d² + ((g − f)/2)², because 0.5·(g−f)·(0.5·(g−f)) is the
        ' half-difference squared. k is the slant side of a frustum with height d and end
        ' diameters f and g: d = 40, f = 20, g = 80 gives k = 50.
        k = Math.Sqrt(d * d + 0.5 * (g - f) * (0.5 * (g - f)))
        TextBox7.Enabled = True
        TextBox7.Text = Format(k, "####0.00")
        ' 22/14 gives π·k·(f + g)/2; with the numbers above, h = 50 · 100 · 22/14 = 7857.14.
        h = k * (CDbl(TextBox8.Text) + CDbl(TextBox9.Text)) * 22 / 14

        i = h / 100


        Label40.Text = Format(h, "####0.00")
        Label43.Text = Format(i, "####0.00")

        Dim gew As Double = h * spezw
        Dim gew1 As Double = gew / 1000

        Label334.Text = Format(gew, "####0.00")
        Label335.Text = Format(gew1, "####0.00")

        Label95.Text = Label40.Text
        Label103.Text = Label43.Text
        Label285.Text = Label334.Text
        Label286.Text = Label335.Text

        If CDbl(Label40.Text) = 0 Then
            Label95.Text = "0.00"
            Label103.Text = "0.00"
            Label285.Text = "0.00"
            Label286.Text = "0.00"

        End If

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'Kugel Volumen
        '************ Berechnen der Variablen oberer Teil (linke Seite)
        Dim d As Double = CDbl(TextBox10.Text)
        Dim spezw = CDbl(TextBox27.Text)
        Label351.Text = Format(spezw, "####0.#")
        ' π·d²/4 with π = 22/7, the area of a circle of diameter d; d = 100 gives 7857.14 and b =
        ' 78.57.
        Dim a As Double = d * d * 22 / 28
        Dim b As Double = a / 100

        Label49.Text = Format(a, "####0.00")
        Label52.Text = Format(b, "####0.00")

        Label92.Text = Label49.Text
        Label100.Text = Label52.Text


        ' TextBox27 is both this specific weight and the thickness s1 that Button11 checks and
        ' Buttons 8 and 12 divide by.
        Dim c As Double = a * spezw
        Dim vg As Double = c / 1000


        Label264.Text = Format(c, "####0.00")
        Label267.Text = Format(vg, "####0.00")

        Label270.Text = Label264.Text
        Label271.Text = Label267.Text

        If CDbl(Label49.Text) = 0 Then
            Label92.Text = "0.00"
            Label100.Text = "0.00"
            Label270.Text = "0.00"
            Label271.Text = "0.00"

        End If

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        'Gesamtgewicht
        '-------------------------------------Darstellung oberer Tel
        'Wenn Gewichte nicht berechnet, "Neu" 
        If (Label49.Text = "berechnet") Then
            Label92.Text = "0.00"
            Label100.Text = "0.00"
            Label270.Text = "0.00"
            Label271.Text = "0.00"

        End If
        If (Label25.Text = "leer") Then
            Label93.Text = "0.00"
            Label101.Text = "0.00"
            Label275.Text = "0.00"
            Label276.Text = "0.00"

        End If
        If (Label13.Text = "leer") Then
            Label94.Text = "0.00"
            Label102.Text = "0.00"
            Label280.Text = "0.00"
            Label281.Text = "0.00"

        End If
        If (Label40.Text = "leer") Then
            Label95.Text = "0.00"
            Label103.Text = "0.00"
            Label285.Text = "0.00"
            Label286.Text = "0.00"

        End If

        '-----------------------------------------Darstellung Unterrand
        '---- wenn nicht berechnet
        If (Label141.Text = "berechnet") Then
            Label297.Text = "0.00"
            Label298.Text = "0.00"
            Label302.Text = "0.00"
            Label303.Text = "0.00"
        End If
        If (Label162.Text = "leer") Then
            Label171.Text = "0.00"
            Label173.Text = "0.00"
            Label290.Text = "0.00"
            Label291.Text = "0.00"

        End If

        Dim a1, d1, k1, n1, vg1 As Double
        ' Each total adds the four upper parts (Labels 92–95 and their counterparts) and the two
        ' lower-rim parts (Label171/173/290/291 from Button14 and Label297/298/302/303).
        n1 = CDbl(Label92.Text) + CDbl(Label93.Text) + CDbl(Label94.Text) + CDbl(Label95.Text) + CDbl(Label171.Text) + CDbl(Label297.Text)
        Label119.Text = Format(n1, "####0.00")
        'Flächen obere Seite
        k1 = CDbl(Label100.Text) + CDbl(Label101.Text) + CDbl(Label102.Text) + CDbl(Label103.Text) + CDbl(Label173.Text) + CDbl(Label298.Text)
        Label120.Text = Format(k1, "####0.00")


        '' -----Gewichte mit beiden Rändern addieren
        vg1 = CDbl(Label270.Text) + CDbl(Label275.Text) + CDbl(Label280.Text) + CDbl(Label285.Text) + CDbl(Label302.Text) + CDbl(Label290.Text)
        Label311.Text = Format(vg1, "####0.00")

        Dim vg2 As Double = CDbl(Label271.Text) + CDbl(Label276.Text) + CDbl(Label281.Text) + CDbl(Label286.Text) + CDbl(Label303.Text) + CDbl(Label291.Text)

        Label312.Text = Format(vg2, "####0.00")


        '-----------------------------------------------------------------------------------------------------------

        '' -----Volumen addieren

        a1 = CDbl(TextBox13.Text) + CDbl(TextBox14.Text) + CDbl(TextBox15.Text) + CDbl(TextBox16.Text) + CDbl(TextBox18.Text) + CDbl(TextBox19.Text) + CDbl(TextBox33.Text)
        TextBox17.Text = Format(a1, "####0.00")

        d1 = CDbl(TextBox34.Text) + CDbl(TextBox35.Text) + CDbl(TextBox36.Text) + CDbl(TextBox37.Text) + CDbl(TextBox38.Text) + CDbl(TextBox39.Text) + CDbl(TextBox40.Text)
        TextBox41.Text = Format(d1, "####0.00")

        ' Label116 is the TextBox17 sum times 100; Button9 uses it when TextBox11 still shows its
        ' placeholder, and Label122 plays the same part for Button10.
        Label116.Text = CStr(CDbl(TextBox17.Text) * 100)
        Label122.Text = TextBox41.Text

        ' Buttons 8 and 12 stay disabled until this check passes once. Otherwise the user gets a
        ' message asking for the thickness s1, and the form is closed.
        If CDbl(TextBox27.Text) > 0.001 Then


            Label58.Text = CStr(vg1)
            Label61.Text = CStr(vg2)
            Button8.Enabled = True

            Label128.Text = CStr(d1)
            Button12.Enabled = True


            Exit Sub
        Else
            MsgBox("Bitte Wandstärke bzw. Blechdicke s1 der Ronde eingben!")
            Me.Close()

        End If


    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        'Oberen Durchmesser übernehmen und Wandstärren ändern


        TextBox44.Text = CStr(CDbl(Label311.Text))
        TextBox45.Text = CStr(CDbl(Label312.Text))
        Dim n As Double
        Dim s1 As Double
        s1 = CDbl(TextBox27.Text)

        If CDbl(TextBox44.Text) > 0.0 Then

            ' Solves V = (22/7)·n²/4·s1 for n, the diameter of a disc of thickness s1 with that
            ' value. For example, V = 7857.14 and s1 = 1 give n = 100, so Label69 shows 100 and
            ' Label76 shows 10.00. With s1 = 0 the division gives infinity.
            n = Math.Sqrt(CDbl(TextBox44.Text) * 28 / (22 * s1))
            Label69.Text = Format(n, "###0.#")
            Label76.Text = Format(n / 10, "###0.00")

            Exit Sub
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        '' 'Oberes Volum übernehmen und Wandstärke ändern

        Dim v, n As Double
        Dim s As Double
        TextBox43.Text = TextBox41.Text
        s = CDbl(TextBox27.Text)

        If CDbl(TextBox43.Text) > 0.0 Then
            v = CDbl(TextBox43.Text)

            ' The factor 280 instead of 28 makes n one tenth of the Button8 diameter; Label131
            ' shows 10·n. For example, v = 7.857 and s = 1 give n ≈ 10, so Label131 shows 100 and
            ' Label133 shows 10.00.
            n = Math.Sqrt(v * 280 / (22 * s))
            Label131.Text = Format(10 * n, "###0.#")
            Label133.Text = Format(n, "###0.00")

            Exit Sub
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'Fläche Durchmesser zurück
        Dim n As Double

        ' A box still showing its placeholder text is replaced by the computed area from Label116.
        ' The message box below is shown on every click, before the value is read.
        If TextBox11.Text = "Fläche in mm²" Then
            TextBox11.Text = Label116.Text
        End If
        MsgBox("Bitte Flächenwert eingeben")

        If CDbl(TextBox11.Text) > 0.0 Then


            ' Diameter of a circle with area A, from A = (22/7)·n²/4. For example, A = 7857.14
            ' gives n = 100 in Label70 and 10.00 in Label77.
            n = Math.Sqrt(CDbl(TextBox11.Text) * 28 / 22)
            Label70.Text = Format(n, "###0.#")
            Label77.Text = Format(n / 10, "###0.00")

            Exit Sub

        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Oberes Volumen zurück
        Dim v, s1, n As Double

        ' Stops before any division while TextBox42 is 0.001 or less, so s1 is set whenever the
        ' formula below runs.
        If CDbl(TextBox42.Text) <= 0.001 Then
            MsgBox("Bitte Blechdicke eingeben")
            Exit Sub

        Else

            s1 = CDbl(TextBox42.Text)

        End If

        If TextBox12.Text = "Volumen in cm³" Then
            TextBox12.Text = Label122.Text
        End If

        MsgBox("Bitte Volumenwert eingeben")

        If CDbl(TextBox12.Text) > 0.0 Then
            v = CDbl(TextBox12.Text)

            ' Same formula as in Button12; Label71 gets 10·n and Label78 gets n.
            n = Math.Sqrt(v * 280 / (22 * s1))
            Label71.Text = Format(10 * n, "###0.#")
            Label78.Text = Format(n, "###0.00")

            Exit Sub

        End If
    End Sub

    '---------------------------------------------------------------------------------------------------------------------
    '************* Untere Hälfte beginnt***************************
    '-----------------------------------------------------------------------------------------


    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        'Kreisfläche oberer Rand
        '*****-----Kreisfläche oberer Rand
        Dim d, a As Double
        d = CDbl(TextBox22.Text)
        ' Button14 reads TextBox24 as h, so h is half of this diameter, rounded to one decimal.
        TextBox24.Text = Format(d / 2, "###0.#")
        ' With π = 22/7 this is π·d², not π·d²/4; d = 10 gives 314.3.
        a = d * d * 22 / 7
        Label159.Text = Format(a, "###0.#")
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        'Fläche unterer Rand
        'Berechnen der Variablen
        Dim r, h, z, a, b, c, d As Double
        Dim sw As Double = CDbl(TextBox32.Text)
        Label356.Text = Format(sw, "####0.#")
        r = CDbl(TextBox23.Text)
        h = CDbl(TextBox24.Text)
        ' 2π·h·r with π = 22/7. For example, r = 10 and h = 50 give z = 3142.9 and d = 31.43.
        z = 44 * h * r / 7
        d = z / 100

        Label162.Text = Format(z, "###0.#")
        Label165.Text = Format(d, "###0.00")

        a = z * sw
        b = a / 1000

        Label346.Text = Format(a, "###0.#")
        Label347.Text = Format(b, "###0.00")

        ' Copies for the Button11 totals, the same way as for the upper parts.
        Label171.Text = Label162.Text
        Label173.Text = Label165.Text
        Label290.Text = Label346.Text
        Label291.Text = Label347.Text

        Label168.Enabled = True
        ' r·(2h − r) is negative when r exceeds 2h, and Math.Sqrt then returns NaN; r = 10 and h =
        ' 50 give c = 30.
        c = Math.Sqrt(r * (2 * h - r))
        Label168.Text = Format(c, "###0.00")

        '---Setzen Nulloption bestehende Mantelfläche

        If CDbl(Label162.Text) = 0 Then
            Label171.Text = "0.00"
            Label173.Text = "0.00"
            Label290.Text = "0.00"
            Label291.Text = "0.00"
            Label168.Text = "0.00"
        End If

    End Sub
End Class
