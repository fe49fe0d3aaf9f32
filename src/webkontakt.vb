''' <summary>
''' Opens a new mail through Aufrufen with TextBox1 as subject and TextBox2 as body, and requires a
''' body.
''' </summary>
Public Class webkontakt

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'neue Mail an die Adresse des Impressums
        If TextBox2.Text = "" Then
            MsgBox("Bitte Nachricht eingeben!")
            Exit Sub
        End If
        ' EscapeDataString percent-encodes both texts so spaces and ampersands cannot break the
        ' query.
        Aufrufen("mailto:mustermann@mail.example?subject=" & Uri.EscapeDataString(TextBox1.Text) & _
                 "&body=" & Uri.EscapeDataString(TextBox2.Text))
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
