Public Class Startmaske
    ''' <summary>
    ''' Shared resource manager for translated strings; GetString resolves them in the current UI
    ''' culture, so text fetched after the culture switch below comes out in the chosen language.
    ''' </summary>
    Public Shared rm As System.Resources.ResourceManager = String_translation.ResourceManager
    Public Shared folder_desktop, Path1, Path2, SQL_NEU, wittmdb_date, Benutzersprache As String
    Public Shared Branche_metall, branche_lebensmittel As String
    Public schriftgroesse As Integer
    Public Version As String

    Public Sub New()
        Dim CultureName As String
        Try
            CultureName = "DE"
            ' Both flags start out False so they keep that value if reading the registry fails and
            ' the Catch below is taken.
            Branche_metall = False
            branche_lebensmittel = False


            ' A missing Culture value keeps the default "DE", which then falls into the German
            ' Case Else branch.
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\igases\Sprache", "Culture", Nothing) Is Nothing Then
                CultureName = CultureName
            Else
                CultureName = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\igases\Sprache", "Culture", Nothing)
            End If

            ' The Food value stands in for the whole key: if it is absent, the key is created and
            ' both flags are written as "True", so a first start shows both industry buttons.
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\igases\Branche", "Food", Nothing) Is Nothing Then
                My.Computer.Registry.CurrentUser.CreateSubKey("Software\LORLAVIO\Igases\Branche").Close()
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Branche", "Food", "True")
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Branche", "Metal", "True")
                ' Values are read back rather than set directly, so the flags always reflect what
                ' is stored in the registry.
                Branche_metall = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\igases\Branche", "Metal", Nothing)
                branche_lebensmittel = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\igases\Branche", "Food", Nothing)
            Else
                Branche_metall = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\igases\Branche", "Metal", Nothing)
                branche_lebensmittel = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\igases\Branche", "Food", Nothing)
            End If

            ' Only the UI language follows the stored code; number and date formatting stay German
            ' for every language, and any unknown code is treated like "DE".
            Select Case CultureName
                Case "GB"
                    My.Application.ChangeUICulture("en")
                    My.Application.ChangeCulture("de-de")
                    Parameter.englisch_CheckBox.Checked = True


                Case "PL"
                    My.Application.ChangeUICulture("pl-PL")
                    My.Application.ChangeCulture("de-de")

                Case "SP"
                    My.Application.ChangeUICulture("es")
                    My.Application.ChangeCulture("de-de")


                Case "FR"
                    My.Application.ChangeUICulture("fr")
                    My.Application.ChangeCulture("de-de")
                    Parameter.französisch_CheckBox.Checked = True


                Case Else
                    My.Application.ChangeUICulture("de")
                    My.Application.ChangeCulture("de-de")
                    Parameter.deutsch_CheckBox.Checked = True
            End Select

        Catch ex As Exception
            ' Any registry or culture failure is reported here, and construction then continues
            ' with the defaults set above.
            MessageBox.Show(rm.GetString("no_access_registry"))
        End Try

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        Debug.Print("Debug:Konfig_start Init fertig")

        ' Code nach dem Aufruf zu InitializeComponent hinzufügen
        ' ** Ab hier eigenee Einstellungen ***
        If Startmaske.Branche_metall = True Then
            Gasberater.Metall_Button.Visible = True
            Parameter.Metall_CheckBox.Checked = True
        Else
            Gasberater.Metall_Button.Visible = False
            Parameter.Metall_CheckBox.Checked = False
        End If
        If Startmaske.branche_lebensmittel = True Then
            Gasberater.Food_Button.Visible = True
            Parameter.Lebensmittel_CheckBox.Checked = True
        Else
            Gasberater.Food_Button.Visible = False
            Parameter.Lebensmittel_CheckBox.Checked = False
        End If
    End Sub

    Private Sub Startmaske_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load shows the version label and then restores the window position saved on the previous
        ' start.
        Label1_version.Text = "2.1.6"
        start_festlegen()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles CustomButton6.Click
        ' Each navigation handler saves the window position first, then hides this form instead of
        ' closing it, because closing it ends the process (see FormClosed).
        Posmerken()
        Me.Hide()
        FragenSieLorlavio.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles CustomButton1.Click ' Gaslexikon
        Posmerken()
        Me.Hide()
        Gaslexikon.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles CustomButton3.Click        ' Umrechner
        Posmerken()
        Me.Hide()
        Umrechner.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles CustomButton2.Click ' Gasberater
        Posmerken()
        Me.Hide()
        Gasberater.Show()
    End Sub

    Private Sub LOGO_PictureBox_Click(sender As Object, e As EventArgs) Handles LOGO_PictureBox.Click
        Process.Start("IExplore.exe", "http://r.vendor.example/r.php?cmp=igases_desktop&eml=info@vendor.example&red=http://www.vendor.example")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles CustomButton4.Click        ' Durchflussrechner
        Posmerken()
        Me.Hide()
        Durchflussrechner.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles CustomButton5.Click        '  Datenblätter
        Posmerken()
        Me.Hide()
        LORLAVIODatenblätter.Show()
    End Sub

    ''' <summary>
    ''' Runs each time the form regains focus, so returning from another window moves it back to the
    ''' last saved position.
    ''' </summary>
    Private Sub Startmaske_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        start_festlegen()
    End Sub

    Private Sub Startmaske_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Debug.Print("Debug:Auswahlseite_Formclose fertig!")
        Dim prozess As Process
        ' Closing the start window ends this program's own process, and leaves other running
        ' instances alone.
        For Each prozess In Process.GetProcessesByName("Igases for Windows")
            If prozess.Id = Process.GetCurrentProcess().Id Then prozess.Kill()
        Next
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        ' Unlike the other buttons, this one keeps the start form visible while the settings
        ' window is open.
        Posmerken()
        Parameter.Show()
    End Sub
    Private Sub Posmerken()
        ' The first branch creates the key before writing. Both branches store the Point, which
        ' the registry keeps as text that start_festlegen parses later.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\igases\Startposition", "Start", Nothing) Is Nothing Then
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\LORLAVIO\Igases\Startposition").Close()
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", Me.Location)
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", Me.Location)

        End If
    End Sub
    Private Sub start_festlegen()
        Dim y, x, position As Integer
        Dim wert As String
        ' When the value does not exist, GetValue returns Nothing, and Nothing = "" is True in VB,
        ' so the default text is used.
        wert = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", Nothing)

        If wert = "" Then wert = "(x=150,y=150)"
        ' The match is case-insensitive, so "x" also finds "X". For "(x=150,y=150)", "x" is at 2,
        ' so the number starts at 4, the comma is at 7, and Mid(wert, 4, 3) gives "150".
        position = InStr(1, wert, "x", CompareMethod.Text) + 2
        y = InStr(1, wert, ",", CompareMethod.Text)
        x = Mid(wert, position, y - position)
        ' "y" is at 8, so the number starts at 10. The length is 13, and Mid(wert, 10, 3) gives
        ' "150", leaving out the closing bracket.
        position = InStr(1, wert, "y", CompareMethod.Text) + 2
        y = Len(wert)
        y = Mid(wert, position, y - position)
        ' x and y receive strings through implicit conversion to Integer, so text that does not
        ' match this layout raises an exception here.
        Me.Location = New Point(x, y)
    End Sub

End Class
