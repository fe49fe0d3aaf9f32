' Main launcher window: most buttons open a new, non-modal instance of another form, one closes
' this form and one shows the time on the clicked control. Button4 asks IsPrinter whether any
' printer is installed and reports the result in a message box; nothing else here depends on that
' check or on the other forms.
Imports System.Drawing.Printing

Public Class Form1

    ''' <summary>
    ''' Gets its result by counting the names in PrinterSettings.InstalledPrinters; a count of zero
    ''' or any exception while querying yields False, so callers never see an error from this check.
    ''' </summary>
    Function IsPrinter() As Boolean  ' ---> Funktionsdeklaration'
        Try
            Dim sc As PrinterSettings.StringCollection
            sc = PrinterSettings.InstalledPrinters
            Return sc.Count > 0
        Catch e As Exception                       'fehler auffangen
            Return False
        End Try
    End Function


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each click builds a fresh instance shown non-modally, so repeated clicks open several
        ' windows, and this form keeps no reference to them.
        Dim neuform As New Form2
        neuform.Show()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim neuform2 As New Form3
        neuform2.Show()

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub zeitanzeige_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zeitanzeige.Click
        ' ToShortTimeString follows the current culture, so under German settings at 14:05 the
        ' label reads "jetzt ist es 14:05"; it updates only when clicked.
        zeitanzeige.Text = "jetzt ist es " & Now.ToShortTimeString
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Close()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' False covers both "no printers installed" and "query threw", so the warning appears in
        ' either case.
        If IsPrinter() = False Then
            MsgBox(" kein Drucker an!", MsgBoxStyle.Exclamation)
        Else
            MsgBox("Drucker vorhanden")

        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Same pattern as Button1: a new window per click, not tracked here.
        Dim neuform5 As New Form10
        neuform5.Show()

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim neuform6 As New umrechnen
        neuform6.Show()
    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim neuform7 As New Form6
        neuform7.Show()

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim neuform8 As New Form4
        neuform8.Show()

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim neuform9 As New webkontakt
        neuform9.Show()

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim neuform10 As New metalldruecken
        neuform10.Show()

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim neuform11 As New kesselformel
        neuform11.Show()
    End Sub
End Class
