' A flat, borderless button drawn by a stretched background image that is swapped on mouse events,
' with the text one point larger while the pointer is over it. Each mouse handler first re-reads
' the current font size into Schriftgroesse as a whole number, then builds a new font from it, so
' sizes change in whole points. The enter and leave handlers also count their events.
Imports System.Drawing.Drawing2D

Public Class CustomButton
    Inherits Button
    Public Schriftgroesse As Integer
    Public Zaehler_MouseEnter As Integer
    Public Zaehler_MouseLeave As Integer

    Sub New()
        Me.FlatStyle = Windows.Forms.FlatStyle.Flat
        Me.FlatAppearance.BorderSize = 0
        Me.FlatAppearance.MouseDownBackColor = Color.Transparent
        Me.FlatAppearance.MouseOverBackColor = Color.Transparent
        Me.BackColor = Color.Transparent
        ' This starting image is only set here; the leave, down and up handlers all switch to the
        ' plain button image instead.
        Me.BackgroundImage = My.Resources.Button_inaktiv
        Me.BackgroundImageLayout = ImageLayout.Stretch
        Zaehler_MouseEnter = 0
        Zaehler_MouseLeave = 0
    End Sub

    ''' <summary>
    ''' Text is drawn without alpha, as GDI does on Windows, so the designers' Transparent fore colour
    ''' shows as white on the button image under Mono too.
    ''' </summary>
    Public Overrides Property ForeColor As Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(value As Color)
            MyBase.ForeColor = Color.FromArgb(255, value)
        End Set
    End Property

    Private Sub TheCrazyProgrammersBtn_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' CInt rounds the size, so a fractional font such as 8.25 becomes 8 on the first press and
        ' stays whole afterwards.
        Schriftgroesse = CInt(Me.Font.Size)
        Me.BackgroundImage = My.Resources.button
        Me.Font = New Font(Font.Name, Schriftgroesse, Font.Style)

        Me.BackColor = Color.Transparent
    End Sub

    Private Sub TheCrazyProgrammersBtn_MouseEnter(sender As Object, e As System.EventArgs) Handles MyBase.MouseEnter

        Schriftgroesse = CInt(Me.Font.Size)
        Me.BackgroundImage = My.Resources.button_Mouse_over
        ' With an 8-point font, entering gives 9 and leaving gives 8 again; sizes stay balanced
        ' only while each enter is matched by one leave.
        Me.Font = New Font(Font.Name, Schriftgroesse + 1, Font.Style)

        Me.BackColor = Color.Transparent
        Zaehler_MouseEnter += 1
    End Sub

    Private Sub TheCrazyProgrammersBtn_MouseLeave(sender As Object, e As System.EventArgs) Handles MyBase.MouseLeave
        Schriftgroesse = CInt(Me.Font.Size)
        Me.BackgroundImage = My.Resources.button
        Me.Font = New Font(Font.Name, Schriftgroesse - 1, Font.Style)
        Me.BackColor = Color.Transparent
        Zaehler_MouseLeave += 1
    End Sub

    Private Sub TheCrazyProgrammersBtn_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        Schriftgroesse = CInt(Me.Font.Size)
        ' The plain image is shown even if the pointer is still over the button; the hover image
        ' returns only on the next enter.
        Me.BackgroundImage = My.Resources.button
        Me.Font = New Font(Font.Name, Schriftgroesse, Font.Style)

        Me.BackColor = Color.Transparent
    End Sub
End Class
