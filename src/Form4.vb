''' <summary>
''' Converts angles between degrees and radians. Each button reads its own text box, writes four
''' decimals to its own label and stops with a message on empty input.
''' </summary>
Public Class Form4

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Grad in Bogenmaß
        If TextBox1.Text = "" Then
            MsgBox("Bitte Winkel in Grad eingeben!")
            Exit Sub
        End If
        Dim grad As Double = TextBox1.Text
        ' Example: 90 degrees give 1.5708.
        Label2.Text = Format(grad * PI / 180, "###0.0000")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Bogenmaß in Grad
        If TextBox2.Text = "" Then
            MsgBox("Bitte Winkel im Bogenmaß eingeben!")
            Exit Sub
        End If
        Dim bogen As Double = TextBox2.Text
        ' Example: 1 radian gives 57.2958.
        Label4.Text = Format(bogen * 180 / PI, "###0.0000")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Close()
    End Sub
End Class
