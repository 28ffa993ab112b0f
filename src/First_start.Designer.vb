<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class First_start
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(First_start))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBox_deutsch = New System.Windows.Forms.CheckBox()
        Me.CheckBox_english = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckBox_französisch = New System.Windows.Forms.CheckBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(12, 53)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(544, 104)
        Me.TextBox1.TabIndex = 10
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.WordWrap = False
        '
        'CheckBox_deutsch
        '
        Me.CheckBox_deutsch.AutoSize = True
        Me.CheckBox_deutsch.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_deutsch.Location = New System.Drawing.Point(178, 163)
        Me.CheckBox_deutsch.Name = "CheckBox_deutsch"
        Me.CheckBox_deutsch.Size = New System.Drawing.Size(94, 24)
        Me.CheckBox_deutsch.TabIndex = 1
        Me.CheckBox_deutsch.Text = "Deutsch"
        Me.CheckBox_deutsch.UseVisualStyleBackColor = True
        '
        'CheckBox_english
        '
        Me.CheckBox_english.AutoSize = True
        Me.CheckBox_english.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_english.Location = New System.Drawing.Point(178, 193)
        Me.CheckBox_english.Name = "CheckBox_english"
        Me.CheckBox_english.Size = New System.Drawing.Size(86, 24)
        Me.CheckBox_english.TabIndex = 2
        Me.CheckBox_english.Text = "English"
        Me.CheckBox_english.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(471, 328)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(85, 37)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'CheckBox_französisch
        '
        Me.CheckBox_französisch.AutoSize = True
        Me.CheckBox_französisch.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_französisch.Location = New System.Drawing.Point(178, 223)
        Me.CheckBox_französisch.Name = "CheckBox_französisch"
        Me.CheckBox_französisch.Size = New System.Drawing.Size(96, 24)
        Me.CheckBox_französisch.TabIndex = 26
        Me.CheckBox_französisch.Text = "Français"
        Me.CheckBox_französisch.UseVisualStyleBackColor = True
        '
        'First_start
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(568, 377)
        Me.Controls.Add(Me.CheckBox_französisch)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBox_english)
        Me.Controls.Add(Me.CheckBox_deutsch)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "First_start"
        Me.Text = "First Start"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_deutsch As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_english As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox_französisch As System.Windows.Forms.CheckBox
End Class
