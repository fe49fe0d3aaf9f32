''' <summary>
''' Holds module-wide state and one helper for opening addresses. Public numeric fields, point
''' coordinate pairs and small fixed arrays live here so other code can read and write them without
''' passing them around; nothing in the module sets them. Aufrufen is the only routine: it chooses
''' how to launch an address by checking the operating-system platform.
''' </summary>
Module modul1

    Dim material As StringFormat
    Dim kf100 As Double
    Dim kfphin As Double
    Dim n As Double
    ''' <summary>
    ''' The untyped constant takes type Double from its literal, so results built on it drift from
    ''' Math.PI after the fifth decimal.
    ''' </summary>
    Public Const PI = 3.14159
    Public sl0 As Double
    Public N0 As Integer
    Public u0 As Double
    Public h0 As Double
    Public hg0 As Double
    Dim s1 As Double
    Public hu0 As Double
    Public A0 As Double
    Public ru0 As Double
    Public ri0 As Double
    Public ass0 As Double
    Public nd0 As Integer
    Public ldd0 As Double
    Public NDD0 As Integer
    Public my0 As Double
    Dim Rd As Double
    Dim Gr As Double


    Public xnull As Integer
    Public ynull As Integer
    Public xeins As Integer
    Public yeins As Integer
    Public xzwei As Integer
    Public yzwei As Integer
    Public xdrei As Integer
    Public ydrei As Integer
    Public xa As Integer
    Public ya As Integer

    Public xnull1 As Double
    Public ynull1 As Double
    Public xeins1 As Double
    Public yeins1 As Double
    Public xzwei1 As Double
    Public yzwei1 As Double
    Public xdrei1 As Integer
    Public ydrei1 As Integer
    Public xa1 As Double
    Public ya1 As Double

    Public xf1 As Integer
    Public xf2 As Integer
    Public xf3 As Integer
    Public xf4 As Integer
    Public xf5 As Integer
    Public yf1 As Integer
    Public yf2 As Integer
    Public yf3 As Integer
    Public yf4 As Integer
    Public yf5 As Integer
    ''' <summary>
    ''' VB array bounds are upper indices, so f3pkt has four slots (0–3) and f4pkt five.
    ''' </summary>
    Public f3pkt(3) As Double
    Public f4pkt(4) As Double

    Public xr1 As Integer
    Public yr1 As Integer
    Public xrn As Integer
    Public yrn As Integer

    ''' <summary>
    ''' Each array is 5 rows (0–4) by 2 columns (0–1).
    ''' </summary>
    Public Stpunkt(4, 1) As Integer
    Public Stpunkte(4, 1) As Integer
    ''' <summary>
    ''' Thirteen slots, indices 0 through 12.
    ''' </summary>
    Public pts(12) As Integer

    ''' <summary>
    ''' Hands a web or mail address to the desktop's opener. Mono's Process.Start(address) fails
    ''' for every URL, so on Unix the address goes to xdg-open.
    ''' </summary>
    Public Sub Aufrufen(ByVal adresse As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            ' The added quotes keep an address containing spaces together as one argument to
            ' xdg-open.
            Process.Start("xdg-open", """" & adresse & """")
        Else
            Process.Start(adresse)
        End If
    End Sub

End Module
