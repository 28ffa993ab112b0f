''' <summary>
''' Checks the gas encyclopedia screen opened from Startmaske's first button: its list of gases, the
''' values shown for a selected gas, and how the layout closes up around values a gas lacks.
''' Selecting a list index is expected to fill every field at once, each value led by a space and
''' followed by its unit. The last test runs the screen once without a stored language and once each
''' with GB and FR, each run on a fresh thread after Starten has cleared the settings, so each run
''' sees only its own language.
''' </summary>
Public Class GaslexikonTests
    <Fact>
    Public Sub Gaslexikon_listet_die_Gase_und_zeigt_ihre_Werte()
        Starten("DE",
            Sub()
                Forms.Startmaske.Show()
                Klicken(Forms.Startmaske.CustomButton1)
                Dim lexikon = Forms.Gaslexikon
                Assert.Equal({"Acetylen (C2H2)", "Argon (Ar)", "Kohlendioxid (CO2)", "Propan (C3H8)", "Wasserstoff (H2)"}, lexikon.Gasarten_ListBox.Items.Cast(Of String))
                ' Index 3 is Propan; with all its values present, Waermeleit_TextBox stays at its
                ' lowest place, y 430.
                lexikon.Gasarten_ListBox.SelectedIndex = 3
                Assert.Equal("Propan (C3H8)", lexikon.Gasart_Label.Text)
                Assert.Equal(" Dimethylmethan", lexikon.Wnamen_TextBox.Text)
                Assert.Equal(" 8,4 bar abs.", lexikon.Dampfdruck.Text)
                Assert.Equal(" 44,10 g/mol", lexikon.Molmasse_TextBox.Text)
                Assert.Equal(" 2,011 kg/m3", lexikon.Dichte_TextBox.Text)
                Assert.Equal(" 1000 ppm", lexikon.Arbeitsplatzkonzentration_TextBox.Text)
                Assert.Equal(" 1,7 - 10,9 Vol.-%", lexikon.Zündbereich.Text)
                Assert.Equal(" 101,2 MJ/Nm3", lexikon.Oheizwert_TextBox.Text)
                Assert.Equal(" 93,2 MJ/Nm3", lexikon.UHeizwert_TextBox.Text)
                Assert.Equal(" 0,0151 K*m", lexikon.Waermeleit_TextBox.Text)
                Assert.StartsWith("Farbloses, brennbares Flüssiggas.", lexikon.Beschreibung_TextBox.Text)
                Assert.StartsWith("Hochentzündlich. Schwerer als Luft", lexikon.Sicherheitshinweise_TextBox.Text)
                Assert.True(lexikon.Sicherheitshinweise_TextBox.Visible)
                Assert.Equal(New Point(300, 430), lexikon.Waermeleit_TextBox.Location)
            End Sub)
    End Sub

    <Fact>
    Public Sub Fehlende_Werte_werden_ausgeblendet_und_die_übrigen_rücken_auf()
        Starten("DE",
            Sub()
                Forms.Startmaske.Show()
                Klicken(Forms.Startmaske.CustomButton1)
                Dim lexikon = Forms.Gaslexikon
                ' Argon lacks a trivial name, vapour pressure and heating value; those fields and
                ' labels hide and the rest move up, Molmasse to y 70 with its label 16 above, and
                ' Waermeleit from 430 to 160.
                lexikon.Gasarten_ListBox.SelectedIndex = 1
                Assert.False(lexikon.Wnamen_TextBox.Visible)
                Assert.False(lexikon.Dampfdruck_Label.Visible)
                Assert.False(lexikon.Oheizwert_TextBox.Visible)
                Assert.True(lexikon.Molmasse_TextBox.Visible)
                Assert.Equal(New Point(300, 70), lexikon.Molmasse_TextBox.Location)
                Assert.Equal(New Point(300, 54), lexikon.Molmasse_Label.Location)
                Assert.Equal(New Point(300, 160), lexikon.Waermeleit_TextBox.Location)
                ' Going back to Acetylen must show its vapour pressure again, so hiding is redone
                ' for each gas, while its missing workplace limit stays hidden.
                lexikon.Gasarten_ListBox.SelectedIndex = 0
                Assert.True(lexikon.Dampfdruck.Visible)
                Assert.False(lexikon.Arbeitsplatzkonzentration_TextBox.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Namen_und_Texte_folgen_der_gespeicherten_Sprache()
        ' Without a stored language the names are German, as the texts are.
        Starten("",
            Sub()
                Forms.Gaslexikon.Show()
                Assert.Equal("Acetylen (C2H2)", Forms.Gaslexikon.Gasarten_ListBox.Items(0))
            End Sub)
        For Each fall In {({"GB", "Carbon dioxide (CO2)", " Carbonic anhydride", "Colourless, non-flammable gas", "Collects near the floor"}),
                          ({"FR", "Dioxyde de carbone (CO2)", " Gaz carbonique", "Gaz incolore et ininflammable", "S'accumule près du sol"})}
            Starten(fall(0),
                Sub()
                    Forms.Startmaske.Show()
                    Klicken(Forms.Startmaske.CustomButton1)
                    Dim lexikon = Forms.Gaslexikon
                    ' Index 2 is carbon dioxide; its name, trivial name and the start of both
                    ' texts must come from the stored language.
                    lexikon.Gasarten_ListBox.SelectedIndex = 2
                    Assert.Equal(fall(1), lexikon.Gasart_Label.Text)
                    Assert.Equal(fall(2), lexikon.Wnamen_TextBox.Text)
                    Assert.StartsWith(fall(3), lexikon.Beschreibung_TextBox.Text)
                    Assert.StartsWith(fall(4), lexikon.Sicherheitshinweise_TextBox.Text)
                End Sub)
        Next
    End Sub
End Class
