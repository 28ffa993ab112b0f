<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Umrechner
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Umrechner))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Einheiten_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Von_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Nach_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Wert_TextBox = New System.Windows.Forms.TextBox()
        Me.Ergebnis_TextBox = New System.Windows.Forms.TextBox()
        Me.CustomButton1 = New IGASESforWindows.CustomButton()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.BackColor = System.Drawing.Color.Silver
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Einheiten_ComboBox
        '
        resources.ApplyResources(Me.Einheiten_ComboBox, "Einheiten_ComboBox")
        Me.Einheiten_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Einheiten_ComboBox.Name = "Einheiten_ComboBox"
        '
        'Von_ComboBox
        '
        resources.ApplyResources(Me.Von_ComboBox, "Von_ComboBox")
        Me.Von_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Von_ComboBox.Name = "Von_ComboBox"
        '
        'Nach_ComboBox
        '
        resources.ApplyResources(Me.Nach_ComboBox, "Nach_ComboBox")
        Me.Nach_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nach_ComboBox.Name = "Nach_ComboBox"
        '
        'Wert_TextBox
        '
        resources.ApplyResources(Me.Wert_TextBox, "Wert_TextBox")
        Me.Wert_TextBox.Name = "Wert_TextBox"
        '
        'Ergebnis_TextBox
        '
        resources.ApplyResources(Me.Ergebnis_TextBox, "Ergebnis_TextBox")
        Me.Ergebnis_TextBox.Name = "Ergebnis_TextBox"
        Me.Ergebnis_TextBox.ReadOnly = True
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
        'Umrechner
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Einheiten_ComboBox)
        Me.Controls.Add(Me.Von_ComboBox)
        Me.Controls.Add(Me.Nach_ComboBox)
        Me.Controls.Add(Me.Wert_TextBox)
        Me.Controls.Add(Me.Ergebnis_TextBox)
        Me.Controls.Add(Me.CustomButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Umrechner"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Einheiten_ComboBox As ComboBox
    Friend WithEvents Von_ComboBox As ComboBox
    Friend WithEvents Nach_ComboBox As ComboBox
    Friend WithEvents Wert_TextBox As TextBox
    Friend WithEvents Ergebnis_TextBox As TextBox
    Friend WithEvents CustomButton1 As CustomButton
End Class
