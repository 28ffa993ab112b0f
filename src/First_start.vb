''' <summary>
''' First-run language picker. On load it looks for a saved Culture value under the current user's
''' registry key; if one exists, it shows Startmaske modally and closes itself once that returns,
''' otherwise it stays open for a choice. Each language checkbox stores its code (DE, GB or FR),
''' clears the other two boxes, hides this form and opens Startmaske non-modally.
''' </summary>
Public Class First_start

    Private Sub CheckBox_deutsch_Click(sender As System.Object, e As System.EventArgs) Handles CheckBox_deutsch.Click
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Sprache", "Culture", "DE")
        CheckBox_english.Checked = False
        CheckBox_französisch.Checked = False
        Hide()
        Startmaske.Show()
    End Sub

    Private Sub CheckBox_english_Click(sender As System.Object, e As System.EventArgs) Handles CheckBox_english.Click
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Sprache", "Culture", "GB")
        CheckBox_deutsch.Checked = False
        CheckBox_französisch.Checked = False
        Hide()
        Startmaske.Show()
    End Sub

    Private Sub First_start_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Registry key names are case-insensitive, so the lowercase spelling here reads the same
        ' key that the click handlers write.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\igases\Sprache", "Culture", Nothing) Is Nothing Then


        Else
            Startmaske.ShowDialog()
            Close()

        End If


    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("IExplore.exe", "http://r.gasvendor.example/r.php?cmp=igases_desktop&eml=info@gasvendor.example&red=http://www.gasvendor.example")
    End Sub

    Private Sub CheckBox_französisch_Click(sender As Object, e As EventArgs) Handles CheckBox_französisch.Click
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Sprache", "Culture", "FR")
        CheckBox_english.Checked = False
        CheckBox_deutsch.Checked = False
        Hide()
        Startmaske.Show()
    End Sub
End Class
