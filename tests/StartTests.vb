''' <summary>
''' Checks the first step of a start: without a stored language First_start is the main form and
''' stores the chosen language, and with one stored it passes straight on to Startmaske and is
''' disposed.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub Erster_Start_speichert_die_gewählte_Sprache_und_öffnet_die_Startmaske()
        Starten("",
            Sub()
                ' The start as My.Application makes it: OnCreateMainForm names the main form.
                Dim anwendung = IGASESforWindows.My.MyProject.Application
                Dim art = anwendung.GetType()
                ' Run through reflection, as My.Application does at start, so that MainForm is
                ' set.
                art.GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(anwendung, Nothing)
                Dim auswahl As IGASESforWindows.First_start = art.GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(anwendung)
                Assert.Same(Forms.First_start, auswahl)
                auswahl.Show()
                Assert.True(auswahl.Visible)
                ' Choosing German is expected to store "DE", hide the language choice and show
                ' Startmaske.
                Klicken(auswahl.CheckBox_deutsch)
                Assert.Equal("DE", Wert("Sprache", "Culture"))
                Assert.False(auswahl.Visible)
                Assert.True(Forms.Startmaske.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Gespeicherte_Sprache_überspringt_die_Sprachwahl()
        Starten("GB",
            Sub()
                Dim auswahl = Forms.First_start
                Dim startmaskeGezeigt As Boolean
                ' The timer ticks while Show runs, closes Startmaske once it is visible, and
                ' records that it was.
                Während(Sub() auswahl.Show(),
                    Sub()
                        If Forms.Startmaske.Visible Then
                            startmaskeGezeigt = True
                            Forms.Startmaske.Close()
                        End If
                    End Sub)
                Assert.True(startmaskeGezeigt)
                Assert.True(auswahl.IsDisposed)
            End Sub)
    End Sub
End Class
