<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Auszug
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
        Me.components = New System.ComponentModel.Container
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
        Me.MoventoBild = New System.Windows.Forms.PictureBox
        Me.DynaproBild = New System.Windows.Forms.PictureBox
        Me.ToolTip_Auszug = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.MoventoBild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DynaproBild, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Richtung_X2)
        Me.GroupBox2.Controls.Add(Me.Richtung_X1)
        Me.GroupBox2.Controls.Add(Me.Richtung_Y2)
        Me.GroupBox2.Controls.Add(Me.Richtung_Y1)
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(138, 128)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Auszugseite"
        '
        'Richtung_X2
        '
        Me.Richtung_X2.AutoSize = True
        Me.Richtung_X2.Location = New System.Drawing.Point(15, 68)
        Me.Richtung_X2.Name = "Richtung_X2"
        Me.Richtung_X2.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_X2.TabIndex = 4
        '
        'Richtung_X1
        '
        Me.Richtung_X1.AutoSize = True
        Me.Richtung_X1.Location = New System.Drawing.Point(105, 68)
        Me.Richtung_X1.Name = "Richtung_X1"
        Me.Richtung_X1.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_X1.TabIndex = 3
        '
        'Richtung_Y2
        '
        Me.Richtung_Y2.AutoSize = True
        Me.Richtung_Y2.Location = New System.Drawing.Point(58, 107)
        Me.Richtung_Y2.Name = "Richtung_Y2"
        Me.Richtung_Y2.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_Y2.TabIndex = 5
        '
        'Richtung_Y1
        '
        Me.Richtung_Y1.AutoSize = True
        Me.Richtung_Y1.Checked = True
        Me.Richtung_Y1.Location = New System.Drawing.Point(58, 28)
        Me.Richtung_Y1.Name = "Richtung_Y1"
        Me.Richtung_Y1.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_Y1.TabIndex = 2
        Me.Richtung_Y1.TabStop = True
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.nussbaum
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Location = New System.Drawing.Point(37, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(60, 50)
        Me.Panel1.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Grass)
        Me.GroupBox1.Controls.Add(Me.Blum)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(170, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(160, 87)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Auszugauswahl"
        '
        'Grass
        '
        Me.Grass.AutoSize = True
        Me.Grass.Location = New System.Drawing.Point(6, 54)
        Me.Grass.Name = "Grass"
        Me.Grass.TabIndex = 8
        Me.Grass.Text = "Grass Dynapro"
        '
        'Blum
        '
        Me.Blum.AutoSize = True
        Me.Blum.Checked = True
        Me.Blum.Location = New System.Drawing.Point(6, 25)
        Me.Blum.Name = "Blum"
        Me.Blum.TabIndex = 7
        Me.Blum.TabStop = True
        Me.Blum.Text = "Blum Movento"
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(208, 150)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(122, 30)
        Me.OK.TabIndex = 11
        Me.OK.Text = "OK"
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(80, 150)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 12
        Me.Abbrechen.Text = "Abbrechen"
        '
        'Abstand
        '
        Me.Abstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abstand.Location = New System.Drawing.Point(271, 107)
        Me.Abstand.Name = "Abstand"
        Me.Abstand.Size = New System.Drawing.Size(59, 27)
        Me.Abstand.TabIndex = 10
        Me.Abstand.Text = "37"
        Me.Abstand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip_Auszug.SetToolTip(Me.Abstand, "Abstand ist das Maß von der Kante" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zum Bohrungsmittelpunkt")
        '
        'LabelAbstand
        '
        Me.LabelAbstand.AutoSize = True
        Me.LabelAbstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAbstand.Location = New System.Drawing.Point(175, 110)
        Me.LabelAbstand.Name = "LabelAbstand"
        Me.LabelAbstand.TabIndex = 9
        Me.LabelAbstand.Text = "Abstand:"
        '
        'MoventoBild
        '
        Me.MoventoBild.Image = My.Resources.Resources.Movento
        Me.MoventoBild.Location = New System.Drawing.Point(345, 12)
        Me.MoventoBild.Name = "MoventoBild"
        Me.MoventoBild.Size = New System.Drawing.Size(263, 168)
        Me.MoventoBild.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.MoventoBild.TabStop = False
        '
        'DynaproBild
        '
        Me.DynaproBild.Image = My.Resources.Resources.Dynapro
        Me.DynaproBild.Location = New System.Drawing.Point(345, 12)
        Me.DynaproBild.Name = "DynaproBild"
        Me.DynaproBild.Size = New System.Drawing.Size(263, 168)
        Me.DynaproBild.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DynaproBild.TabStop = False
        Me.DynaproBild.Visible = False
        '
        'ToolTip_Auszug
        '
        Me.ToolTip_Auszug.IsBalloon = True
        '
        'F_Auszug
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(620, 192)
        Me.ControlBox = False
        Me.Controls.Add(Me.DynaproBild)
        Me.Controls.Add(Me.MoventoBild)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Abstand)
        Me.Controls.Add(Me.LabelAbstand)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Abbrechen)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Auszug"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Auszug"
        Me.TopMost = True
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.MoventoBild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DynaproBild, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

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
    Friend WithEvents MoventoBild As System.Windows.Forms.PictureBox
    Friend WithEvents DynaproBild As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip_Auszug As System.Windows.Forms.ToolTip
End Class
