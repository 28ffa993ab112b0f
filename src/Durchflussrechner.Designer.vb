<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Durchflussrechner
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Durchflussrechner))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Durchfluss_TextBox = New System.Windows.Forms.TextBox()
        Me.Formel = New System.Windows.Forms.TextBox()
        Me.Dichte_textbox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Gasmenge_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Hinterdruck_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Vordruck_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Temperatur_comboBox = New System.Windows.Forms.ComboBox()
        Me.Hinterdruck_TextBox = New System.Windows.Forms.TextBox()
        Me.Vordruck_TextBox = New System.Windows.Forms.TextBox()
        Me.Temperatur_TextBox = New System.Windows.Forms.TextBox()
        Me.KV_TextBox = New System.Windows.Forms.TextBox()
        Me.Gasarten_ComboBox = New System.Windows.Forms.ComboBox()
        Me.CustomButton1 = New IGASESforWindows.CustomButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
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
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Durchfluss_TextBox
        '
        resources.ApplyResources(Me.Durchfluss_TextBox, "Durchfluss_TextBox")
        Me.Durchfluss_TextBox.Name = "Durchfluss_TextBox"
        '
        'Formel
        '
        resources.ApplyResources(Me.Formel, "Formel")
        Me.Formel.BackColor = System.Drawing.Color.White
        Me.Formel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Formel.Name = "Formel"
        '
        'Dichte_textbox
        '
        resources.ApplyResources(Me.Dichte_textbox, "Dichte_textbox")
        Me.Dichte_textbox.Name = "Dichte_textbox"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Gasmenge_ComboBox
        '
        resources.ApplyResources(Me.Gasmenge_ComboBox, "Gasmenge_ComboBox")
        Me.Gasmenge_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Gasmenge_ComboBox.FormattingEnabled = True
        Me.Gasmenge_ComboBox.Items.AddRange(New Object() {resources.GetString("Gasmenge_ComboBox.Items"), resources.GetString("Gasmenge_ComboBox.Items1")})
        Me.Gasmenge_ComboBox.Name = "Gasmenge_ComboBox"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Hinterdruck_ComboBox
        '
        resources.ApplyResources(Me.Hinterdruck_ComboBox, "Hinterdruck_ComboBox")
        Me.Hinterdruck_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Hinterdruck_ComboBox.FormattingEnabled = True
        Me.Hinterdruck_ComboBox.Items.AddRange(New Object() {resources.GetString("Hinterdruck_ComboBox.Items"), resources.GetString("Hinterdruck_ComboBox.Items1")})
        Me.Hinterdruck_ComboBox.Name = "Hinterdruck_ComboBox"
        '
        'Vordruck_ComboBox
        '
        resources.ApplyResources(Me.Vordruck_ComboBox, "Vordruck_ComboBox")
        Me.Vordruck_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Vordruck_ComboBox.FormattingEnabled = True
        Me.Vordruck_ComboBox.Items.AddRange(New Object() {resources.GetString("Vordruck_ComboBox.Items"), resources.GetString("Vordruck_ComboBox.Items1")})
        Me.Vordruck_ComboBox.Name = "Vordruck_ComboBox"
        '
        'Temperatur_comboBox
        '
        resources.ApplyResources(Me.Temperatur_comboBox, "Temperatur_comboBox")
        Me.Temperatur_comboBox.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Temperatur_comboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Temperatur_comboBox.FormattingEnabled = True
        Me.Temperatur_comboBox.Items.AddRange(New Object() {resources.GetString("Temperatur_comboBox.Items"), resources.GetString("Temperatur_comboBox.Items1"), resources.GetString("Temperatur_comboBox.Items2")})
        Me.Temperatur_comboBox.Name = "Temperatur_comboBox"
        '
        'Hinterdruck_TextBox
        '
        resources.ApplyResources(Me.Hinterdruck_TextBox, "Hinterdruck_TextBox")
        Me.Hinterdruck_TextBox.Name = "Hinterdruck_TextBox"
        '
        'Vordruck_TextBox
        '
        resources.ApplyResources(Me.Vordruck_TextBox, "Vordruck_TextBox")
        Me.Vordruck_TextBox.Name = "Vordruck_TextBox"
        '
        'Temperatur_TextBox
        '
        resources.ApplyResources(Me.Temperatur_TextBox, "Temperatur_TextBox")
        Me.Temperatur_TextBox.Name = "Temperatur_TextBox"
        '
        'KV_TextBox
        '
        resources.ApplyResources(Me.KV_TextBox, "KV_TextBox")
        Me.KV_TextBox.Name = "KV_TextBox"
        '
        'Gasarten_ComboBox
        '
        resources.ApplyResources(Me.Gasarten_ComboBox, "Gasarten_ComboBox")
        Me.Gasarten_ComboBox.FormattingEnabled = True
        Me.Gasarten_ComboBox.Name = "Gasarten_ComboBox"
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
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Durchflussrechner
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Durchfluss_TextBox)
        Me.Controls.Add(Me.Formel)
        Me.Controls.Add(Me.Dichte_textbox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Gasmenge_ComboBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Hinterdruck_ComboBox)
        Me.Controls.Add(Me.Vordruck_ComboBox)
        Me.Controls.Add(Me.Temperatur_comboBox)
        Me.Controls.Add(Me.Hinterdruck_TextBox)
        Me.Controls.Add(Me.Vordruck_TextBox)
        Me.Controls.Add(Me.Temperatur_TextBox)
        Me.Controls.Add(Me.KV_TextBox)
        Me.Controls.Add(Me.Gasarten_ComboBox)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CustomButton1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Durchflussrechner"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents CustomButton1 As CustomButton
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Durchfluss_TextBox As TextBox
    Friend WithEvents Formel As TextBox
    Friend WithEvents Dichte_textbox As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Gasmenge_ComboBox As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Hinterdruck_ComboBox As ComboBox
    Friend WithEvents Vordruck_ComboBox As ComboBox
    Friend WithEvents Temperatur_comboBox As ComboBox
    Friend WithEvents Hinterdruck_TextBox As TextBox
    Friend WithEvents Vordruck_TextBox As TextBox
    Friend WithEvents Temperatur_TextBox As TextBox
    Friend WithEvents KV_TextBox As TextBox
    Friend WithEvents Gasarten_ComboBox As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
End Class
