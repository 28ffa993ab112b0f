<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gaslexikon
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Gaslexikon))
        Me.Gasarten_ListBox = New System.Windows.Forms.ListBox()
        Me.GHSymbole_TextBox = New System.Windows.Forms.TextBox()
        Me.Arbeitsplatzkonzentration_TextBox = New System.Windows.Forms.TextBox()
        Me.Dampfdruck = New System.Windows.Forms.TextBox()
        Me.Dichte_TextBox = New System.Windows.Forms.TextBox()
        Me.Molmasse_TextBox = New System.Windows.Forms.TextBox()
        Me.Zündbereich = New System.Windows.Forms.TextBox()
        Me.Gasart_Label = New System.Windows.Forms.Label()
        Me.Oheizwert_TextBox = New System.Windows.Forms.TextBox()
        Me.UHeizwert_TextBox = New System.Windows.Forms.TextBox()
        Me.Waermeleit_TextBox = New System.Windows.Forms.TextBox()
        Me.Wnamen_label = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Oheizwert_Label = New System.Windows.Forms.Label()
        Me.Zündbereich_Label = New System.Windows.Forms.Label()
        Me.Dampfdruck_Label = New System.Windows.Forms.Label()
        Me.Dichte_Label = New System.Windows.Forms.Label()
        Me.Molmasse_Label = New System.Windows.Forms.Label()
        Me.UHeizwert_Label = New System.Windows.Forms.Label()
        Me.Waermeleit_Label = New System.Windows.Forms.Label()
        Me.Arbeitsplatzkonzentration_label = New System.Windows.Forms.Label()
        Me.Wnamen_TextBox = New System.Windows.Forms.TextBox()
        Me.Beschreibung_Label = New System.Windows.Forms.Label()
        Me.Sicherheitshinweise_Label = New System.Windows.Forms.Label()
        Me.Beschreibung_TextBox = New System.Windows.Forms.TextBox()
        Me.Sicherheitshinweise_TextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CustomButton1 = New IGASESforWindows.CustomButton()
        Me.SuspendLayout()
        '
        'Gasarten_ListBox
        '
        resources.ApplyResources(Me.Gasarten_ListBox, "Gasarten_ListBox")
        Me.Gasarten_ListBox.FormattingEnabled = True
        Me.Gasarten_ListBox.Name = "Gasarten_ListBox"
        '
        'GHSymbole_TextBox
        '
        resources.ApplyResources(Me.GHSymbole_TextBox, "GHSymbole_TextBox")
        Me.GHSymbole_TextBox.BackColor = System.Drawing.Color.White
        Me.GHSymbole_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GHSymbole_TextBox.Name = "GHSymbole_TextBox"
        Me.GHSymbole_TextBox.ReadOnly = True
        '
        'Arbeitsplatzkonzentration_TextBox
        '
        resources.ApplyResources(Me.Arbeitsplatzkonzentration_TextBox, "Arbeitsplatzkonzentration_TextBox")
        Me.Arbeitsplatzkonzentration_TextBox.BackColor = System.Drawing.Color.White
        Me.Arbeitsplatzkonzentration_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Arbeitsplatzkonzentration_TextBox.Name = "Arbeitsplatzkonzentration_TextBox"
        Me.Arbeitsplatzkonzentration_TextBox.ReadOnly = True
        '
        'Dampfdruck
        '
        resources.ApplyResources(Me.Dampfdruck, "Dampfdruck")
        Me.Dampfdruck.BackColor = System.Drawing.Color.White
        Me.Dampfdruck.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Dampfdruck.Name = "Dampfdruck"
        Me.Dampfdruck.ReadOnly = True
        '
        'Dichte_TextBox
        '
        resources.ApplyResources(Me.Dichte_TextBox, "Dichte_TextBox")
        Me.Dichte_TextBox.BackColor = System.Drawing.Color.White
        Me.Dichte_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Dichte_TextBox.Name = "Dichte_TextBox"
        Me.Dichte_TextBox.ReadOnly = True
        '
        'Molmasse_TextBox
        '
        resources.ApplyResources(Me.Molmasse_TextBox, "Molmasse_TextBox")
        Me.Molmasse_TextBox.BackColor = System.Drawing.Color.White
        Me.Molmasse_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Molmasse_TextBox.Name = "Molmasse_TextBox"
        Me.Molmasse_TextBox.ReadOnly = True
        '
        'Zündbereich
        '
        resources.ApplyResources(Me.Zündbereich, "Zündbereich")
        Me.Zündbereich.BackColor = System.Drawing.Color.White
        Me.Zündbereich.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Zündbereich.Name = "Zündbereich"
        Me.Zündbereich.ReadOnly = True
        '
        'Gasart_Label
        '
        resources.ApplyResources(Me.Gasart_Label, "Gasart_Label")
        Me.Gasart_Label.Name = "Gasart_Label"
        '
        'Oheizwert_TextBox
        '
        resources.ApplyResources(Me.Oheizwert_TextBox, "Oheizwert_TextBox")
        Me.Oheizwert_TextBox.BackColor = System.Drawing.Color.White
        Me.Oheizwert_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Oheizwert_TextBox.Name = "Oheizwert_TextBox"
        Me.Oheizwert_TextBox.ReadOnly = True
        '
        'UHeizwert_TextBox
        '
        resources.ApplyResources(Me.UHeizwert_TextBox, "UHeizwert_TextBox")
        Me.UHeizwert_TextBox.BackColor = System.Drawing.Color.White
        Me.UHeizwert_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UHeizwert_TextBox.Name = "UHeizwert_TextBox"
        Me.UHeizwert_TextBox.ReadOnly = True
        '
        'Waermeleit_TextBox
        '
        resources.ApplyResources(Me.Waermeleit_TextBox, "Waermeleit_TextBox")
        Me.Waermeleit_TextBox.BackColor = System.Drawing.Color.White
        Me.Waermeleit_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Waermeleit_TextBox.Name = "Waermeleit_TextBox"
        Me.Waermeleit_TextBox.ReadOnly = True
        '
        'Wnamen_label
        '
        resources.ApplyResources(Me.Wnamen_label, "Wnamen_label")
        Me.Wnamen_label.Name = "Wnamen_label"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Oheizwert_Label
        '
        resources.ApplyResources(Me.Oheizwert_Label, "Oheizwert_Label")
        Me.Oheizwert_Label.Name = "Oheizwert_Label"
        '
        'Zündbereich_Label
        '
        resources.ApplyResources(Me.Zündbereich_Label, "Zündbereich_Label")
        Me.Zündbereich_Label.Name = "Zündbereich_Label"
        '
        'Dampfdruck_Label
        '
        resources.ApplyResources(Me.Dampfdruck_Label, "Dampfdruck_Label")
        Me.Dampfdruck_Label.Name = "Dampfdruck_Label"
        '
        'Dichte_Label
        '
        resources.ApplyResources(Me.Dichte_Label, "Dichte_Label")
        Me.Dichte_Label.Name = "Dichte_Label"
        '
        'Molmasse_Label
        '
        resources.ApplyResources(Me.Molmasse_Label, "Molmasse_Label")
        Me.Molmasse_Label.Name = "Molmasse_Label"
        '
        'UHeizwert_Label
        '
        resources.ApplyResources(Me.UHeizwert_Label, "UHeizwert_Label")
        Me.UHeizwert_Label.Name = "UHeizwert_Label"
        '
        'Waermeleit_Label
        '
        resources.ApplyResources(Me.Waermeleit_Label, "Waermeleit_Label")
        Me.Waermeleit_Label.Name = "Waermeleit_Label"
        '
        'Arbeitsplatzkonzentration_label
        '
        resources.ApplyResources(Me.Arbeitsplatzkonzentration_label, "Arbeitsplatzkonzentration_label")
        Me.Arbeitsplatzkonzentration_label.Name = "Arbeitsplatzkonzentration_label"
        '
        'Wnamen_TextBox
        '
        resources.ApplyResources(Me.Wnamen_TextBox, "Wnamen_TextBox")
        Me.Wnamen_TextBox.BackColor = System.Drawing.Color.White
        Me.Wnamen_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Wnamen_TextBox.Name = "Wnamen_TextBox"
        Me.Wnamen_TextBox.ReadOnly = True
        '
        'Beschreibung_Label
        '
        resources.ApplyResources(Me.Beschreibung_Label, "Beschreibung_Label")
        Me.Beschreibung_Label.Name = "Beschreibung_Label"
        '
        'Sicherheitshinweise_Label
        '
        resources.ApplyResources(Me.Sicherheitshinweise_Label, "Sicherheitshinweise_Label")
        Me.Sicherheitshinweise_Label.Name = "Sicherheitshinweise_Label"
        '
        'Beschreibung_TextBox
        '
        resources.ApplyResources(Me.Beschreibung_TextBox, "Beschreibung_TextBox")
        Me.Beschreibung_TextBox.Name = "Beschreibung_TextBox"
        '
        'Sicherheitshinweise_TextBox
        '
        resources.ApplyResources(Me.Sicherheitshinweise_TextBox, "Sicherheitshinweise_TextBox")
        Me.Sicherheitshinweise_TextBox.Name = "Sicherheitshinweise_TextBox"
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.BackColor = System.Drawing.Color.Silver
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Tag = ""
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
        'Gaslexikon
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CustomButton1)
        Me.Controls.Add(Me.Sicherheitshinweise_TextBox)
        Me.Controls.Add(Me.Beschreibung_TextBox)
        Me.Controls.Add(Me.Sicherheitshinweise_Label)
        Me.Controls.Add(Me.Beschreibung_Label)
        Me.Controls.Add(Me.Wnamen_TextBox)
        Me.Controls.Add(Me.Arbeitsplatzkonzentration_label)
        Me.Controls.Add(Me.Waermeleit_Label)
        Me.Controls.Add(Me.UHeizwert_Label)
        Me.Controls.Add(Me.Molmasse_Label)
        Me.Controls.Add(Me.Dichte_Label)
        Me.Controls.Add(Me.Dampfdruck_Label)
        Me.Controls.Add(Me.Zündbereich_Label)
        Me.Controls.Add(Me.Oheizwert_Label)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Wnamen_label)
        Me.Controls.Add(Me.Waermeleit_TextBox)
        Me.Controls.Add(Me.UHeizwert_TextBox)
        Me.Controls.Add(Me.Oheizwert_TextBox)
        Me.Controls.Add(Me.Gasart_Label)
        Me.Controls.Add(Me.Zündbereich)
        Me.Controls.Add(Me.Molmasse_TextBox)
        Me.Controls.Add(Me.Dichte_TextBox)
        Me.Controls.Add(Me.Dampfdruck)
        Me.Controls.Add(Me.Arbeitsplatzkonzentration_TextBox)
        Me.Controls.Add(Me.GHSymbole_TextBox)
        Me.Controls.Add(Me.Gasarten_ListBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Gaslexikon"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Gasarten_ListBox As ListBox
    Friend WithEvents GHSymbole_TextBox As TextBox
    Friend WithEvents Arbeitsplatzkonzentration_TextBox As TextBox
    Friend WithEvents Dampfdruck As TextBox
    Friend WithEvents Dichte_TextBox As TextBox
    Friend WithEvents Molmasse_TextBox As TextBox
    Friend WithEvents Zündbereich As TextBox
    Friend WithEvents Gasart_Label As Label
    Friend WithEvents Oheizwert_TextBox As TextBox
    Friend WithEvents UHeizwert_TextBox As TextBox
    Friend WithEvents Waermeleit_TextBox As TextBox
    Friend WithEvents Wnamen_label As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Oheizwert_Label As Label
    Friend WithEvents Zündbereich_Label As Label
    Friend WithEvents Dampfdruck_Label As Label
    Friend WithEvents Dichte_Label As Label
    Friend WithEvents Molmasse_Label As Label
    Friend WithEvents UHeizwert_Label As Label
    Friend WithEvents Waermeleit_Label As Label
    Friend WithEvents Arbeitsplatzkonzentration_label As Label
    Friend WithEvents Wnamen_TextBox As TextBox
    Friend WithEvents Beschreibung_Label As Label
    Friend WithEvents Sicherheitshinweise_Label As Label
    Friend WithEvents Beschreibung_TextBox As TextBox
    Friend WithEvents Sicherheitshinweise_TextBox As TextBox
    Friend WithEvents CustomButton1 As CustomButton
    Friend WithEvents TextBox1 As TextBox
End Class
