''' <summary>
''' Computes stress from pressure, diameter and wall thickness with the boiler formula, checking all
''' three inputs first.
''' </summary>
Public Class kesselformel

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Kesselformel: Spannung = p·d/(20·s) in N/mm², p in bar
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("Bitte Druck p und Durchmesser d eingeben!")
            Exit Sub
        End If
        ' OrElse skips CDbl on empty text, and a zero thickness is refused before it can be used
        ' as a divisor.
        If TextBox3.Text = "" OrElse CDbl(TextBox3.Text) = 0 Then
            MsgBox("Bitte Wandstärke s eingeben!")
            Exit Sub
        End If
        Dim p, d, s As Double
        p = TextBox1.Text
        d = TextBox2.Text
        s = TextBox3.Text
        ' Example: 10 · 100 / 40 = 25.00.
        Label8.Text = Format(p * d / (20 * s), "###0.00")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
