''' <summary>
''' Solves a right triangle from legs a and b, writing the hypotenuse, the angle opposite a in
''' degrees and the area, each with two decimals.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'rechtwinkliges Dreieck aus den Katheten a und b
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("Bitte die Katheten a und b eingeben!")
            Exit Sub
        End If
        Dim a, b As Double
        a = TextBox1.Text
        b = TextBox2.Text
        Label7.Text = Format(Math.Sqrt(a * a + b * b), "###0.00")
        ' Example: a 3 and b 4 give atan(0.75) = 36.87 degrees.
        Label10.Text = Format(Math.Atan(a / b) * 180 / PI, "###0.00")
        Label13.Text = Format(a * b / 2, "###0.00")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
