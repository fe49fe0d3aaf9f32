''' <summary>
''' Helpers for the window tests: open forms, find controls by designer name, click, and close
''' the MsgBoxes that a handler shows.
''' </summary>
Module Hilfen

    Function Ctl(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    Function Txt(ByVal f As Form, ByVal name As String) As String
        Return Ctl(f, name).Text
    End Function

    Sub Setze(ByVal f As Form, ByVal ParamArray paare() As String)
        For i As Integer = 0 To paare.Length - 1 Step 2
            Ctl(f, paare(i)).Text = paare(i + 1)
        Next
    End Sub

    Sub Klick(ByVal f As Form, ByVal name As String)
        CType(Ctl(f, name), Button).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the button and returns the newest open window of type T.</summary>
    Function Oeffne(Of T As Form)(ByVal f As Form, ByVal name As String) As T
        Klick(f, name)
        Return Offen(Of T)()
    End Function

    ''' <summary>The newest open window of type T.</summary>
    Function Offen(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    Function Zeige(Of T As {Form, New})() As T
        Dim f As New T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Sub AlleSchliessen()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs the action and closes each MsgBox it shows; returns the messages in order.
    ''' </summary>
    Function MitMsgBox(ByVal aktion As Action) As List(Of String)
        Dim texte As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then
                                       Dim feld = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       texte.Add(If(feld Is Nothing, f.Text, CStr(feld.GetValue(f))))
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            aktion()
        Finally
            t.Stop()
        End Try
        Return texte
    End Function
End Module
