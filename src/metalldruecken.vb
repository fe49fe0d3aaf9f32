''' <summary>
''' Menu for the spinning calculators: Button1 and Button2 each open a new rondenflaeche or
''' rondenvolumen window while this menu stays open, and Button3 closes it.
''' </summary>
Public Class metalldruecken

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim neuform As New rondenflaeche
        neuform.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim neuform As New rondenvolumen
        neuform.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Close()
    End Sub
End Class
