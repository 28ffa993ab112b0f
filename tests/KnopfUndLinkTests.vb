''' <summary>
''' Checks the custom button's reaction to the pointer, and that the logos and the contact button
''' pass their targets on to be opened. Pointer events are raised through Auslösen and clicks
''' through Klicken. The link test clicks through several screens, then reads the lines written to
''' browser.log and mail.log in HOME and compares them with the expected page and mail lines.
''' </summary>
Public Class KnopfUndLinkTests
    <Fact>
    Public Sub Knopf_wechselt_Bild_und_Schriftgröße_unter_dem_Zeiger()
        Starten("DE",
            Sub()
                Forms.Startmaske.Show()
                Dim knopf = Forms.Startmaske.CustomButton1
                Dim größe = CInt(knopf.Font.Size)
                Assert.Equal(Farbe(IGASESforWindows.My.Resources.Button_inaktiv), Farbe(knopf.BackgroundImage))
                Auslösen(knopf, "MouseEnter")
                Assert.Equal(Farbe(IGASESforWindows.My.Resources.button_Mouse_over), Farbe(knopf.BackgroundImage))
                Assert.Equal(größe + 1, knopf.Font.Size)
                ' A press keeps the enlarged font but switches to the pressed image; only
                ' MouseLeave restores the size.
                Auslösen(knopf, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                Assert.Equal(Farbe(IGASESforWindows.My.Resources.button), Farbe(knopf.BackgroundImage))
                Assert.Equal(größe + 1, knopf.Font.Size)
                Auslösen(knopf, "MouseLeave")
                Assert.Equal(größe, knopf.Font.Size)
                ' The button counts its enter and leave events; one of each was raised.
                Assert.Equal(1, knopf.Zaehler_MouseEnter)
                Assert.Equal(1, knopf.Zaehler_MouseLeave)
                ' The designers' Transparent fore colour is drawn opaque, as GDI draws it.
                Assert.Equal(255, knopf.ForeColor.A)
            End Sub)
    End Sub

    ' The placeholder images differ in their colour.
    Private Function Farbe(ByVal bild As Image) As Color
        ' Reads the top-left pixel; GetPixel works only on a Bitmap, hence the cast.
        Return CType(bild, Bitmap).GetPixel(0, 0)
    End Function

    <Fact>
    Public Sub Logos_öffnen_die_Webseite_und_der_Kontakt_eine_E_Mail()
        Dim home = Environment.GetEnvironmentVariable("HOME")
        ' Old logs are deleted so only this run's lines are counted; File.Delete does nothing when
        ' the file is absent.
        IO.File.Delete(IO.Path.Combine(home, "browser.log"))
        IO.File.Delete(IO.Path.Combine(home, "mail.log"))
        Starten("DE",
            Sub()
                Klicken(Forms.First_start.PictureBox1)
                Forms.Startmaske.Show()
                Klicken(Forms.Startmaske.LOGO_PictureBox)
                Klicken(Forms.Startmaske.CustomButton4)
                Klicken(Forms.Durchflussrechner.PictureBox1)
                Klicken(Forms.Durchflussrechner.CustomButton1)
                Klicken(Forms.Startmaske.CustomButton6)
                Klicken(Forms.FragenSieLorlavio.PictureBox2)
                Klicken(Forms.FragenSieLorlavio.CustomButton2)
            End Sub)
        Dim seite = "http://r.{0}.example/r.php?cmp=igases_desktop&eml={1}@{0}.example&red=http://www.{0}.example"
        Dim erwartet = {String.Format(seite, "gasvendor", "info"), String.Format(seite, "vendor", "info"), String.Format(seite, "vendor", "info"), String.Format(seite, "vendor", "igases")}
        ' Both sides are sorted, so only the set of lines counts, not the order they were written
        ' in.
        Assert.Equal(erwartet.OrderBy(Function(s) s), Zeilen(IO.Path.Combine(home, "browser.log"), 4).OrderBy(Function(s) s))
        Assert.Equal({"mailto:contact@vendor.example?subject=Frage zu Igases"}, Zeilen(IO.Path.Combine(home, "mail.log"), 1))
    End Sub

    ' The stand-ins in stubs/ write while the test goes on.
    Private Function Zeilen(ByVal datei As String, ByVal anzahl As Integer) As String()
        For versuch = 1 To 50
            ' Waits up to 50 × 100 ms, five seconds, for the file to hold the expected number of
            ' lines.
            If IO.File.Exists(datei) AndAlso IO.File.ReadAllLines(datei).Length >= anzahl Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' Reads the file even after the wait runs out, so a short file fails the assertion and a
        ' missing one throws.
        Return IO.File.ReadAllLines(datei)
    End Function
End Class
