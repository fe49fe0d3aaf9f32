''' <summary>
''' Conversion menu that opens a new länge window on each click and closes itself through Button2.
''' </summary>
Public Class umrechnen

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim neuform As New länge
        neuform.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
