<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Topfband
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Topfband))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Richtung_X2 = New System.Windows.Forms.RadioButton
        Me.Richtung_X1 = New System.Windows.Forms.RadioButton
        Me.Richtung_Y2 = New System.Windows.Forms.RadioButton
        Me.Richtung_Y1 = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Grass = New System.Windows.Forms.RadioButton
        Me.Blum = New System.Windows.Forms.RadioButton
        Me.OK = New System.Windows.Forms.Button
        Me.Abbrechen = New System.Windows.Forms.Button
        Me.Abstand = New System.Windows.Forms.TextBox
        Me.LabelAbstand = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.Inserta = New System.Windows.Forms.PictureBox
        Me.GrassBild = New System.Windows.Forms.PictureBox
        Me.ToolTip_Topfband = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.Inserta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrassBild, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Richtung_X2)
        Me.GroupBox2.Controls.Add(Me.Richtung_X1)
        Me.GroupBox2.Controls.Add(Me.Richtung_Y2)
        Me.GroupBox2.Controls.Add(Me.Richtung_Y1)
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(138, 128)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Bandseite"
        '
        'Richtung_X2
        '
        Me.Richtung_X2.AutoSize = True
        Me.Richtung_X2.Location = New System.Drawing.Point(15, 68)
        Me.Richtung_X2.Margin = New System.Windows.Forms.Padding(4)
        Me.Richtung_X2.Name = "Richtung_X2"
        Me.Richtung_X2.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_X2.TabIndex = 4
        Me.Richtung_X2.UseVisualStyleBackColor = True
        '
        'Richtung_X1
        '
        Me.Richtung_X1.AutoSize = True
        Me.Richtung_X1.Location = New System.Drawing.Point(105, 68)
        Me.Richtung_X1.Margin = New System.Windows.Forms.Padding(4)
        Me.Richtung_X1.Name = "Richtung_X1"
        Me.Richtung_X1.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_X1.TabIndex = 3
        Me.Richtung_X1.UseVisualStyleBackColor = True
        '
        'Richtung_Y2
        '
        Me.Richtung_Y2.AutoSize = True
        Me.Richtung_Y2.Location = New System.Drawing.Point(58, 107)
        Me.Richtung_Y2.Margin = New System.Windows.Forms.Padding(4)
        Me.Richtung_Y2.Name = "Richtung_Y2"
        Me.Richtung_Y2.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_Y2.TabIndex = 3
        Me.Richtung_Y2.UseVisualStyleBackColor = True
        '
        'Richtung_Y1
        '
        Me.Richtung_Y1.AutoSize = True
        Me.Richtung_Y1.Checked = True
        Me.Richtung_Y1.Location = New System.Drawing.Point(58, 28)
        Me.Richtung_Y1.Margin = New System.Windows.Forms.Padding(4)
        Me.Richtung_Y1.Name = "Richtung_Y1"
        Me.Richtung_Y1.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_Y1.TabIndex = 2
        Me.Richtung_Y1.TabStop = True
        Me.Richtung_Y1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImage = My.Resources.Resources.nussbaum
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Location = New System.Drawing.Point(37, 49)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(60, 50)
        Me.Panel1.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Grass)
        Me.GroupBox1.Controls.Add(Me.Blum)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(179, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(127, 87)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bandauswahl"
        '
        'Grass
        '
        Me.Grass.AutoSize = True
        Me.Grass.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Grass.Location = New System.Drawing.Point(6, 54)
        Me.Grass.Name = "Grass"
        Me.Grass.Size = New System.Drawing.Size(66, 23)
        Me.Grass.TabIndex = 8
        Me.Grass.Text = "Grass"
        Me.Grass.UseVisualStyleBackColor = True
        '
        'Blum
        '
        Me.Blum.AutoSize = True
        Me.Blum.Checked = True
        Me.Blum.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Blum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Blum.Location = New System.Drawing.Point(6, 25)
        Me.Blum.Name = "Blum"
        Me.Blum.Size = New System.Drawing.Size(63, 23)
        Me.Blum.TabIndex = 7
        Me.Blum.TabStop = True
        Me.Blum.Text = "Blum"
        Me.Blum.UseVisualStyleBackColor = True
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(184, 164)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(122, 30)
        Me.OK.TabIndex = 22
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(56, 164)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 21
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'Abstand
        '
        Me.Abstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abstand.Location = New System.Drawing.Point(247, 107)
        Me.Abstand.Name = "Abstand"
        Me.Abstand.Size = New System.Drawing.Size(59, 27)
        Me.Abstand.TabIndex = 60
        Me.Abstand.Text = "22.5"
        Me.Abstand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip_Topfband.SetToolTip(Me.Abstand, "Abstand ist das Maß von der Kante" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zum Bohrungsmittel" & _
                "punkt (35 mm)")
        '
        'LabelAbstand
        '
        Me.LabelAbstand.AutoSize = True
        Me.LabelAbstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAbstand.Location = New System.Drawing.Point(175, 110)
        Me.LabelAbstand.Name = "LabelAbstand"
        Me.LabelAbstand.Size = New System.Drawing.Size(73, 19)
        Me.LabelAbstand.TabIndex = 61
        Me.LabelAbstand.Text = "Abstand:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(330, 240)
        Me.TabControl1.TabIndex = 62
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Abstand)
        Me.TabPage1.Controls.Add(Me.Abbrechen)
        Me.TabPage1.Controls.Add(Me.LabelAbstand)
        Me.TabPage1.Controls.Add(Me.OK)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(322, 208)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Topfband"
        '
        'TabPage2
        '
        Me.TabPage2.BackgroundImage = My.Resources.Resources.ScharnierAnzahlBlum
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(322, 208)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Anzahl"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(322, 208)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Hinweis"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(316, 197)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Inserta
        '
        Me.Inserta.Image = My.Resources.Resources.Inserta
        Me.Inserta.Location = New System.Drawing.Point(348, 37)
        Me.Inserta.Name = "Inserta"
        Me.Inserta.Size = New System.Drawing.Size(263, 211)
        Me.Inserta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Inserta.TabIndex = 63
        Me.Inserta.TabStop = False
        '
        'GrassBild
        '
        Me.GrassBild.Image = My.Resources.Resources.Grass
        Me.GrassBild.Location = New System.Drawing.Point(348, 37)
        Me.GrassBild.Name = "GrassBild"
        Me.GrassBild.Size = New System.Drawing.Size(263, 211)
        Me.GrassBild.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GrassBild.TabIndex = 64
        Me.GrassBild.TabStop = False
        Me.GrassBild.Visible = False
        '
        'ToolTip_Topfband
        '
        Me.ToolTip_Topfband.AutoPopDelay = 5000
        Me.ToolTip_Topfband.InitialDelay = 200
        Me.ToolTip_Topfband.IsBalloon = True
        Me.ToolTip_Topfband.ReshowDelay = 10
        '
        'F_Topfband
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(626, 262)
        Me.ControlBox = False
        Me.Controls.Add(Me.GrassBild)
        Me.Controls.Add(Me.Inserta)
        Me.Controls.Add(Me.TabControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Topfband"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Topfband"
        Me.TopMost = True
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.Inserta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrassBild, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Richtung_X2 As System.Windows.Forms.RadioButton
    Friend WithEvents Richtung_X1 As System.Windows.Forms.RadioButton
    Friend WithEvents Richtung_Y2 As System.Windows.Forms.RadioButton
    Friend WithEvents Richtung_Y1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Grass As System.Windows.Forms.RadioButton
    Friend WithEvents Blum As System.Windows.Forms.RadioButton
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents Abstand As System.Windows.Forms.TextBox
    Friend WithEvents LabelAbstand As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Inserta As System.Windows.Forms.PictureBox
    Friend WithEvents GrassBild As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip_Topfband As System.Windows.Forms.ToolTip
End Class
