''' <summary>
''' Computes cutting speed in m/min from diameter and spindle speed, and refuses to run when either
''' box is empty.
''' </summary>
Public Class Form6

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Schnittgeschwindigkeit v = d·π·n/1000 in m/min
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("Bitte Durchmesser d und Drehzahl n eingeben!")
            Exit Sub
        End If
        Dim d, n As Double
        d = TextBox1.Text
        n = TextBox2.Text
        ' Example: d 100 and n 1000 give 314.16.
        Label6.Text = Format(d * PI * n / 1000, "###0.00")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
