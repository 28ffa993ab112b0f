''' <summary>
''' Data sheets.
''' </summary>
Public Class LORLAVIODatenblätter

    Private Sub LORLAVIODatenblätter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        start_festlegen(Me)
    End Sub

    ''' <summary>
    ''' Also handles FormClosed, so closing by the frame also stores the position and shows
    ''' Startmaske.
    ''' </summary>
    Private Sub CustomButton1_Click(sender As Object, e As EventArgs) Handles CustomButton1.Click, Me.FormClosed
        zurueck_zur_Startmaske(Me)
    End Sub
End Class
