' Stores a language choice, two industry flags and the form's screen position under one
' current-user registry branch. Load places the window through start_festlegen, and Posmerken
' saves the position when the form closes or when CustomButton1 hides it, after which Startmaske
' is shown again. Text comparison makes InStr match "x" and "y" in either case.
Option Compare Text
Imports Microsoft.Win32
Public Class Parameter
    Private Sub Parameter_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Posmerken()

        Startmaske.Show()
    End Sub
    Private Sub CustomButton1_Click(sender As Object, e As EventArgs) Handles CustomButton1.Click
        Posmerken()
        Me.Hide()
        MessageBox.Show(Startmaske.rm.GetString("Neustart"))
        Dim Prozesse() As Process
        ' Every running process with this name is ended once the message box is dismissed.
        Prozesse = Process.GetProcessesByName("Igases for Windows")
        For Each neuProzess As Process In Prozesse
            neuProzess.Kill()
        Next
        Startmaske.Show()
    End Sub
    Private Sub deutsch_CheckBox_Click(sender As Object, e As EventArgs) Handles deutsch_CheckBox.Click
        ' Click is handled rather than CheckedChanged, so unchecking the other two boxes in code
        ' writes nothing to the registry and only the clicked language is stored.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Sprache", "Culture", "DE")
        Me.englisch_CheckBox.Checked = False
        Me.französisch_CheckBox.Checked = False
    End Sub
    Private Sub englisch_CheckBox_Click(sender As Object, e As EventArgs) Handles englisch_CheckBox.Click
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Sprache", "Culture", "GB")
        Me.deutsch_CheckBox.Checked = False
        Me.französisch_CheckBox.Checked = False
    End Sub
    Private Sub französisch_CheckBox_Click(sender As Object, e As EventArgs) Handles französisch_CheckBox.Click
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Sprache", "Culture", "FR")
        Me.deutsch_CheckBox.Checked = False
        Me.englisch_CheckBox.Checked = False
    End Sub

    Private Sub Lebensmittel_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Lebensmittel_CheckBox.CheckedChanged
        ' The Boolean is stored as its text, and CheckedChanged also fires when Checked is set in
        ' code.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Branche", "Food", Lebensmittel_CheckBox.Checked)
    End Sub

    Private Sub Metall_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Metall_CheckBox.CheckedChanged
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Branche", "Metal", Metall_CheckBox.Checked)
    End Sub

    Private Sub start_festlegen()
        ' Reads the value saved by Posmerken, or the start menu's default position.
        Dim meinwert As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", Nothing)
        If meinwert = "" Then meinwert = "(x=150,y=150)"
        Dim X As Integer
        Dim Y As Integer

        Dim Beginn As Integer
        Dim Ende As Integer
        Beginn = InStr(1, meinwert, "x") + 2
        Ende = InStr(1, meinwert, ",")
        ' Mid returns text that is converted to Integer implicitly; for the default
        ' "(x=150,y=150)", Beginn is 4 and Ende is 8, giving X = 150.
        X = Mid(meinwert, Beginn, Ende - Beginn)
        Beginn = InStr(1, meinwert, "y") + 2
        Ende = Len(meinwert)
        Y = Mid(meinwert, Beginn, Ende - Beginn)

        Me.Location = New Point(X, Y)

    End Sub
    Private Sub Posmerken()

        ' Registry.GetValue yields Nothing when the key or value is missing, and in that case the
        ' subkey is created before the write.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\igases\Startposition", "Start", Nothing) Is Nothing Then
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\LORLAVIO\Igases\Startposition").Close()
            ' A Point is not a registry type, so its text form such as "{X=150,Y=150}" is stored,
            ' and start_festlegen parses that text.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", Me.Location)
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", Me.Location)
        End If
    End Sub

    Private Sub Parameter_Load(sender As Object, e As EventArgs) Handles Me.Load
        start_festlegen()
    End Sub


End Class
