<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Schrankverbinder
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
        Me.Abstand = New System.Windows.Forms.TextBox()
        Me.LabelAbstand = New System.Windows.Forms.Label()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Richtung_X2 = New System.Windows.Forms.RadioButton()
        Me.Richtung_X1 = New System.Windows.Forms.RadioButton()
        Me.Richtung_Y2 = New System.Windows.Forms.RadioButton()
        Me.Richtung_Y1 = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Durchmesser = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tiefe = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ZAchse = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Abstand
        '
        Me.Abstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abstand.Location = New System.Drawing.Point(284, 18)
        Me.Abstand.Name = "Abstand"
        Me.Abstand.Size = New System.Drawing.Size(59, 27)
        Me.Abstand.TabIndex = 71
        Me.Abstand.Text = "34"
        Me.Abstand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelAbstand
        '
        Me.LabelAbstand.AutoSize = True
        Me.LabelAbstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAbstand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAbstand.Location = New System.Drawing.Point(172, 21)
        Me.LabelAbstand.Name = "LabelAbstand"
        Me.LabelAbstand.Size = New System.Drawing.Size(73, 19)
        Me.LabelAbstand.TabIndex = 72
        Me.LabelAbstand.Text = "Abstand:"
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OK.Location = New System.Drawing.Point(221, 194)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(122, 30)
        Me.OK.TabIndex = 70
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Abbrechen.Location = New System.Drawing.Point(93, 194)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 69
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Richtung_X2)
        Me.GroupBox2.Controls.Add(Me.Richtung_X1)
        Me.GroupBox2.Controls.Add(Me.Richtung_Y2)
        Me.GroupBox2.Controls.Add(Me.Richtung_Y1)
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(10, 12)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(138, 128)
        Me.GroupBox2.TabIndex = 68
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Kanten Auswahl"
        '
        'Richtung_X2
        '
        Me.Richtung_X2.AutoSize = True
        Me.Richtung_X2.Location = New System.Drawing.Point(15, 64)
        Me.Richtung_X2.Margin = New System.Windows.Forms.Padding(4)
        Me.Richtung_X2.Name = "Richtung_X2"
        Me.Richtung_X2.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_X2.TabIndex = 4
        Me.Richtung_X2.UseVisualStyleBackColor = True
        '
        'Richtung_X1
        '
        Me.Richtung_X1.AutoSize = True
        Me.Richtung_X1.Checked = True
        Me.Richtung_X1.Location = New System.Drawing.Point(105, 60)
        Me.Richtung_X1.Margin = New System.Windows.Forms.Padding(4)
        Me.Richtung_X1.Name = "Richtung_X1"
        Me.Richtung_X1.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_X1.TabIndex = 3
        Me.Richtung_X1.TabStop = True
        Me.Richtung_X1.UseVisualStyleBackColor = True
        '
        'Richtung_Y2
        '
        Me.Richtung_Y2.AutoSize = True
        Me.Richtung_Y2.Location = New System.Drawing.Point(58, 104)
        Me.Richtung_Y2.Margin = New System.Windows.Forms.Padding(4)
        Me.Richtung_Y2.Name = "Richtung_Y2"
        Me.Richtung_Y2.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_Y2.TabIndex = 3
        Me.Richtung_Y2.UseVisualStyleBackColor = True
        '
        'Richtung_Y1
        '
        Me.Richtung_Y1.AutoSize = True
        Me.Richtung_Y1.Location = New System.Drawing.Point(58, 25)
        Me.Richtung_Y1.Margin = New System.Windows.Forms.Padding(4)
        Me.Richtung_Y1.Name = "Richtung_Y1"
        Me.Richtung_Y1.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_Y1.TabIndex = 2
        Me.Richtung_Y1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImage = My.Resources.Resources.nussbaum
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Location = New System.Drawing.Point(37, 46)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(60, 50)
        Me.Panel1.TabIndex = 2
        '
        'Durchmesser
        '
        Me.Durchmesser.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Durchmesser.Location = New System.Drawing.Point(284, 51)
        Me.Durchmesser.Name = "Durchmesser"
        Me.Durchmesser.Size = New System.Drawing.Size(59, 27)
        Me.Durchmesser.TabIndex = 73
        Me.Durchmesser.Text = "15"
        Me.Durchmesser.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(171, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 19)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Durchmesser:"
        '
        'Tiefe
        '
        Me.Tiefe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tiefe.Location = New System.Drawing.Point(284, 84)
        Me.Tiefe.Name = "Tiefe"
        Me.Tiefe.Size = New System.Drawing.Size(59, 27)
        Me.Tiefe.TabIndex = 75
        Me.Tiefe.Text = "15"
        Me.Tiefe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(171, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 19)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Tiefe:"
        '
        'ZAchse
        '
        Me.ZAchse.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZAchse.Location = New System.Drawing.Point(284, 117)
        Me.ZAchse.Name = "ZAchse"
        Me.ZAchse.Size = New System.Drawing.Size(59, 27)
        Me.ZAchse.TabIndex = 77
        Me.ZAchse.Text = "9.5"
        Me.ZAchse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(172, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 19)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "Z-Achse:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(371, 271)
        Me.TabControl1.TabIndex = 79
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Abbrechen)
        Me.TabPage1.Controls.Add(Me.ZAchse)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Tiefe)
        Me.TabPage1.Controls.Add(Me.OK)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.LabelAbstand)
        Me.TabPage1.Controls.Add(Me.Durchmesser)
        Me.TabPage1.Controls.Add(Me.Abstand)
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(363, 239)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Verbinder"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.PictureBox1)
        Me.TabPage2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(363, 239)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Skizze"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = My.Resources.Resources.Rastex
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(363, 239)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'F_Schrankverbinder
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(395, 292)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Schrankverbinder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Schrankverbinder"
        Me.TopMost = True
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Abstand As System.Windows.Forms.TextBox
    Friend WithEvents LabelAbstand As System.Windows.Forms.Label
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Richtung_X2 As System.Windows.Forms.RadioButton
    Friend WithEvents Richtung_X1 As System.Windows.Forms.RadioButton
    Friend WithEvents Richtung_Y2 As System.Windows.Forms.RadioButton
    Friend WithEvents Richtung_Y1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Durchmesser As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tiefe As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ZAchse As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
