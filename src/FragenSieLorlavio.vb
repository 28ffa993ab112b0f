''' <summary>
''' A form that offers a mail link and a web link and keeps its screen position in the current
''' user's registry: on load it reads the saved position and places itself there, and on going back
''' or closing it saves its location, hides itself and shows Startmaske.
''' </summary>
Public Class FragenSieLorlavio
    Private Sub CustomButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomButton2.Click
        ' The subject text comes from Startmaske.rm under the key FrageIGASES.
        Process.Start("mailto:contact@vendor.example?subject=" & Startmaske.rm.GetString("FrageIGASES"))
    End Sub

    Private Sub Button_zurueck_Click(sender As Object, e As EventArgs) Handles CustomButton1.Click, Button_zurück.Click
        Posmerken()
        Me.Hide()
        Startmaske.Show()
    End Sub

    ''' <summary>
    ''' Closing runs the same save, hide and show steps as the back buttons.
    ''' </summary>
    Private Sub FragenSieLorlavio_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Posmerken()
        Me.Hide()
        Startmaske.Show()

    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Process.Start("IExplore.exe", "http://r.vendor.example/r.php?cmp=igases_desktop&eml=igases@vendor.example&red=http://www.vendor.example")
    End Sub

    Private Sub start_festlegen()
        Dim p As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", Nothing)
        ' A missing value also compares equal to "", so both cases fall back to this default
        ' position.
        If p = "" Then p = "(x=150,y=150)"
        Dim start, ende As Integer
        ' For "(x=150,y=150)", x is at 2, so x1=4 and the comma is at 7, giving Mid(p,4,3)="150";
        ' Text comparison also matches an upper-case X.
        Dim x1 As Integer = (InStr(1, p, "x", Microsoft.VisualBasic.CompareMethod.Text)) + 2
        Dim x2 As Integer = InStr(1, p, ",", Microsoft.VisualBasic.CompareMethod.Text)
        start = CInt(Mid(p, x1, x2 - x1))
        x1 = (InStr(1, p, "y", Microsoft.VisualBasic.CompareMethod.Text)) + 2
        x2 = Len(p)
        ' For the same string, y is at 8, so x1=10 and the length is 13-10=3, which leaves out the
        ' closing bracket.
        ende = CInt(Mid(p, x1, x2 - x1))
        Me.Location = New Point(start, ende)
    End Sub
    Private Sub FragenSieLorlavio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        start_festlegen()
    End Sub

    Private Sub Posmerken()
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\LORLAVIO\igases\Startposition", "Start", Nothing) Is Nothing Then
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\LORLAVIO\Igases\Startposition").Close()
            ' The Point is saved as its text form, which start_festlegen parses on the next load.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", Me.Location)
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\LORLAVIO\Igases\Startposition", "Start", Me.Location)
        End If
    End Sub
End Class
