''' <summary>
''' Posmerken / start_festlegen for the screens that came later: the same registry value, written as
''' the Point's text form "{X=..,Y=..}" and parsed back, as the other screens do it.
''' </summary>
Module Fensterposition
    Public Sub Posmerken(ByVal fenster As Form)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", fenster.Location)
    End Sub

    Public Sub start_festlegen(ByVal fenster As Form)
        Dim wert As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", Nothing)
        If wert = "" Then wert = "(x=150,y=150)"
        Dim x As Integer = InStr(1, wert, "x", CompareMethod.Text) + 2
        Dim y As Integer = InStr(1, wert, "y", CompareMethod.Text) + 2
        fenster.Location = New Point(Mid(wert, x, InStr(wert, ",") - x), Mid(wert, y, Len(wert) - y))
    End Sub

    ' Saves the position and goes back to the start menu, as the back buttons and closing of every screen do.
    Public Sub zurueck_zur_Startmaske(ByVal fenster As Form)
        Posmerken(fenster)
        fenster.Hide()
        Startmaske.Show()
    End Sub
End Module
