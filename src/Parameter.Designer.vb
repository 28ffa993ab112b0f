<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Parameter
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Parameter))
        Me.Sprachauswahl = New System.Windows.Forms.Label()
        Me.deutsch_CheckBox = New System.Windows.Forms.CheckBox()
        Me.englisch_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lebensmittel_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Metall_CheckBox = New System.Windows.Forms.CheckBox()
        Me.CustomButton1 = New IGASESforWindows.CustomButton()
        Me.französisch_CheckBox = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Sprachauswahl
        '
        resources.ApplyResources(Me.Sprachauswahl, "Sprachauswahl")
        Me.Sprachauswahl.Name = "Sprachauswahl"
        '
        'deutsch_CheckBox
        '
        resources.ApplyResources(Me.deutsch_CheckBox, "deutsch_CheckBox")
        Me.deutsch_CheckBox.Name = "deutsch_CheckBox"
        Me.deutsch_CheckBox.UseVisualStyleBackColor = True
        '
        'englisch_CheckBox
        '
        resources.ApplyResources(Me.englisch_CheckBox, "englisch_CheckBox")
        Me.englisch_CheckBox.Name = "englisch_CheckBox"
        Me.englisch_CheckBox.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Lebensmittel_CheckBox
        '
        resources.ApplyResources(Me.Lebensmittel_CheckBox, "Lebensmittel_CheckBox")
        Me.Lebensmittel_CheckBox.Name = "Lebensmittel_CheckBox"
        Me.Lebensmittel_CheckBox.UseVisualStyleBackColor = True
        '
        'Metall_CheckBox
        '
        resources.ApplyResources(Me.Metall_CheckBox, "Metall_CheckBox")
        Me.Metall_CheckBox.Name = "Metall_CheckBox"
        Me.Metall_CheckBox.UseVisualStyleBackColor = True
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
        'französisch_CheckBox
        '
        resources.ApplyResources(Me.französisch_CheckBox, "französisch_CheckBox")
        Me.französisch_CheckBox.Name = "französisch_CheckBox"
        Me.französisch_CheckBox.UseVisualStyleBackColor = True
        '
        'Parameter
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.französisch_CheckBox)
        Me.Controls.Add(Me.CustomButton1)
        Me.Controls.Add(Me.Metall_CheckBox)
        Me.Controls.Add(Me.Lebensmittel_CheckBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.englisch_CheckBox)
        Me.Controls.Add(Me.deutsch_CheckBox)
        Me.Controls.Add(Me.Sprachauswahl)
        Me.Name = "Parameter"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Sprachauswahl As Label
    Friend WithEvents deutsch_CheckBox As CheckBox
    Friend WithEvents englisch_CheckBox As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Lebensmittel_CheckBox As CheckBox
    Friend WithEvents Metall_CheckBox As CheckBox
    Friend WithEvents CustomButton1 As CustomButton
    Friend WithEvents französisch_CheckBox As CheckBox
End Class
