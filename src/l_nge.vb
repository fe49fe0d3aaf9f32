''' <summary>
''' Converts an amount in the unit selected in ListBox1 into meters, using the factor at the same
''' index in meter; Button2 swaps this window for infolängen.
''' </summary>
Public Class länge

    ''' <summary>
    ''' Meter je Einheit, in der Reihenfolge der ListBox: Zoll, Fuß, Yard, Meile, Seemeile.
    ''' </summary>
    Private ReadOnly meter() As Double = {0.0254, 0.3048, 0.9144, 1609.344, 1852}

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Index -1 means nothing is selected and would fall outside meter.
        If ListBox1.SelectedIndex < 0 Then
            MsgBox("Bitte eine Längeneinheit auswählen!")
            Exit Sub
        End If
        If Not IsNumeric(TextBox1.Text) Then
            MsgBox("Bitte Menge eingeben!")
            Exit Sub
        End If
        Dim menge As Double = TextBox1.Text
        ' The optional decimals drop trailing zeros, so 2 inches show as 0.0508 m.
        Label3.Text = Format(menge * meter(ListBox1.SelectedIndex), "###0.######") & " m"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Dim f As Form = New infolängen
        f.Show()
    End Sub
End Class
