''' <summary>
''' Prints a chosen text file line by line. Button2 loads every line into zeilen and resets zeile
''' before it starts the job. PrintPage then draws from zeile onward and advances it, so the two
''' fields carry the position from page to page.
''' </summary>
Public Class Form10

    Private zeilen() As String
    Private zeile As Integer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            TextBox1.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox1.Text = "" Then
            MsgBox("Bitte Datei wählen!")
            Exit Sub
        End If
        If Form1.IsPrinter() = False Then
            MsgBox(" kein Drucker an!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        zeilen = IO.File.ReadAllLines(TextBox1.Text)
        zeile = 0
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' Druckt die Zeilen der Datei von oben nach unten, so viele wie auf eine Seite passen.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim schrift As New Font("Arial", 10)
        Dim hoehe As Single = schrift.GetHeight(e.Graphics)
        Dim y As Single = e.MarginBounds.Top
        While zeile < zeilen.Length AndAlso y + hoehe <= e.MarginBounds.Bottom
            e.Graphics.DrawString(zeilen(zeile), schrift, Brushes.Black, e.MarginBounds.Left, y)
            y += hoehe
            zeile += 1
        End While
        ' True makes PrintPage run again for the next page, starting at the current zeile.
        e.HasMorePages = zeile < zeilen.Length
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Close()
    End Sub
End Class
