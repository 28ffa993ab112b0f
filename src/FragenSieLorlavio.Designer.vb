<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FragenSieLorlavio
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FragenSieLorlavio))
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button_zurück = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.CustomButton1 = New IGASESforWindows.CustomButton()
        Me.CustomButton2 = New IGASESforWindows.CustomButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Name = "TextBox2"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Button_zurück
        '
        resources.ApplyResources(Me.Button_zurück, "Button_zurück")
        Me.Button_zurück.Name = "Button_zurück"
        Me.Button_zurück.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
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
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.BackColor = System.Drawing.Color.Silver
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Tag = ""
        '
        'FragenSieLorlavio
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CustomButton2)
        Me.Controls.Add(Me.CustomButton1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button_zurück)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FragenSieLorlavio"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button_zurück As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents CustomButton1 As IGASESforWindows.CustomButton
    Friend WithEvents CustomButton2 As IGASESforWindows.CustomButton
    Friend WithEvents TextBox1 As TextBox
End Class
