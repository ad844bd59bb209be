<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Format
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Format))
        Me.ZMass = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Ändern = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Vorschub = New System.Windows.Forms.TextBox()
        Me.Werkzeug_Variable = New System.Windows.Forms.Label()
        Me.WerkzeugFormat = New System.Windows.Forms.TextBox()
        Me.Abstand = New System.Windows.Forms.TextBox()
        Me.LabelAbstand = New System.Windows.Forms.Label()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.Radius = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Vorsch_T = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Gegenlauf = New System.Windows.Forms.RadioButton()
        Me.Gleichlauf = New System.Windows.Forms.RadioButton()
        Me.ToolTip_Format = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.WZAuswahl = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ZMass
        '
        Me.ZMass.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZMass.Location = New System.Drawing.Point(135, 49)
        Me.ZMass.Name = "ZMass"
        Me.ZMass.Size = New System.Drawing.Size(61, 27)
        Me.ZMass.TabIndex = 1
        Me.ZMass.Text = "0"
        Me.ZMass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip_Format.SetToolTip(Me.ZMass, "Z 0 = Unterkante Werkstück" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bzw. Saugeroberkante")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 19)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "Z-Maß:"
        '
        'Ändern
        '
        Me.Ändern.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ändern.Location = New System.Drawing.Point(286, 152)
        Me.Ändern.Name = "Ändern"
        Me.Ändern.Size = New System.Drawing.Size(122, 30)
        Me.Ändern.TabIndex = 6
        Me.Ändern.Text = "Ändern"
        Me.Ändern.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(218, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 19)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "Vorschub:"
        '
        'Vorschub
        '
        Me.Vorschub.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vorschub.Location = New System.Drawing.Point(347, 16)
        Me.Vorschub.Name = "Vorschub"
        Me.Vorschub.Size = New System.Drawing.Size(61, 27)
        Me.Vorschub.TabIndex = 4
        Me.Vorschub.Text = "5"
        Me.Vorschub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip_Format.SetToolTip(Me.Vorschub, "Vorschub für die gerade " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bearbeitung")
        '
        'Werkzeug_Variable
        '
        Me.Werkzeug_Variable.AutoSize = True
        Me.Werkzeug_Variable.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Werkzeug_Variable.Location = New System.Drawing.Point(6, 120)
        Me.Werkzeug_Variable.Name = "Werkzeug_Variable"
        Me.Werkzeug_Variable.Size = New System.Drawing.Size(84, 19)
        Me.Werkzeug_Variable.TabIndex = 73
        Me.Werkzeug_Variable.Text = "Werkzeug:"
        '
        'WerkzeugFormat
        '
        Me.WerkzeugFormat.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WerkzeugFormat.Location = New System.Drawing.Point(135, 115)
        Me.WerkzeugFormat.Name = "WerkzeugFormat"
        Me.WerkzeugFormat.Size = New System.Drawing.Size(61, 27)
        Me.WerkzeugFormat.TabIndex = 3
        Me.WerkzeugFormat.Text = "148"
        Me.WerkzeugFormat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Abstand
        '
        Me.Abstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abstand.Location = New System.Drawing.Point(135, 82)
        Me.Abstand.Name = "Abstand"
        Me.Abstand.Size = New System.Drawing.Size(61, 27)
        Me.Abstand.TabIndex = 2
        Me.Abstand.Text = "0"
        Me.Abstand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip_Format.SetToolTip(Me.Abstand, "Abstand von der Kontur" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minuswerte bis max. kleiner als 1/2 Fräserdurchmesser")
        '
        'LabelAbstand
        '
        Me.LabelAbstand.AutoSize = True
        Me.LabelAbstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAbstand.Location = New System.Drawing.Point(6, 85)
        Me.LabelAbstand.Name = "LabelAbstand"
        Me.LabelAbstand.Size = New System.Drawing.Size(73, 19)
        Me.LabelAbstand.TabIndex = 74
        Me.LabelAbstand.Text = "Abstand:"
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(286, 224)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(122, 30)
        Me.OK.TabIndex = 8
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(286, 188)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 7
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'Radius
        '
        Me.Radius.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radius.Location = New System.Drawing.Point(135, 16)
        Me.Radius.Name = "Radius"
        Me.Radius.Size = New System.Drawing.Size(61, 27)
        Me.Radius.TabIndex = 0
        Me.Radius.Text = "0.1"
        Me.Radius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip_Format.SetToolTip(Me.Radius, "Eckenradius")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 19)
        Me.Label2.TabIndex = 78
        Me.Label2.Text = "Radius:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(218, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 19)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "Vorschub Ecken:"
        '
        'Vorsch_T
        '
        Me.Vorsch_T.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vorsch_T.Location = New System.Drawing.Point(347, 49)
        Me.Vorsch_T.Name = "Vorsch_T"
        Me.Vorsch_T.Size = New System.Drawing.Size(61, 27)
        Me.Vorsch_T.TabIndex = 5
        Me.Vorsch_T.Text = "2"
        Me.Vorsch_T.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip_Format.SetToolTip(Me.Vorsch_T, "Wenn Radius größer als 0 ist," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dann dieser Vorschub")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Gegenlauf)
        Me.GroupBox1.Controls.Add(Me.Gleichlauf)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(10, 167)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(122, 87)
        Me.GroupBox1.TabIndex = 9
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
        Me.Gegenlauf.TabIndex = 10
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
        Me.Gleichlauf.TabIndex = 10
        Me.Gleichlauf.Text = "Gleichlauf"
        Me.Gleichlauf.UseVisualStyleBackColor = True
        '
        'ToolTip_Format
        '
        Me.ToolTip_Format.AutoPopDelay = 5000
        Me.ToolTip_Format.InitialDelay = 200
        Me.ToolTip_Format.IsBalloon = True
        Me.ToolTip_Format.ReshowDelay = 10
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(430, 299)
        Me.TabControl1.TabIndex = 81
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.WZAuswahl)
        Me.TabPage1.Controls.Add(Me.Radius)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Abbrechen)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.OK)
        Me.TabPage1.Controls.Add(Me.Vorsch_T)
        Me.TabPage1.Controls.Add(Me.LabelAbstand)
        Me.TabPage1.Controls.Add(Me.Abstand)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.WerkzeugFormat)
        Me.TabPage1.Controls.Add(Me.ZMass)
        Me.TabPage1.Controls.Add(Me.Werkzeug_Variable)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Vorschub)
        Me.TabPage1.Controls.Add(Me.Ändern)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(422, 267)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Format Bearbeitung"
        '
        'WZAuswahl
        '
        Me.WZAuswahl.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.WZAuswahl.Location = New System.Drawing.Point(202, 114)
        Me.WZAuswahl.Name = "WZAuswahl"
        Me.WZAuswahl.Size = New System.Drawing.Size(33, 30)
        Me.WZAuswahl.TabIndex = 82
        Me.WZAuswahl.TabStop = False
        Me.WZAuswahl.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(422, 267)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Hilfe"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(6, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(410, 251)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'F_Format
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(451, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Format"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Werkstück formatieren"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ZMass As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Ändern As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Vorschub As System.Windows.Forms.TextBox
    Friend WithEvents Werkzeug_Variable As System.Windows.Forms.Label
    Friend WithEvents WerkzeugFormat As System.Windows.Forms.TextBox
    Friend WithEvents Abstand As System.Windows.Forms.TextBox
    Friend WithEvents LabelAbstand As System.Windows.Forms.Label
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents Radius As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Vorsch_T As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Gegenlauf As System.Windows.Forms.RadioButton
    Friend WithEvents Gleichlauf As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip_Format As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents WZAuswahl As System.Windows.Forms.Button
End Class
