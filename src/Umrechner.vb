''' <summary>
''' Unit converter. Its tables also serve Durchflussrechner, which reads them through the default
''' instance without showing this form.
''' </summary>
Public Class Umrechner
    ' The German keys of String_translation; the screen shows them through Startmaske.rm.
    Public Einheiten() As String = {"Druck", "Durchfluss", "Energie", "Länge", "Masse", "Temperatur", "Volumen"}
    ' Each category name is followed by its units.
    Public Kuerzel() As String = {"Druck", "bar", "mbar", "Pa", "hPa", "kPa", "MPa", "psi", "atm",
        "Durchfluss", "Nm3/h", "Nm3/min", "Nl/h", "Nl/min",
        "Energie", "kWh", "Wh", "J", "kJ", "MJ", "kcal",
        "Länge", "m", "mm", "cm", "km", "in", "ft",
        "Masse", "kg", "g", "t", "lb",
        "Temperatur", "°C", "F", "K",
        "Volumen", "m3", "l", "ml", "ft3", "gal"}
    ' Unit and factor against the first unit of the table: target = value * factor(target) / factor(source).
    Public Druck(,) As String = {{"bar", "1"}, {"mbar", "1000"}, {"Pa", "100000"}, {"hPa", "1000"}, {"kPa", "100"}, {"MPa", "0,1"}, {"psi", "14,50377"}, {"atm", "0,9869233"}}
    ''' <summary>
    ''' Factors are text with a decimal comma; umrechnen converts each to Double implicitly when it
    ''' divides or multiplies.
    ''' </summary>
    Public Durchfluss(,) As String = {{"Nm3/h", "1"}, {"Nm3/min", "0,01666667"}, {"Nl/h", "1000"}, {"Nl/min", "16,66667"}}
    Public Energie(,) As String = {{"kWh", "1"}, {"Wh", "1000"}, {"J", "3600000"}, {"kJ", "3600"}, {"MJ", "3,6"}, {"kcal", "859,8452"}}
    Public Länge(,) As String = {{"m", "1"}, {"mm", "1000"}, {"cm", "100"}, {"km", "0,001"}, {"in", "39,37008"}, {"ft", "3,280840"}}
    Public Masse(,) As String = {{"kg", "1"}, {"g", "1000"}, {"t", "0,001"}, {"lb", "2,204623"}}
    Public Volumen(,) As String = {{"m3", "1"}, {"l", "1000"}, {"ml", "1000000"}, {"ft3", "35,31467"}, {"gal", "264,1721"}}
    ''' <summary>
    ''' Set by checker_test and read by the unit loop right after each call.
    ''' </summary>
    Public Checker As String

    ''' <summary>
    ''' "x" for a unit, the category name for a heading of Kuerzel.
    ''' </summary>
    Public Sub checker_test(ByVal j As Integer)
        Checker = "x"
        ' A unit such as "m" leaves "x"; Kuerzel(9) is "Durchfluss", which becomes Checker.
        If Array.IndexOf(Einheiten, Kuerzel(j)) >= 0 Then Checker = Kuerzel(j)
    End Sub

    ''' <summary>
    ''' Gives a number back unchanged and an empty field as the marker "   ,". Any other text shows
    ''' wrong_format and comes back with only its digits and its first comma.
    ''' </summary>
    Public Function zahl_prüfen(ByVal text As String) As String
        If text = "" Then Return "   ,"
        ' The marker passes, so checking an emptied field twice shows no message; "-12,5" parses
        ' under a German culture.
        If text = "   ," Or Double.TryParse(text, Nothing) Then Return text
        MessageBox.Show(Startmaske.rm.GetString("wrong_format"))
        Dim zahl As String = ""
        For Each zeichen As Char In text
            ' Keeps digits, and one comma after a first digit: "1a2,5,0" gives "12,50", and text
            ' without digits gives an empty string.
            If Char.IsDigit(zeichen) Or (zeichen = "," And zahl <> "" And Not zahl.Contains(",")) Then zahl = zahl + zeichen
        Next
        Return zahl
    End Function

    Private Sub Umrechner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        start_festlegen(Me)
        Einheiten_ComboBox.Items.Clear()
        For Each einheit As String In Einheiten
            ' Added in Einheiten order, so the combo's index picks the German key whatever
            ' language is shown.
            Einheiten_ComboBox.Items.Add(Startmaske.rm.GetString(einheit))
        Next
        ' Raises SelectedIndexChanged, which fills the unit lists.
        Einheiten_ComboBox.SelectedIndex = 0
    End Sub

    Private Sub Einheiten_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Einheiten_ComboBox.SelectedIndexChanged
        Von_ComboBox.Items.Clear()
        Nach_ComboBox.Items.Clear()
        ' Starts after the selected heading and stops at the next one: for Druck j runs 1 to 8,
        ' and "Durchfluss" at 9 ends it. Volumen ends with the array.
        For j As Integer = Array.IndexOf(Kuerzel, Einheiten(Einheiten_ComboBox.SelectedIndex)) + 1 To Kuerzel.GetUpperBound(0)
            checker_test(j)
            If Checker <> "x" Then Exit For
            Von_ComboBox.Items.Add(Kuerzel(j))
            Nach_ComboBox.Items.Add(Kuerzel(j))
        Next
        ' Setting Von first runs umrechnen while Nach is still empty; its guard skips that run.
        Von_ComboBox.SelectedIndex = 0
        Nach_ComboBox.SelectedIndex = 0
    End Sub

    Private Sub Wert_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Wert_TextBox.TextChanged
        Wert_TextBox.Text = zahl_prüfen(Wert_TextBox.Text)
        ' Tested on the field, not the returned text: for an emptied field the assignment above
        ' reruns this handler, which already put "1" in and showed feld_leer, so this run shows
        ' nothing more.
        If Wert_TextBox.Text = "   ," Then
            Wert_TextBox.Text = "1"
            MessageBox.Show(Startmaske.rm.GetString("feld_leer"))
        End If
        umrechnen()
    End Sub

    Private Sub umrechnen() Handles Von_ComboBox.SelectedIndexChanged, Nach_ComboBox.SelectedIndexChanged
        If Wert_TextBox.Text = "" Or Nach_ComboBox.Text = "" Then Exit Sub
        Dim wert As Double = Wert_TextBox.Text
        Dim tabelle(,) As String = Nothing
        ' Chooses by the German key, so any display language works.
        Select Case Einheiten(Einheiten_ComboBox.SelectedIndex)
            Case "Druck" : tabelle = Druck
            Case "Durchfluss" : tabelle = Durchfluss
            Case "Energie" : tabelle = Energie
            Case "Länge" : tabelle = Länge
            Case "Masse" : tabelle = Masse
            Case "Volumen" : tabelle = Volumen
            Case "Temperatur"
                ' By formula, through °C.
                If Von_ComboBox.Text = "F" Then wert = (wert - 32) / 1.8
                If Von_ComboBox.Text = "K" Then wert = wert - 273.15
                ' From °C to the target. 20 F to K: (20 − 32) / 1.8 = −6.666667, plus 273.15 gives
                ' 266.483333; tabelle stays Nothing, so the factor loops are skipped.
                If Nach_ComboBox.Text = "F" Then wert = wert * 1.8 + 32
                If Nach_ComboBox.Text = "K" Then wert = wert + 273.15
        End Select
        If tabelle IsNot Nothing Then
            For i As Integer = 0 To tabelle.GetUpperBound(0)
                ' Dividing by the source factor gives the table's first unit: 1 psi is 1 /
                ' 14.50377 = 0.0689476 bar.
                If tabelle(i, 0) = Von_ComboBox.Text Then wert = wert / tabelle(i, 1)
            Next
            For i As Integer = 0 To tabelle.GetUpperBound(0)
                ' Then times the target factor (1 for bar); a unit not in the table leaves the
                ' value as it is.
                If tabelle(i, 0) = Nach_ComboBox.Text Then wert = wert * tabelle(i, 1)
            Next
        End If
        ' Six decimals in the current culture's format, so "0,068948" under German.
        Ergebnis_TextBox.Text = Math.Round(wert, 6).ToString()
    End Sub

    ''' <summary>
    ''' FormClosed is handled too, so closing by the frame also saves the position.
    ''' </summary>
    Private Sub CustomButton1_Click(sender As Object, e As EventArgs) Handles CustomButton1.Click, Me.FormClosed
        zurueck_zur_Startmaske(Me)
    End Sub
End Class
