''' <summary>
''' Computes a gas flow rate from a flow coefficient, inlet and outlet pressure, gas density and
''' temperature, and shows it in the chosen flow unit. On load the form restores its window position
''' from the registry, fills the unit boxes from the Umrechner lists and fills the gas list from the
''' density table. Every edit of an input box or unit box runs Berechne_durchfluss, which converts
''' pressures to bar and temperature to °C through Wert_umrechnen, applies one of two formulas and
''' converts the result from Alte_einheit into the selected flow unit. Conversions hand back their
''' results through the shared field Wert_gewuenscht. Closing the form or pressing the back button
''' saves the position and shows Startmaske again.
''' </summary>
Public Class Durchflussrechner
    Dim Gasarten(,) As String = {
    {"Benutzer", "1", "XXX"},
    {"Acetylen", "1,17170", "C2H2"},
    {"Ammoniak", "0,77140", "NH3"},
    {"Argon", "1,78360", "Ar"},
    {"Butan N", "2,73200", "C4H10"},
    {"Butylen", "2,503", "C4H8"},
    {"Chlor", "3,214", "Cl2"},
    {"Chlorwasserstoff", "1,6392", "HCl"},
    {"Dicyan", "2,34930", "C2N2"},
     {"Ethan", "1,357", "C2H6"},
    {"Ethylen", "1,26040", "C2H4"},
     {"Helium", "0,17847", "He"},
     {"Kohlendioxid", "1,97690", "CO2"},
     {"Kohlenmonoxid", "1,2500", "CO"},
     {"Krypton", "3,73900", "Kr"},
     {"Luft", "1,2928", "Air"},
     {"Methan", "0,71680", "CH4"},
     {"Methylchlorid", "2,30750", "CH3Cl"},
     {"Neon", "0,9", "Ne"},
     {"Propan", "2,00960", "C3H8"},
    {"Propylen", "1,915", "C3H6"},
    {"Sauerstoff", "1,429", "O2"},
    {"Schwefeldioxid", "2,92620", "SO2"},
    {"Schwefelhexafluorid", "6,626", "SF6"},
    {"Schwefelwasserstoff", "1,53620", "H2S"},
    {"Silan", "1,44", "SiH4"},
     {"Stickoxydul", "1,98040", "N2O"},
    {"Stickstoff(rein)", "1,25050", "N2"},
    {"Stickstoffmonoxid", "1,34020", "NO"},
    {"Wasserstoff", "0,0899", "H2"},
    {"Xenon", "5,899", "Xe"}}
    ''' <summary>
    ''' Result text with three decimals, written by flowberechnung and read by Berechne_durchfluss.
    ''' </summary>
    Dim Q As String
    ''' <summary>
    ''' Unit in which the formula result is taken to be, and so the source unit of the final flow
    ''' conversion; it starts as "Nm3/h".
    ''' </summary>
    Dim Alte_einheit As String
    ''' <summary>
    ''' Shared result of umrechnung, Wert_umrechnen and the temperature branch; a conversion that
    ''' matches no table entry returns whatever the previous one left here.
    ''' </summary>
    Dim Wert_gewuenscht As Double

    Private Sub Durchflussrechner_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Posmerken()
        Me.Hide()
        Startmaske.Show()
    End Sub
    Private Sub Durchflussrechner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form is placed at the stored position before the unit boxes and the gas list are
        ' filled.
        start_festlegen()
        Alte_einheit = "Nm3/h"
        'Combobox füllen
        Vordruck_ComboBox.Items.Clear()
        Hinterdruck_ComboBox.Items.Clear()
        Gasmenge_ComboBox.Items.Clear()
        Temperatur_comboBox.Items.Clear()
        ' Einheiten_fuellen only appends, so the boxes are cleared first and a second load does
        ' not duplicate entries.
        Einheiten_fuellen("Temperatur")
        Einheiten_fuellen("Durchfluss")
        Einheiten_fuellen("Druck")
        Vordruck_ComboBox.SelectedIndex = 0
        Hinterdruck_ComboBox.SelectedIndex = 0
        Gasmenge_ComboBox.SelectedIndex = 0
        Temperatur_comboBox.SelectedIndex = 0
        Vordruck_ComboBox.Text = "bar"
        Hinterdruck_ComboBox.Text = "bar"
        Gasmenge_ComboBox.Text = "Nm3/h"
        Temperatur_comboBox.Text = "°C"

        Dim i As Integer
        ' Each gas name is looked up in Startmaske.rm under its key; if the lookup throws, the raw
        ' key is shown instead.
        For i = 0 To Gasarten.GetUpperBound(0)
            Try
                Gasarten_ComboBox.Items.Add(Startmaske.rm.GetString(Gasarten(i, 0)))
            Catch ex As Exception
                Gasarten_ComboBox.Items.Add(Gasarten(i, 0))
            End Try
        Next
        Gasarten_ComboBox.SelectedIndex = 0
        Gasarten_ComboBox.SelectedItem = Gasarten_ComboBox.Text
        ' Setting the density text raises its TextChanged handler, which cleans the text and
        ' starts a calculation.
        Dichte_textbox.Text = Gasarten(Gasarten_ComboBox.SelectedIndex, 1)
    End Sub
    ''' <summary>
    ''' Finds the entry equal to the category name in Umrechner.Kuerzel and adds the abbreviations
    ''' that follow it. It stops adding at the first entry for which checker_test leaves Checker
    ''' other than "x" or Nothing.
    ''' </summary>
    Private Sub Einheiten_fuellen(ByVal einheit As String)
        Dim beendet As Boolean = False
        For i As Integer = 0 To Umrechner.Kuerzel.GetUpperBound(0)
            If Umrechner.Kuerzel(i) = einheit Then
                For j As Integer = i + 1 To Umrechner.Kuerzel.GetUpperBound(0)
                    'Fehler finden
                    Umrechner.checker_test(j)
                    ' Once beendet is set it stays set, so only the unbroken run right after the
                    ' category entry is used.
                    If (Umrechner.Checker = "x" Or Umrechner.Checker = Nothing) And beendet = False Then
                        If einheit = "Temperatur" Then
                            Temperatur_comboBox.Items.Add(Umrechner.Kuerzel(j))
                        End If
                        ' Both pressure boxes receive the same unit list.
                        If einheit = "Druck" Then Vordruck_ComboBox.Items.Add(Umrechner.Kuerzel(j))
                        If einheit = "Druck" Then Hinterdruck_ComboBox.Items.Add(Umrechner.Kuerzel(j))
                        If einheit = "Durchfluss" Then Gasmenge_ComboBox.Items.Add(Umrechner.Kuerzel(j))
                    Else
                        beendet = True
                    End If
                Next
            End If
        Next
    End Sub
    Private Sub Gasarten_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Gasarten_ComboBox.SelectedIndexChanged
        ' The box index selects the table row for both the density and the formula; writing the
        ' density also triggers a recalculation.
        Dichte_textbox.Text = Gasarten(Gasarten_ComboBox.SelectedIndex, 1)
        Formel.Text = Gasarten(Gasarten_ComboBox.SelectedIndex, 2)
    End Sub
    Private Sub Dichte_textbox_TextChanged(sender As Object, e As EventArgs) Handles Dichte_textbox.TextChanged
        ' The cleaned text is written back; if that changes the text, this handler runs again with
        ' it. The result "   ," is replaced by "1" and an empty-field message is shown.
        Dichte_textbox.Text = Umrechner.zahl_prüfen(Dichte_textbox.Text)
        If Dichte_textbox.Text = "   ," Then
            Dichte_textbox.Text = "1"
            MessageBox.Show(Startmaske.rm.GetString("feld_leer"))
        End If
        Berechne_durchfluss()
    End Sub
    Private Sub Hinterdruck_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Hinterdruck_TextBox.TextChanged
        ' Same cleaning and fallback to "1" as the density box.
        Hinterdruck_TextBox.Text = Umrechner.zahl_prüfen(Hinterdruck_TextBox.Text)
        If Hinterdruck_TextBox.Text = "   ," Then
            Hinterdruck_TextBox.Text = "1"
            MessageBox.Show(Startmaske.rm.GetString("feld_leer"))
        End If
        Berechne_durchfluss()
    End Sub
    Private Sub Vordruck_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Vordruck_TextBox.TextChanged
        Vordruck_TextBox.Text = Umrechner.zahl_prüfen(Vordruck_TextBox.Text)
        If Vordruck_TextBox.Text = "   ," Then
            Vordruck_TextBox.Text = "1"
            MessageBox.Show(Startmaske.rm.GetString("feld_leer"))
        End If
        Berechne_durchfluss()
    End Sub
    Private Sub Temperatur_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Temperatur_TextBox.TextChanged
        ' The value is read in the unit selected in Temperatur_comboBox and converted to °C later.
        Temperatur_TextBox.Text = Umrechner.zahl_prüfen(Temperatur_TextBox.Text)
        If Temperatur_TextBox.Text = "   ," Then
            Temperatur_TextBox.Text = "1"
            MessageBox.Show(Startmaske.rm.GetString("feld_leer"))
        End If
        Berechne_durchfluss()
    End Sub
    Private Sub KV_TextBox_TextChanged(sender As Object, e As EventArgs) Handles KV_TextBox.TextChanged
        ' The flow coefficient gets the same cleaning and fallback to "1" as the other inputs.
        KV_TextBox.Text = Umrechner.zahl_prüfen(KV_TextBox.Text)
        If KV_TextBox.Text = "   ," Then
            KV_TextBox.Text = "1"
            MessageBox.Show(Startmaske.rm.GetString("feld_leer"))
        End If
        Berechne_durchfluss()
    End Sub
    Private Sub Berechne_durchfluss()
        If KV_TextBox.Text <> "" And Dichte_textbox.Text <> "" And Temperatur_TextBox.Text <> "" And Vordruck_TextBox.Text <> "" And Hinterdruck_TextBox.Text <> "" Then
            flowberechnung(System.Convert.ToDouble(KV_TextBox.Text), System.Convert.ToDouble(Vordruck_TextBox.Text),
                       System.Convert.ToDouble(Hinterdruck_TextBox.Text), System.Convert.ToDouble(Dichte_textbox.Text), _
                       System.Convert.ToDouble(Temperatur_TextBox.Text))
            Durchfluss_TextBox.Text = Q
        End If
    End Sub
    Private Sub flowberechnung(ByVal kvwert As Double, ByVal p1 As Double, ByVal p2 As Double, ByVal dichte As Double, ByVal temperatur As Double)
        ' Umrechnung der Drücke auf bar
        p1 = Wert_umrechnen("Druck", p1, Vordruck_ComboBox.Text, "bar")
        p2 = Wert_umrechnen("Druck", p2, Hinterdruck_ComboBox.Text, "bar")
        ' Umrechnung der Temp. auf °C
        temperatur = Wert_umrechnen("Temperatur", temperatur, Temperatur_comboBox.Text, "°C")
        Dim durchfluss As Double
        ' 1 is added to each pressure after conversion to bar, so inputs of 5 and 3 bar become 6
        ' and 4.
        p1 = p1 + 1
        p2 = p2 + 1
        ' Alle Berechnungen in bar und °C

        Dim csubs As Double
        csubs = p1 - p2
        ' A back pressure above the inlet pressure gives no flow, as equal pressures do.
        If csubs < 0 Then csubs = 0
        ' With p1=6, p2=4, density 1.2928, 20 °C and a coefficient of 1, the difference 2 is below
        ' 3, giving 514/sqrt(1.2928*293/(2*4)) ≈ 74.70. With p2=1 the difference 5 is at least 3,
        ' and the second formula gives 257*6/sqrt(378.79) ≈ 79.23, which does not depend on p2.
        If csubs < p1 / 2 Then
            durchfluss = kvwert * 514 / Math.Sqrt((dichte * (273 + temperatur)) / (csubs * p2))
        Else
            durchfluss = kvwert * (257 * p1) / Math.Sqrt(dichte * (273 + temperatur))
        End If
        ' The formula result is converted from Alte_einheit into the unit shown in
        ' Gasmenge_ComboBox.
        durchfluss = Wert_umrechnen("Durchfluss", durchfluss, Alte_einheit, Gasmenge_ComboBox.Text)
        Q = durchfluss.ToString("0.000")
    End Sub
    Private Sub Temperatur_comboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Temperatur_comboBox.SelectedIndexChanged
        Berechne_durchfluss()
    End Sub
    Private Sub Vordruck_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Vordruck_ComboBox.SelectedIndexChanged
        Berechne_durchfluss()
    End Sub
    Private Sub Hinterdruck_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Hinterdruck_ComboBox.SelectedIndexChanged
        Berechne_durchfluss()
    End Sub
    Private Sub Gasmenge_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Gasmenge_ComboBox.SelectedIndexChanged
        Berechne_durchfluss()
    End Sub

    ''' <summary>
    ''' Returns the value unchanged when both units are equal. Otherwise it dispatches by category,
    ''' but only if the category name appears in Umrechner.Einheiten.
    ''' </summary>
    Private Function Wert_umrechnen(ByVal Einheit As String, ByVal Wert As Double, ByVal gelieferte_Einheit As String, ByVal gewuenschte_Einheit As String)
        If gewuenschte_Einheit = gelieferte_Einheit Then
            Wert_gewuenscht = Wert
        Else
            Dim j As Integer
            For j = 0 To Umrechner.Einheiten.GetUpperBound(0)
                If Umrechner.Einheiten(j) = Einheit Then
                    Select Case Einheit
                        Case "Druck"
                            umrechnung(Wert, Umrechner.Druck, gelieferte_Einheit, gewuenschte_Einheit)
                        Case "Temperatur"

                            ' Temp_Umrechnung takes its source unit from Temperatur_comboBox, and
                            ' "°C" is passed as the target.
                            Wert_gewuenscht = Temp_Umrechnung("°C", Wert)
                        Case "Durchfluss"
                            umrechnung(Wert, Umrechner.Durchfluss, gelieferte_Einheit, gewuenschte_Einheit)
                    End Select
                End If
            Next
        End If
        Wert_umrechnen = Wert_gewuenscht
    End Function
    ''' <summary>
    ''' Rows of Test pair a unit name with a factor, and the result is Wert times the target factor
    ''' divided by the source factor. For example, with factors 1000 and 1 the value 2 becomes 2000.
    ''' If no row matches the target, Wert_gewuenscht keeps its old value.
    ''' </summary>
    Public Sub umrechnung(ByVal Wert As Double, ByVal Test(,) As String, ByVal GelEinheit As String, ByVal GewEinheit As String)
        Dim j As Integer
        Dim x As Integer
        For j = 0 To Test.GetUpperBound(0)
            If Test(j, 0) = GewEinheit Then
                Wert_gewuenscht = Wert * Test(j, 1)
                For x = 0 To Test.GetUpperBound(0)
                    If Test(x, 0) = GelEinheit Then
                        Wert_gewuenscht = Wert_gewuenscht / Test(x, 1)
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' The case is chosen from the box unit as source and einheit as target. With "F" and "°C", 68
    ''' becomes (68-32)/1.8 = 20. A pair with no matching case leaves fall at 0, and the function
    ''' then returns 0.
    ''' </summary>
    Private Function Temp_Umrechnung(ByVal einheit As String, ByVal Wert As Double)
        Dim temperatur As Double
        Dim fall As String = 0
        If Temperatur_comboBox.Text = "F" And einheit = "°C" Then fall = 1
        If Temperatur_comboBox.Text = "K" And einheit = "°C" Then fall = 2
        If Temperatur_comboBox.Text = "°C" And einheit = "F" Then fall = 3
        If Temperatur_comboBox.Text = "K" And einheit = "F" Then fall = 4
        If Temperatur_comboBox.Text = "°C" And einheit = "K" Then fall = 5
        If Temperatur_comboBox.Text = "F" And einheit = "K" Then fall = 6
        Select Case fall
            Case "1"
                temperatur = (Wert - 32) / 1.8
            Case "2"
                temperatur = Wert - 273.15
            Case "3"
                temperatur = Wert * 1.8 + 32
            Case "4"
                temperatur = Wert * 9 / 5 - 459.67
            Case "5"
                temperatur = Wert + 273.15
            Case "6"
                temperatur = (5 / 9) * (Wert + 459.67)
        End Select
        Temp_Umrechnung = temperatur
    End Function

    ''' <summary>
    ''' Saves the position and goes back to Startmaske, the same as closing the form.
    ''' </summary>
    Private Sub Zurueck_Button_Click(sender As Object, e As EventArgs) Handles CustomButton1.Click
        Posmerken()
        Me.Hide()
        Startmaske.Show()
    End Sub

    Private Sub Gasmenge_ComboBox_DropDown(sender As Object, e As EventArgs)
        ' Takes the flow unit currently shown as the source unit for later conversions.
        Alte_einheit = Gasmenge_ComboBox.Text
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Opens a fixed web address in Internet Explorer.
        Process.Start("IExplore.exe", "http://r.vendor.example/r.php?cmp=igases_desktop&eml=info@vendor.example&red=http://www.vendor.example")
    End Sub
    ''' <summary>
    ''' Reads the stored position text, which is "(x=150,y=150)" when nothing is stored. For that
    ''' text, x is found at 2 and the comma at 7, so Mid(wert,4,3) gives "150". y is found at 8 and
    ''' the length is 13, so Mid(wert,10,3) gives "150" and the closing bracket is left out. The
    ''' case-insensitive search also finds the upper-case X and Y in the "{X=…,Y=…}" text that a
    ''' stored Point produces.
    ''' </summary>
    Private Sub start_festlegen() 'Der wert für die Startposition aus der Registry wird gelesen, in x und y Wert zerlegt
        Dim wert As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", Nothing)
        If wert = "" Then wert = "(x=150,y=150)"
        Dim Posa1, Posa2, Posb1, Posb2 As Integer
        Posa1 = InStr(1, wert, "x", CompareMethod.Text) + 2
        Posa2 = InStr(1, wert, ",", CompareMethod.Text)
        Posb1 = InStr(1, wert, "y", CompareMethod.Text) + 2
        Posb2 = Len(wert)
        Dim posX As Integer = Mid(wert, Posa1, Posa2 - Posa1)
        Dim posY As Integer = Mid(wert, Posb1, Posb2 - Posb1)
        'Hier werden die Startkoordinaten eingesetzt:
        Me.Location = New Point(posX, posY)
    End Sub
    Private Sub Posmerken() 'Speichern der Parameter in der Registry
        ' If no value exists yet, the key is created first. In both branches the current Location
        ' is written, and the registry stores it as the Point's text form.
        Dim w As Object = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\igases\Startposition", "Start", Nothing)
        If w Is Nothing Then
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\LORLAVIO\Igases\Startposition").Close()
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", Me.Location)
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", Me.Location)
        End If
    End Sub
End Class
