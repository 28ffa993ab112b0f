''' <summary>
''' Checks the settings kept in the registry across a restart, and where each screen opens. A
''' restart is an ImThread run after a Starten run, without clearing the key, so new default form
''' instances read what the first run stored. Industries chosen in Parameter decide Gasberater's
''' buttons; a language chosen there applies after the restart to button texts and Startmaske.rm
''' strings. Window positions go through Posmerken and start_festlegen, so every screen is expected
''' to open where the last one was left.
''' </summary>
Public Class StartmaskeTests
    <Fact>
    Public Sub Branchen_aus_den_Einstellungen_bestimmen_die_Knöpfe_des_Gasberaters()
        ' The first start switches both industries on.
        Starten("DE",
            Sub()
                Forms.Startmaske.Show()
                Klicken(Forms.Startmaske.CustomButton2)
                Assert.True(Forms.Gasberater.Metall_Button.Visible)
                Assert.True(Forms.Gasberater.Food_Button.Visible)
                Klicken(Forms.Gasberater.CustomButton1)
                Klicken(Forms.Startmaske.PictureBox5)
                ' Unticking food stores the two industries as the strings "False" and "True".
                Klicken(Forms.Parameter.Lebensmittel_CheckBox)
                Assert.Equal("False", Wert("Branche", "Food"))
                Assert.Equal("True", Wert("Branche", "Metal"))
            End Sub)
        ' The next start shows Metall only.
        ImThread(
            Sub()
                Forms.Startmaske.Show()
                Klicken(Forms.Startmaske.CustomButton2)
                Assert.True(Forms.Gasberater.Metall_Button.Visible)
                Assert.False(Forms.Gasberater.Food_Button.Visible)
                Assert.False(Forms.Parameter.Lebensmittel_CheckBox.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub Sprache_aus_den_Einstellungen_gilt_nach_dem_Neustart()
        For Each fall In {({"englisch_CheckBox", "GB", "Gas encyclopedia", "The field was empty and has been set to 1.", "Pressure"}),
                          ({"französisch_CheckBox", "FR", "Lexique des gaz", "Le champ était vide et a été mis à 1.", "Pression"})}
            Starten("DE",
                Sub()
                    Forms.Startmaske.Show()
                    Assert.Equal("Gaslexikon", Forms.Startmaske.CustomButton1.Text)
                    Klicken(Forms.Startmaske.PictureBox5)
                    Dim einstellungen = Forms.Parameter
                    Dim sprachen = {einstellungen.deutsch_CheckBox, einstellungen.englisch_CheckBox, einstellungen.französisch_CheckBox}
                    ' The three check boxes act as one choice; with "DE" stored only German is
                    ' ticked.
                    Assert.Equal({"deutsch_CheckBox"}, sprachen.Where(Function(c) c.Checked).Select(Function(c) c.Name))
                    Klicken(einstellungen.Controls(fall(0)))
                    Assert.Equal(fall(1), Wert("Sprache", "Culture"))
                    Assert.Equal({fall(0)}, sprachen.Where(Function(c) c.Checked).Select(Function(c) c.Name))
                    ' Closing Parameter asks, in the old language, for a restart; Meldungen
                    ' answers the box and collects its text.
                    Assert.Equal({"Das Programm wird jetzt beendet. Starten Sie es neu, damit die Einstellungen wirksam werden."},
                                 Meldungen(Sub() Klicken(einstellungen.CustomButton1)))
                End Sub)
            ImThread(
                Sub()
                    Forms.Startmaske.Show()
                    Assert.Equal(fall(2), Forms.Startmaske.CustomButton1.Text)
                    Assert.Equal(fall(3), IGASESforWindows.Startmaske.rm.GetString("feld_leer"))
                    Assert.Equal(fall(4), IGASESforWindows.Startmaske.rm.GetString("Druck"))
                    Assert.True(CType(Forms.Parameter.Controls(fall(0)), CheckBox).Checked)
                End Sub)
        Next
    End Sub

    <Fact>
    Public Sub Jeder_Bildschirm_öffnet_wo_der_letzte_verlassen_wurde()
        Starten("DE",
            Sub()
                Dim start = Forms.Startmaske
                start.Show()
                Assert.Equal(New Point(150, 150), start.Location)
                Dim ort As New Point(150, 150)
                For Each knopf In {start.CustomButton1, start.CustomButton2, start.CustomButton3, start.CustomButton4, start.CustomButton5, start.CustomButton6}
                    For Each zurück In {True, False}
                        Klicken(knopf)
                        ' Exactly one other screen must be visible: the one just opened.
                        Dim fenster = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Visible And f IsNot start)
                        Assert.Equal(ort, fenster.Location)
                        ' Each screen moves by (7, 3) before it is left; after twelve rounds ort
                        ' is (234, 186).
                        ort = New Point(ort.X + 7, ort.Y + 3)
                        fenster.Location = ort
                        If zurück Then
                            Klicken(fenster.Controls("CustomButton1"))
                        Else
                            fenster.Close()
                        End If
                        Assert.True(start.Visible)
                        ' After Activated, Startmaske must stand at the position the screen just
                        ' left stored.
                        Auslösen(start, "Activated")
                        Assert.Equal(ort, start.Location)
                    Next
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub Ohne_gespeicherte_Position_öffnet_jeder_Bildschirm_an_der_Startposition()
        For Each name In {"Gaslexikon", "Gasberater", "Umrechner", "Durchflussrechner", "LORLAVIODatenblätter", "FragenSieLorlavio", "Parameter"}
            Starten("DE",
                Sub()
                    Dim fenster As Form = Forms.GetType().GetProperty(name).GetValue(Forms)
                    fenster.Show()
                    ' With the key cleared, start_festlegen falls back to "(x=150,y=150)": the
                    ' digits after x= run to the comma, those after y= to the closing bracket,
                    ' giving 150 and 150.
                    Assert.Equal(New Point(150, 150), fenster.Location)
                End Sub)
        Next
    End Sub
End Class
