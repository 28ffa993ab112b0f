''' <summary>
''' Drives Durchflussrechner as a user does: Starten clears the stored settings and stores German,
''' Startmaske's fourth button opens the screen, and each assignment to a field is expected to
''' recompute the flow at once. The first test picks Luft, checks its density and formula, then
''' computes the flow for 4 bar in front and first 2 bar, then 0 bar behind, expecting two different
''' results. The same inputs given as 4000 mbar and 68 F, which are 4 bar and 20 °C, must give the 0
''' bar flow again, now in Nl/min: 66.024 Nm3/h times 16.66667 is about 1100.4. The second test
''' checks that each unit list holds exactly one group of Umrechner's Kuerzel and that the gas list
''' has 31 names, Butan N among them.
''' </summary>
Public Class DurchflussrechnerTests
    <Fact>
    Public Sub Durchfluss_unter_und_über_dem_kritischen_Druckverhältnis()
        Starten("DE",
            Sub()
                Forms.Startmaske.Show()
                Klicken(Forms.Startmaske.CustomButton4)
                Dim rechner = Forms.Durchflussrechner
                Assert.True(rechner.Visible)
                rechner.Gasarten_ComboBox.SelectedItem = "Luft"
                Assert.Equal("1,2928", rechner.Dichte_textbox.Text)
                Assert.Equal("Air", rechner.Formel.Text)
                rechner.KV_TextBox.Text = "1"
                rechner.Temperatur_TextBox.Text = "20"
                rechner.Vordruck_TextBox.Text = "4"
                rechner.Hinterdruck_TextBox.Text = "2"
                Assert.Equal("64,690", rechner.Durchfluss_TextBox.Text)
                rechner.Hinterdruck_TextBox.Text = "0"
                Assert.Equal("66,024", rechner.Durchfluss_TextBox.Text)
                ' Units are converted to bar, °C and from Nm3/h.
                rechner.Vordruck_ComboBox.Text = "mbar"
                rechner.Vordruck_TextBox.Text = "4000"
                rechner.Temperatur_comboBox.Text = "F"
                rechner.Temperatur_TextBox.Text = "68"
                rechner.Gasmenge_ComboBox.Text = "Nl/min"
                Assert.Equal("1100,405", rechner.Durchfluss_TextBox.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Einheitenlisten_enden_an_der_nächsten_Überschrift()
        Starten("DE",
            Sub()
                Forms.Startmaske.Show()
                Klicken(Forms.Startmaske.CustomButton4)
                Dim rechner = Forms.Durchflussrechner
                Dim druck = {"bar", "mbar", "Pa", "hPa", "kPa", "MPa", "psi", "atm"}
                Assert.Equal(druck, rechner.Vordruck_ComboBox.Items.Cast(Of String))
                Assert.Equal(druck, rechner.Hinterdruck_ComboBox.Items.Cast(Of String))
                Assert.Equal({"Nm3/h", "Nm3/min", "Nl/h", "Nl/min"}, rechner.Gasmenge_ComboBox.Items.Cast(Of String))
                Assert.Equal({"°C", "F", "K"}, rechner.Temperatur_comboBox.Items.Cast(Of String))
                Assert.Equal("bar", rechner.Vordruck_ComboBox.Text)
                ' Table names without a translation stay German.
                Assert.Contains("Butan N", rechner.Gasarten_ComboBox.Items.Cast(Of String))
                Assert.Equal(31, rechner.Gasarten_ComboBox.Items.Count)
            End Sub)
    End Sub
End Class
