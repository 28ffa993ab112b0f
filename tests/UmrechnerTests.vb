''' <summary>
''' Checks the converter's arithmetic through its combo boxes, and zahl_prüfen's handling of input,
''' with German stored so results use a decimal comma. Setting a combo's text selects the matching
''' item and so triggers umrechnen.
''' </summary>
Public Class UmrechnerTests
    <Fact>
    Public Sub Umrechner_rechnet_über_Faktoren_und_Temperaturformeln()
        Starten("DE",
            Sub()
                Forms.Startmaske.Show()
                Klicken(Forms.Startmaske.CustomButton3)
                Dim umrechner = Forms.Umrechner
                Assert.True(umrechner.Visible)
                Assert.Equal({"Druck", "Durchfluss", "Energie", "Länge", "Masse", "Temperatur", "Volumen"}, umrechner.Einheiten_ComboBox.Items.Cast(Of String))
                umrechner.Wert_TextBox.Text = "1"
                umrechner.Nach_ComboBox.Text = "mbar"
                ' Both combos start at bar, so only the target changes: 1 × 1000 / 1.
                Assert.Equal("1000", umrechner.Ergebnis_TextBox.Text)
                umrechner.Von_ComboBox.Text = "psi"
                umrechner.Nach_ComboBox.Text = "bar"
                ' 1 / 14.50377 × 1 = 0.0689476, rounded to six decimals.
                Assert.Equal("0,068948", umrechner.Ergebnis_TextBox.Text)
                ' Index 5 is Temperatur; changing it refills both unit lists from Kuerzel.
                umrechner.Einheiten_ComboBox.SelectedIndex = 5
                Assert.Equal({"°C", "F", "K"}, umrechner.Nach_ComboBox.Items.Cast(Of String))
                umrechner.Wert_TextBox.Text = "20"
                umrechner.Nach_ComboBox.Text = "F"
                ' 20 × 1.8 + 32 = 68; the same value to K is 293.15, and read as F it is −6.666667
                ' °C, giving 266.483333 K.
                Assert.Equal("68", umrechner.Ergebnis_TextBox.Text)
                umrechner.Nach_ComboBox.Text = "K"
                Assert.Equal("293,15", umrechner.Ergebnis_TextBox.Text)
                umrechner.Von_ComboBox.Text = "F"
                Assert.Equal("266,483333", umrechner.Ergebnis_TextBox.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub zahl_prüfen_meldet_leere_Felder_und_Buchstaben()
        Starten("DE",
            Sub()
                Forms.Startmaske.Show()
                Dim umrechner = Forms.Umrechner
                ' An empty field and the marker itself both come back as the marker, with no
                ' message box.
                Assert.Equal("   ,", umrechner.zahl_prüfen(""))
                Assert.Equal("   ,", umrechner.zahl_prüfen("   ,"))
                Assert.Equal("-12,5", umrechner.zahl_prüfen("-12,5"))
                Dim ergebnis As String = Nothing
                Assert.Equal({"Bitte nur Zahlen eingeben."}, Meldungen(Sub() ergebnis = umrechner.zahl_prüfen("1a2,5,0")))
                ' Digits and the first comma survive: 1, 2, comma, 5, 0.
                Assert.Equal("12,50", ergebnis)
                ' A caller puts 1 into a field that was emptied, and says so once.
                Klicken(Forms.Startmaske.CustomButton4)
                Dim rechner = Forms.Durchflussrechner
                rechner.KV_TextBox.Text = "5"
                Assert.Equal({"Das Feld war leer und wurde auf 1 gesetzt."}, Meldungen(Sub() rechner.KV_TextBox.Text = ""))
                Assert.Equal("1", rechner.KV_TextBox.Text)
                Assert.Equal({"Bitte nur Zahlen eingeben."}, Meldungen(Sub() rechner.KV_TextBox.Text = "2x"))
                ' For "2x" only the letter goes; the field keeps the digit.
                Assert.Equal("2", rechner.KV_TextBox.Text)
            End Sub)
    End Sub
End Class
