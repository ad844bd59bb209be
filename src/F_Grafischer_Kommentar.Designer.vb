<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Grafischer_Kommentar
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Richtung_X2 = New System.Windows.Forms.RadioButton()
        Me.Richtung_X1 = New System.Windows.Forms.RadioButton()
        Me.Richtung_Y2 = New System.Windows.Forms.RadioButton()
        Me.Richtung_Y1 = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.OK = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Hinten = New System.Windows.Forms.RadioButton()
        Me.Vorne = New System.Windows.Forms.RadioButton()
        Me.Oben = New System.Windows.Forms.RadioButton()
        Me.Unten = New System.Windows.Forms.RadioButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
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
        Me.GroupBox2.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(138, 128)
        Me.GroupBox2.TabIndex = 62
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Seitenwahl"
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
        Me.Richtung_X1.Checked = True
        Me.Richtung_X1.Location = New System.Drawing.Point(105, 68)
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
        Me.Richtung_Y1.Location = New System.Drawing.Point(58, 28)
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
        Me.Panel1.Location = New System.Drawing.Point(37, 49)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(60, 50)
        Me.Panel1.TabIndex = 2
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(34, 165)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 63
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(162, 165)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(122, 30)
        Me.OK.TabIndex = 64
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Hinten)
        Me.GroupBox1.Controls.Add(Me.Vorne)
        Me.GroupBox1.Controls.Add(Me.Oben)
        Me.GroupBox1.Controls.Add(Me.Unten)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(179, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(105, 139)
        Me.GroupBox1.TabIndex = 65
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Symbolwahl"
        '
        'Hinten
        '
        Me.Hinten.AutoSize = True
        Me.Hinten.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hinten.ForeColor = System.Drawing.Color.Black
        Me.Hinten.Location = New System.Drawing.Point(6, 112)
        Me.Hinten.Name = "Hinten"
        Me.Hinten.Size = New System.Drawing.Size(73, 23)
        Me.Hinten.TabIndex = 10
        Me.Hinten.Text = "Hinten"
        Me.Hinten.UseVisualStyleBackColor = True
        '
        'Vorne
        '
        Me.Vorne.AutoSize = True
        Me.Vorne.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vorne.ForeColor = System.Drawing.Color.Black
        Me.Vorne.Location = New System.Drawing.Point(6, 83)
        Me.Vorne.Name = "Vorne"
        Me.Vorne.Size = New System.Drawing.Size(69, 23)
        Me.Vorne.TabIndex = 9
        Me.Vorne.Text = "Vorne"
        Me.Vorne.UseVisualStyleBackColor = True
        '
        'Oben
        '
        Me.Oben.AutoSize = True
        Me.Oben.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oben.ForeColor = System.Drawing.Color.Black
        Me.Oben.Location = New System.Drawing.Point(6, 54)
        Me.Oben.Name = "Oben"
        Me.Oben.Size = New System.Drawing.Size(65, 23)
        Me.Oben.TabIndex = 8
        Me.Oben.Text = "Oben"
        Me.Oben.UseVisualStyleBackColor = True
        '
        'Unten
        '
        Me.Unten.AutoSize = True
        Me.Unten.Checked = True
        Me.Unten.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unten.ForeColor = System.Drawing.Color.Black
        Me.Unten.Location = New System.Drawing.Point(6, 25)
        Me.Unten.Name = "Unten"
        Me.Unten.Size = New System.Drawing.Size(69, 23)
        Me.Unten.TabIndex = 7
        Me.Unten.TabStop = True
        Me.Unten.Text = "Unten"
        Me.Unten.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(304, 232)
        Me.TabControl1.TabIndex = 66
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Abbrechen)
        Me.TabPage1.Controls.Add(Me.OK)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(296, 201)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Grafischer Kommentar"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(296, 201)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Hinweis"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(285, 182)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Grafische Kommentare dienen nur zur Makierung (Kennzeichnung) für die CNC-Program" & _
    "me." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sie werden nicht zur Bearbeitung der CNC-Programme benötigt."
        '
        'F_Grafischer_Kommentar
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(326, 251)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Grafischer_Kommentar"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Grafischer Kommentar"
        Me.TopMost = True
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Richtung_X2 As System.Windows.Forms.RadioButton
    Friend WithEvents Richtung_X1 As System.Windows.Forms.RadioButton
    Friend WithEvents Richtung_Y2 As System.Windows.Forms.RadioButton
    Friend WithEvents Richtung_Y1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Oben As System.Windows.Forms.RadioButton
    Friend WithEvents Unten As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Hinten As System.Windows.Forms.RadioButton
    Friend WithEvents Vorne As System.Windows.Forms.RadioButton
End Class
