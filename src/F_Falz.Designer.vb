<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Falz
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Falz))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.WZAuswahl = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CNCZAchse = New System.Windows.Forms.TextBox()
        Me.EMass2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Gegenlauf = New System.Windows.Forms.RadioButton()
        Me.Gleichlauf = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FBreite = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CNCVorschub = New System.Windows.Forms.TextBox()
        Me.Werkzeug_Variable = New System.Windows.Forms.Label()
        Me.WerkzeugFalz = New System.Windows.Forms.TextBox()
        Me.EMass1 = New System.Windows.Forms.TextBox()
        Me.LabelAbstand = New System.Windows.Forms.Label()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Richtung_Y2 = New System.Windows.Forms.RadioButton()
        Me.Richtung_Y1 = New System.Windows.Forms.RadioButton()
        Me.Richtung_X2 = New System.Windows.Forms.RadioButton()
        Me.Richtung_X1 = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolTip_Falz = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(433, 346)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.WZAuswahl)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.CNCZAchse)
        Me.TabPage1.Controls.Add(Me.EMass2)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.FBreite)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.CNCVorschub)
        Me.TabPage1.Controls.Add(Me.Werkzeug_Variable)
        Me.TabPage1.Controls.Add(Me.WerkzeugFalz)
        Me.TabPage1.Controls.Add(Me.EMass1)
        Me.TabPage1.Controls.Add(Me.LabelAbstand)
        Me.TabPage1.Controls.Add(Me.OK)
        Me.TabPage1.Controls.Add(Me.Abbrechen)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(425, 314)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Falz Fräsen"
        '
        'WZAuswahl
        '
        Me.WZAuswahl.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.WZAuswahl.Location = New System.Drawing.Point(383, 162)
        Me.WZAuswahl.Name = "WZAuswahl"
        Me.WZAuswahl.Size = New System.Drawing.Size(33, 30)
        Me.WZAuswahl.TabIndex = 81
        Me.WZAuswahl.TabStop = False
        Me.WZAuswahl.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.Location = New System.Drawing.Point(146, 233)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(206, 39)
        Me.Label8.TabIndex = 80
        Me.Label8.Text = "gilt für rechten Fräser" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bei linken Fräser ist es umgekehrt"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(209, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 19)
        Me.Label6.TabIndex = 79
        Me.Label6.Text = "Z-Maß:"
        '
        'CNCZAchse
        '
        Me.CNCZAchse.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNCZAchse.Location = New System.Drawing.Point(316, 52)
        Me.CNCZAchse.Name = "CNCZAchse"
        Me.CNCZAchse.Size = New System.Drawing.Size(61, 27)
        Me.CNCZAchse.TabIndex = 2
        Me.CNCZAchse.Text = "5"
        Me.CNCZAchse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EMass2
        '
        Me.EMass2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMass2.Location = New System.Drawing.Point(316, 118)
        Me.EMass2.Name = "EMass2"
        Me.EMass2.Size = New System.Drawing.Size(61, 27)
        Me.EMass2.TabIndex = 4
        Me.EMass2.Text = "5"
        Me.EMass2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(209, 121)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 19)
        Me.Label5.TabIndex = 78
        Me.Label5.Text = "E-Maß 2:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Gegenlauf)
        Me.GroupBox1.Controls.Add(Me.Gleichlauf)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 185)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(122, 87)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bearbeitung"
        '
        'Gegenlauf
        '
        Me.Gegenlauf.AutoSize = True
        Me.Gegenlauf.Checked = True
        Me.Gegenlauf.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gegenlauf.Location = New System.Drawing.Point(6, 26)
        Me.Gegenlauf.Name = "Gegenlauf"
        Me.Gegenlauf.Size = New System.Drawing.Size(98, 23)
        Me.Gegenlauf.TabIndex = 13
        Me.Gegenlauf.TabStop = True
        Me.Gegenlauf.Text = "Gegenlauf"
        Me.Gegenlauf.UseVisualStyleBackColor = True
        '
        'Gleichlauf
        '
        Me.Gleichlauf.AutoSize = True
        Me.Gleichlauf.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gleichlauf.ForeColor = System.Drawing.Color.Red
        Me.Gleichlauf.Location = New System.Drawing.Point(6, 55)
        Me.Gleichlauf.Name = "Gleichlauf"
        Me.Gleichlauf.Size = New System.Drawing.Size(96, 23)
        Me.Gleichlauf.TabIndex = 14
        Me.Gleichlauf.Text = "Gleichlauf"
        Me.Gleichlauf.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(209, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 19)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "Falz Breite:"
        '
        'FBreite
        '
        Me.FBreite.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FBreite.Location = New System.Drawing.Point(316, 19)
        Me.FBreite.Name = "FBreite"
        Me.FBreite.Size = New System.Drawing.Size(61, 27)
        Me.FBreite.TabIndex = 1
        Me.FBreite.Text = "5"
        Me.FBreite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(209, 201)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 19)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "Vorschub:"
        '
        'CNCVorschub
        '
        Me.CNCVorschub.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNCVorschub.Location = New System.Drawing.Point(316, 198)
        Me.CNCVorschub.Name = "CNCVorschub"
        Me.CNCVorschub.Size = New System.Drawing.Size(61, 27)
        Me.CNCVorschub.TabIndex = 6
        Me.CNCVorschub.Text = "5"
        Me.CNCVorschub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Werkzeug_Variable
        '
        Me.Werkzeug_Variable.AutoSize = True
        Me.Werkzeug_Variable.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Werkzeug_Variable.Location = New System.Drawing.Point(209, 168)
        Me.Werkzeug_Variable.Name = "Werkzeug_Variable"
        Me.Werkzeug_Variable.Size = New System.Drawing.Size(111, 19)
        Me.Werkzeug_Variable.TabIndex = 74
        Me.Werkzeug_Variable.Text = "Werkzeug Nr.:"
        '
        'WerkzeugFalz
        '
        Me.WerkzeugFalz.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WerkzeugFalz.Location = New System.Drawing.Point(316, 165)
        Me.WerkzeugFalz.Name = "WerkzeugFalz"
        Me.WerkzeugFalz.Size = New System.Drawing.Size(61, 27)
        Me.WerkzeugFalz.TabIndex = 5
        Me.WerkzeugFalz.Text = "148"
        Me.WerkzeugFalz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EMass1
        '
        Me.EMass1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMass1.Location = New System.Drawing.Point(316, 85)
        Me.EMass1.Name = "EMass1"
        Me.EMass1.Size = New System.Drawing.Size(61, 27)
        Me.EMass1.TabIndex = 3
        Me.EMass1.Text = "5"
        Me.EMass1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelAbstand
        '
        Me.LabelAbstand.AutoSize = True
        Me.LabelAbstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAbstand.Location = New System.Drawing.Point(209, 88)
        Me.LabelAbstand.Name = "LabelAbstand"
        Me.LabelAbstand.Size = New System.Drawing.Size(73, 19)
        Me.LabelAbstand.TabIndex = 75
        Me.LabelAbstand.Text = "E-Maß 1:"
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(255, 278)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(122, 30)
        Me.OK.TabIndex = 15
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(127, 278)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 16
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Richtung_Y2)
        Me.GroupBox2.Controls.Add(Me.Richtung_Y1)
        Me.GroupBox2.Controls.Add(Me.Richtung_X2)
        Me.GroupBox2.Controls.Add(Me.Richtung_X1)
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(18, 19)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(122, 128)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Falzseite"
        '
        'Richtung_Y2
        '
        Me.Richtung_Y2.AutoSize = True
        Me.Richtung_Y2.Location = New System.Drawing.Point(8, 65)
        Me.Richtung_Y2.Margin = New System.Windows.Forms.Padding(4)
        Me.Richtung_Y2.Name = "Richtung_Y2"
        Me.Richtung_Y2.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_Y2.TabIndex = 9
        Me.Richtung_Y2.UseVisualStyleBackColor = True
        '
        'Richtung_Y1
        '
        Me.Richtung_Y1.AutoSize = True
        Me.Richtung_Y1.Location = New System.Drawing.Point(98, 65)
        Me.Richtung_Y1.Margin = New System.Windows.Forms.Padding(4)
        Me.Richtung_Y1.Name = "Richtung_Y1"
        Me.Richtung_Y1.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_Y1.TabIndex = 11
        Me.Richtung_Y1.UseVisualStyleBackColor = True
        '
        'Richtung_X2
        '
        Me.Richtung_X2.AutoSize = True
        Me.Richtung_X2.Location = New System.Drawing.Point(51, 104)
        Me.Richtung_X2.Margin = New System.Windows.Forms.Padding(4)
        Me.Richtung_X2.Name = "Richtung_X2"
        Me.Richtung_X2.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_X2.TabIndex = 10
        Me.Richtung_X2.UseVisualStyleBackColor = True
        '
        'Richtung_X1
        '
        Me.Richtung_X1.AutoSize = True
        Me.Richtung_X1.Checked = True
        Me.Richtung_X1.Location = New System.Drawing.Point(51, 25)
        Me.Richtung_X1.Margin = New System.Windows.Forms.Padding(4)
        Me.Richtung_X1.Name = "Richtung_X1"
        Me.Richtung_X1.Size = New System.Drawing.Size(14, 13)
        Me.Richtung_X1.TabIndex = 8
        Me.Richtung_X1.TabStop = True
        Me.Richtung_X1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImage = My.Resources.Resources.nussbaum
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Location = New System.Drawing.Point(30, 46)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(60, 50)
        Me.Panel1.TabIndex = 2
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(425, 314)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Hilfe"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(18, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(350, 242)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'ToolTip_Falz
        '
        Me.ToolTip_Falz.AutoPopDelay = 5000
        Me.ToolTip_Falz.InitialDelay = 200
        Me.ToolTip_Falz.IsBalloon = True
        Me.ToolTip_Falz.ReshowDelay = 10
        '
        'F_Falz
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(452, 364)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Falz"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rückwand Falz fräsen"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Richtung_Y2 As System.Windows.Forms.RadioButton
    Friend WithEvents Richtung_Y1 As System.Windows.Forms.RadioButton
    Friend WithEvents Richtung_X1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CNCZAchse As System.Windows.Forms.TextBox
    Friend WithEvents EMass2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Gegenlauf As System.Windows.Forms.RadioButton
    Friend WithEvents Gleichlauf As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FBreite As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CNCVorschub As System.Windows.Forms.TextBox
    Friend WithEvents Werkzeug_Variable As System.Windows.Forms.Label
    Friend WithEvents WerkzeugFalz As System.Windows.Forms.TextBox
    Friend WithEvents EMass1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelAbstand As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Richtung_X2 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip_Falz As System.Windows.Forms.ToolTip
    Friend WithEvents WZAuswahl As System.Windows.Forms.Button
End Class
