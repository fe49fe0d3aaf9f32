Public Class infolängen
    ''' <summary>
    ''' Button gibt an Startseite weiter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Close does not stop this method, so the next page still opens once this TopMost window
        ' is gone.
        Me.Close()
        Dim f1 As Form = New Form1
        f1.Show()
    End Sub


    ''' <summary>
    ''' Button wird weiter an Auswahlsliste geben
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        ' A new list page is created on each click; none is reused.
        Dim f3 As Form = New länge
        f3.Show()
    End Sub
End Class
