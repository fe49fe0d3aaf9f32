''' <summary>
''' Hands the entered text to Aufrufen unless the box is empty, in which case a message asks for
''' input; Button2 closes the form.
''' </summary>
Public Class Form3

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("Bitte Webadresse eingeben!")
            Exit Sub
        End If
        Aufrufen(TextBox1.Text)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
