<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Montageplatte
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
        Me.components = New System.ComponentModel.Container()
        Me.Abstand = New System.Windows.Forms.TextBox()
        Me.LabelAbstand = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Montageplatte_gerade_3 = New System.Windows.Forms.RadioButton()
        Me.Montageplatte_gerade_5 = New System.Windows.Forms.RadioButton()
        Me.Montageplatte_gerade_10 = New System.Windows.Forms.RadioButton()
        Me.Kreuzmontageplatte = New System.Windows.Forms.RadioButton()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Richtung_X2 = New System.Windows.Forms.RadioButton()
        Me.Richtung_X1 = New System.Windows.Forms.RadioButton()
        Me.Richtung_Y2 = New System.Windows.Forms.RadioButton()
        Me.Richtung_Y1 = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolTip_Montageplatten = New System.Windows.Forms.ToolTip(Me.components)
        Me.KMontageplatte = New System.Windows.Forms.PictureBox()
        Me.MGerade10 = New System.Windows.Forms.PictureBox()
        Me.MGerade5 = New System.Windows.Forms.PictureBox()
        Me.MGerade3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.KMontageplatte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MGerade10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MGerade5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MGerade3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Abstand
        '
        Me.Abstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abstand.Location = New System.Drawing.Point(338, 158)
        Me.Abstand.Name = "Abstand"
        Me.Abstand.Size = New System.Drawing.Size(59, 27)
        Me.Abstand.TabIndex = 66
        Me.Abstand.Text = "38"
        Me.Abstand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelAbstand
        '
        Me.LabelAbstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAbstand.Location = New System.Drawing.Point(208, 148)
        Me.LabelAbstand.Name = "LabelAbstand"
        Me.LabelAbstand.Size = New System.Drawing.Size(124, 45)
        Me.LabelAbstand.TabIndex = 67
        Me.LabelAbstand.Text = "Abstand von der Kante:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Montageplatte_gerade_3)
        Me.GroupBox1.Controls.Add(Me.Montageplatte_gerade_5)
        Me.GroupBox1.Controls.Add(Me.Montageplatte_gerade_10)
        Me.GroupBox1.Controls.Add(Me.Kreuzmontageplatte)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(185, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(212, 128)
        Me.GroupBox1.TabIndex = 65
        Me.GroupBox1.TabStop = False
        '
        'Montageplatte_gerade_3
        '
        Me.Montageplatte_gerade_3.AutoSize = True
        Me.Montageplatte_gerade_3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Montageplatte_gerade_3.ForeColor = System.Drawing.Color.Black
        Me.Montageplatte_gerade_3.Location = New System.Drawing.Point(6, 98)
        Me.Montageplatte_gerade_3.Name = "Montageplatte_gerade_3"
        Me.Montageplatte_gerade_3.Size = New System.Drawing.Size(193, 23)
        Me.Montageplatte_gerade_3.TabIndex = 10
        Me.Montageplatte_gerade_3.Text = "Montageplatte gerade 3"
        Me.ToolTip_Montageplatten.SetToolTip(Me.Montageplatte_gerade_3, "Montageplatte gerade" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 mm Bohrung für 3,5 mm Spax")
        Me.Montageplatte_gerade_3.UseVisualStyleBackColor = True
        '
        'Montageplatte_gerade_5
        '
        Me.Montageplatte_gerade_5.AutoSize = True
        Me.Montageplatte_gerade_5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Montageplatte_gerade_5.ForeColor = System.Drawing.Color.Black
        Me.Montageplatte_gerade_5.Location = New System.Drawing.Point(6, 73)
        Me.Montageplatte_gerade_5.Name = "Montageplatte_gerade_5"
        Me.Montageplatte_gerade_5.Size = New System.Drawing.Size(193, 23)
        Me.Montageplatte_gerade_5.TabIndex = 9
        Me.Montageplatte_gerade_5.Text = "Montageplatte gerade 5"
        Me.ToolTip_Montageplatten.SetToolTip(Me.Montageplatte_gerade_5, "Montageplatte gerade" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5 mm Bohrung für Spreizdübel od. Systemschrauben")
        Me.Montageplatte_gerade_5.UseVisualStyleBackColor = True
        '
        'Montageplatte_gerade_10
        '
        Me.Montageplatte_gerade_10.AutoSize = True
        Me.Montageplatte_gerade_10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Montageplatte_gerade_10.ForeColor = System.Drawing.Color.Black
        Me.Montageplatte_gerade_10.Location = New System.Drawing.Point(6, 46)
        Me.Montageplatte_gerade_10.Name = "Montageplatte_gerade_10"
        Me.Montageplatte_gerade_10.Size = New System.Drawing.Size(202, 23)
        Me.Montageplatte_gerade_10.TabIndex = 8
        Me.Montageplatte_gerade_10.Text = "Montageplatte gerade 10"
        Me.ToolTip_Montageplatten.SetToolTip(Me.Montageplatte_gerade_10, "Montageplatte gerade" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10 mm Bohrung für Buchsen")
        Me.Montageplatte_gerade_10.UseVisualStyleBackColor = True
        '
        'Kreuzmontageplatte
        '
        Me.Kreuzmontageplatte.AutoSize = True
        Me.Kreuzmontageplatte.Checked = True
        Me.Kreuzmontageplatte.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kreuzmontageplatte.ForeColor = System.Drawing.Color.Black
        Me.Kreuzmontageplatte.Location = New System.Drawing.Point(6, 19)
        Me.Kreuzmontageplatte.Name = "Kreuzmontageplatte"
        Me.Kreuzmontageplatte.Size = New System.Drawing.Size(167, 23)
        Me.Kreuzmontageplatte.TabIndex = 7
        Me.Kreuzmontageplatte.TabStop = True
        Me.Kreuzmontageplatte.Text = "Kreuzmontageplatte"
        Me.ToolTip_Montageplatten.SetToolTip(Me.Kreuzmontageplatte, "Kreuzmontageplatte" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5 mm Bohrung für Spreizdübel od. Systemschrauben")
        Me.Kreuzmontageplatte.UseVisualStyleBackColor = True
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(284, 210)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(122, 30)
        Me.OK.TabIndex = 64
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(154, 210)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 63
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
        Me.GroupBox2.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(138, 128)
        Me.GroupBox2.TabIndex = 62
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Bandseite"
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
        Me.Richtung_X1.Location = New System.Drawing.Point(105, 60)
        Me.Richtung_X1.Margin = New System.Windows.Forms.Padding(4)
        Me.Richtung_X1.Name = "Richtung_X1"
        Me.Richtung_X1.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_X1.TabIndex = 3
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
        Me.Richtung_Y1.Checked = True
        Me.Richtung_Y1.Location = New System.Drawing.Point(58, 25)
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
        Me.Panel1.Location = New System.Drawing.Point(37, 46)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(60, 50)
        Me.Panel1.TabIndex = 2
        '
        'ToolTip_Montageplatten
        '
        Me.ToolTip_Montageplatten.AutoPopDelay = 5000
        Me.ToolTip_Montageplatten.InitialDelay = 200
        Me.ToolTip_Montageplatten.IsBalloon = True
        Me.ToolTip_Montageplatten.ReshowDelay = 10
        '
        'KMontageplatte
        '
        Me.KMontageplatte.Image = My.Resources.Resources.Kreuzmontageplatte
        Me.KMontageplatte.Location = New System.Drawing.Point(436, 22)
        Me.KMontageplatte.Name = "KMontageplatte"
        Me.KMontageplatte.Size = New System.Drawing.Size(294, 218)
        Me.KMontageplatte.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.KMontageplatte.TabIndex = 70
        Me.KMontageplatte.TabStop = False
        '
        'MGerade10
        '
        Me.MGerade10.Image = My.Resources.Resources.Gerade_Montageplatte_10
        Me.MGerade10.Location = New System.Drawing.Point(436, 22)
        Me.MGerade10.Name = "MGerade10"
        Me.MGerade10.Size = New System.Drawing.Size(345, 218)
        Me.MGerade10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.MGerade10.TabIndex = 71
        Me.MGerade10.TabStop = False
        Me.MGerade10.Visible = False
        '
        'MGerade5
        '
        Me.MGerade5.Image = My.Resources.Resources.Gerade_Montageplatte_5
        Me.MGerade5.Location = New System.Drawing.Point(436, 22)
        Me.MGerade5.Name = "MGerade5"
        Me.MGerade5.Size = New System.Drawing.Size(345, 218)
        Me.MGerade5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.MGerade5.TabIndex = 72
        Me.MGerade5.TabStop = False
        Me.MGerade5.Visible = False
        '
        'MGerade3
        '
        Me.MGerade3.Image = My.Resources.Resources.Gerade_Montageplatte_3
        Me.MGerade3.Location = New System.Drawing.Point(436, 22)
        Me.MGerade3.Name = "MGerade3"
        Me.MGerade3.Size = New System.Drawing.Size(345, 218)
        Me.MGerade3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.MGerade3.TabIndex = 73
        Me.MGerade3.TabStop = False
        Me.MGerade3.Visible = False
        '
        'F_Montageplatte
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(796, 254)
        Me.ControlBox = False
        Me.Controls.Add(Me.MGerade3)
        Me.Controls.Add(Me.MGerade5)
        Me.Controls.Add(Me.MGerade10)
        Me.Controls.Add(Me.KMontageplatte)
        Me.Controls.Add(Me.Abstand)
        Me.Controls.Add(Me.LabelAbstand)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Abbrechen)
        Me.Controls.Add(Me.GroupBox2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Montageplatte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Montageplatten bei Haupt"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.KMontageplatte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MGerade10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MGerade5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MGerade3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Abstand As System.Windows.Forms.TextBox
    Friend WithEvents LabelAbstand As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Montageplatte_gerade_10 As System.Windows.Forms.RadioButton
    Friend WithEvents Kreuzmontageplatte As System.Windows.Forms.RadioButton
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Richtung_X2 As System.Windows.Forms.RadioButton
    Friend WithEvents Richtung_X1 As System.Windows.Forms.RadioButton
    Friend WithEvents Richtung_Y2 As System.Windows.Forms.RadioButton
    Friend WithEvents Richtung_Y1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Montageplatte_gerade_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Montageplatte_gerade_5 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip_Montageplatten As System.Windows.Forms.ToolTip
    Friend WithEvents KMontageplatte As PictureBox
    Friend WithEvents MGerade10 As PictureBox
    Friend WithEvents MGerade5 As PictureBox
    Friend WithEvents MGerade3 As PictureBox
End Class
