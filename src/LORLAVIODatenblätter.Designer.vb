<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LORLAVIODatenblätter
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LORLAVIODatenblätter))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CustomButton1 = New IGASESforWindows.CustomButton()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.BackColor = System.Drawing.Color.Silver
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Name = "TextBox1"
        '
        'CustomButton1
        '
        resources.ApplyResources(Me.CustomButton1, "CustomButton1")
        Me.CustomButton1.ForeColor = System.Drawing.Color.Transparent
        Me.CustomButton1.Name = "CustomButton1"
        '
        'LORLAVIODatenblätter
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CustomButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "LORLAVIODatenblätter"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents CustomButton1 As CustomButton
End Class
