<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Startmaske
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Startmaske))
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.CustomButton6 = New IGASESforWindows.CustomButton()
        Me.CustomButton5 = New IGASESforWindows.CustomButton()
        Me.CustomButton4 = New IGASESforWindows.CustomButton()
        Me.CustomButton3 = New IGASESforWindows.CustomButton()
        Me.CustomButton2 = New IGASESforWindows.CustomButton()
        Me.CustomButton1 = New IGASESforWindows.CustomButton()
        Me.Label1_version = New System.Windows.Forms.Label()
        Me.LOGO_PictureBox = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOGO_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox5
        '
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = My.Resources.Resources.Zahnrad1
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'CustomButton6
        '
        resources.ApplyResources(Me.CustomButton6, "CustomButton6")
        Me.CustomButton6.BackColor = System.Drawing.Color.Transparent
        Me.CustomButton6.FlatAppearance.BorderSize = 0
        Me.CustomButton6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CustomButton6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.CustomButton6.ForeColor = System.Drawing.Color.Transparent
        Me.CustomButton6.Name = "CustomButton6"
        Me.CustomButton6.UseVisualStyleBackColor = False
        '
        'CustomButton5
        '
        resources.ApplyResources(Me.CustomButton5, "CustomButton5")
        Me.CustomButton5.BackColor = System.Drawing.Color.Transparent
        Me.CustomButton5.FlatAppearance.BorderSize = 0
        Me.CustomButton5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CustomButton5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.CustomButton5.ForeColor = System.Drawing.Color.Transparent
        Me.CustomButton5.Name = "CustomButton5"
        Me.CustomButton5.UseVisualStyleBackColor = False
        '
        'CustomButton4
        '
        resources.ApplyResources(Me.CustomButton4, "CustomButton4")
        Me.CustomButton4.BackColor = System.Drawing.Color.Transparent
        Me.CustomButton4.FlatAppearance.BorderSize = 0
        Me.CustomButton4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CustomButton4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.CustomButton4.ForeColor = System.Drawing.Color.Transparent
        Me.CustomButton4.Name = "CustomButton4"
        Me.CustomButton4.UseVisualStyleBackColor = False
        '
        'CustomButton3
        '
        resources.ApplyResources(Me.CustomButton3, "CustomButton3")
        Me.CustomButton3.BackColor = System.Drawing.Color.Transparent
        Me.CustomButton3.FlatAppearance.BorderSize = 0
        Me.CustomButton3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CustomButton3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.CustomButton3.ForeColor = System.Drawing.Color.Transparent
        Me.CustomButton3.Name = "CustomButton3"
        Me.CustomButton3.UseVisualStyleBackColor = False
        '
        'CustomButton2
        '
        resources.ApplyResources(Me.CustomButton2, "CustomButton2")
        Me.CustomButton2.BackColor = System.Drawing.Color.Transparent
        Me.CustomButton2.FlatAppearance.BorderSize = 0
        Me.CustomButton2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CustomButton2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.CustomButton2.ForeColor = System.Drawing.Color.Transparent
        Me.CustomButton2.Name = "CustomButton2"
        Me.CustomButton2.UseVisualStyleBackColor = False
        '
        'CustomButton1
        '
        resources.ApplyResources(Me.CustomButton1, "CustomButton1")
        Me.CustomButton1.BackColor = System.Drawing.Color.Transparent
        Me.CustomButton1.FlatAppearance.BorderSize = 0
        Me.CustomButton1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CustomButton1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.CustomButton1.ForeColor = System.Drawing.Color.Transparent
        Me.CustomButton1.Name = "CustomButton1"
        Me.CustomButton1.UseVisualStyleBackColor = False
        '
        'Label1_version
        '
        resources.ApplyResources(Me.Label1_version, "Label1_version")
        Me.Label1_version.Name = "Label1_version"
        '
        'LOGO_PictureBox
        '
        resources.ApplyResources(Me.LOGO_PictureBox, "LOGO_PictureBox")
        Me.LOGO_PictureBox.BackColor = System.Drawing.Color.Transparent
        Me.LOGO_PictureBox.Name = "LOGO_PictureBox"
        Me.LOGO_PictureBox.TabStop = False
        '
        'Startmaske
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.LOGO_PictureBox)
        Me.Controls.Add(Me.Label1_version)
        Me.Controls.Add(Me.CustomButton6)
        Me.Controls.Add(Me.CustomButton5)
        Me.Controls.Add(Me.CustomButton4)
        Me.Controls.Add(Me.CustomButton3)
        Me.Controls.Add(Me.CustomButton2)
        Me.Controls.Add(Me.CustomButton1)
        Me.Controls.Add(Me.PictureBox5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Startmaske"
        Me.TopMost = True
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOGO_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents CustomButton1 As CustomButton
    Friend WithEvents CustomButton2 As CustomButton
    Friend WithEvents CustomButton3 As CustomButton
    Friend WithEvents CustomButton4 As CustomButton
    Friend WithEvents CustomButton5 As CustomButton
    Friend WithEvents CustomButton6 As CustomButton
    Friend WithEvents Label1_version As Label
    Friend WithEvents LOGO_PictureBox As PictureBox
End Class
