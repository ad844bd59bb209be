<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Post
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Programm_hinzufügen = New System.Windows.Forms.RadioButton()
        Me.Programm_Neu_variable = New System.Windows.Forms.RadioButton()
        Me.Programm_Neu = New System.Windows.Forms.RadioButton()
        Me.dxfname1 = New System.Windows.Forms.TextBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip_Post = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Grafik_Kommentar = New System.Windows.Forms.CheckBox()
        Me.SaegeBe = New System.Windows.Forms.CheckBox()
        Me.BandAuszug = New System.Windows.Forms.CheckBox()
        Me.PolygonzugBe = New System.Windows.Forms.CheckBox()
        Me.TaschenFr = New System.Windows.Forms.CheckBox()
        Me.TaschenHo = New System.Windows.Forms.CheckBox()
        Me.FraesBe = New System.Windows.Forms.CheckBox()
        Me.TaschenVe = New System.Windows.Forms.CheckBox()
        Me.BohrungVe = New System.Windows.Forms.CheckBox()
        Me.BohrungHo = New System.Windows.Forms.CheckBox()
        Me.Beschlag_einbetten = New System.Windows.Forms.CheckBox()
        Me.Waehlen = New System.Windows.Forms.Button()
        Me.Abwaehlen = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Programm_hinzufügen)
        Me.GroupBox2.Controls.Add(Me.Programm_Neu_variable)
        Me.GroupBox2.Controls.Add(Me.Programm_Neu)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(16, 182)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(154, 100)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.TabStop = False
        '
        'Programm_hinzufügen
        '
        Me.Programm_hinzufügen.AutoSize = True
        Me.Programm_hinzufügen.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Programm_hinzufügen.Location = New System.Drawing.Point(6, 67)
        Me.Programm_hinzufügen.Name = "Programm_hinzufügen"
        Me.Programm_hinzufügen.Size = New System.Drawing.Size(107, 23)
        Me.Programm_hinzufügen.TabIndex = 18
        Me.Programm_hinzufügen.Text = "Hinzufügen"
        Me.ToolTip_Post.SetToolTip(Me.Programm_hinzufügen, "keine Variable, Falzbearbeitung, Zapfenbearbeitung u. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Horizontalbearbeitungen können hinzugefügt werden")
        Me.Programm_hinzufügen.UseVisualStyleBackColor = True
        '
        'Programm_Neu_variable
        '
        Me.Programm_Neu_variable.AutoSize = True
        Me.Programm_Neu_variable.Checked = True
        Me.Programm_Neu_variable.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Programm_Neu_variable.Location = New System.Drawing.Point(6, 9)
        Me.Programm_Neu_variable.Name = "Programm_Neu_variable"
        Me.Programm_Neu_variable.Size = New System.Drawing.Size(145, 23)
        Me.Programm_Neu_variable.TabIndex = 16
        Me.Programm_Neu_variable.TabStop = True
        Me.Programm_Neu_variable.Text = "Neu mit Variable"
        Me.ToolTip_Post.SetToolTip(Me.Programm_Neu_variable, "Falzfräsen, Zapfenfräsen u. Horizontalfräsen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Variableübernahme, Beschläge einbetten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nur mit dieser Option möglich")
        Me.Programm_Neu_variable.UseVisualStyleBackColor = True
        '
        'Programm_Neu
        '
        Me.Programm_Neu.AutoSize = True
        Me.Programm_Neu.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Programm_Neu.Location = New System.Drawing.Point(6, 38)
        Me.Programm_Neu.Name = "Programm_Neu"
        Me.Programm_Neu.Size = New System.Drawing.Size(55, 23)
        Me.Programm_Neu.TabIndex = 17
        Me.Programm_Neu.Text = "Neu"
        Me.ToolTip_Post.SetToolTip(Me.Programm_Neu, "Original Selleza" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Postprozessor")
        Me.Programm_Neu.UseVisualStyleBackColor = True
        '
        'dxfname1
        '
        Me.dxfname1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dxfname1.Location = New System.Drawing.Point(16, 45)
        Me.dxfname1.Name = "dxfname1"
        Me.dxfname1.Size = New System.Drawing.Size(151, 27)
        Me.dxfname1.TabIndex = 32
        Me.dxfname1.Text = "0"
        Me.ToolTip_Post.SetToolTip(Me.dxfname1, "Programmname darf keine Leerzeichen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "und Sonderzeichen enthalten")
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(496, 245)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(122, 30)
        Me.OK.TabIndex = 34
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(496, 205)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 33
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.Location = New System.Drawing.Point(12, 79)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(164, 84)
        Me.Label8.TabIndex = 82
        Me.Label8.Text = "Programmname darf keine Leerzeichen und Sonderzeichen enthalten."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 19)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "Programmname:"
        '
        'ToolTip_Post
        '
        Me.ToolTip_Post.AutoPopDelay = 5000
        Me.ToolTip_Post.InitialDelay = 200
        Me.ToolTip_Post.IsBalloon = True
        Me.ToolTip_Post.ReshowDelay = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Grafik_Kommentar)
        Me.GroupBox1.Controls.Add(Me.SaegeBe)
        Me.GroupBox1.Controls.Add(Me.BandAuszug)
        Me.GroupBox1.Controls.Add(Me.PolygonzugBe)
        Me.GroupBox1.Controls.Add(Me.TaschenFr)
        Me.GroupBox1.Controls.Add(Me.TaschenHo)
        Me.GroupBox1.Controls.Add(Me.FraesBe)
        Me.GroupBox1.Controls.Add(Me.TaschenVe)
        Me.GroupBox1.Controls.Add(Me.BohrungVe)
        Me.GroupBox1.Controls.Add(Me.BohrungHo)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(203, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(415, 181)
        Me.GroupBox1.TabIndex = 83
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "In Block Zusammenfassen"
        Me.ToolTip_Post.SetToolTip(Me.GroupBox1, "In Block Zusammenfassen nur möglich" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mit der Option " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " >>> Neu mit Variable <<<")
        '
        'Grafik_Kommentar
        '
        Me.Grafik_Kommentar.AutoSize = True
        Me.Grafik_Kommentar.Location = New System.Drawing.Point(213, 147)
        Me.Grafik_Kommentar.Name = "Grafik_Kommentar"
        Me.Grafik_Kommentar.Size = New System.Drawing.Size(188, 23)
        Me.Grafik_Kommentar.TabIndex = 9
        Me.Grafik_Kommentar.Text = "Grafische Kommentare"
        Me.Grafik_Kommentar.UseVisualStyleBackColor = True
        '
        'SaegeBe
        '
        Me.SaegeBe.AutoSize = True
        Me.SaegeBe.Location = New System.Drawing.Point(6, 147)
        Me.SaegeBe.Name = "SaegeBe"
        Me.SaegeBe.Size = New System.Drawing.Size(146, 23)
        Me.SaegeBe.TabIndex = 8
        Me.SaegeBe.Text = "Sägebearbeitung"
        Me.SaegeBe.UseVisualStyleBackColor = True
        '
        'BandAuszug
        '
        Me.BandAuszug.AutoSize = True
        Me.BandAuszug.Location = New System.Drawing.Point(213, 118)
        Me.BandAuszug.Name = "BandAuszug"
        Me.BandAuszug.Size = New System.Drawing.Size(180, 23)
        Me.BandAuszug.TabIndex = 7
        Me.BandAuszug.Text = "Topfbänder, Auszüge"
        Me.BandAuszug.UseVisualStyleBackColor = True
        '
        'PolygonzugBe
        '
        Me.PolygonzugBe.AutoSize = True
        Me.PolygonzugBe.Location = New System.Drawing.Point(6, 118)
        Me.PolygonzugBe.Name = "PolygonzugBe"
        Me.PolygonzugBe.Size = New System.Drawing.Size(110, 23)
        Me.PolygonzugBe.TabIndex = 6
        Me.PolygonzugBe.Text = "Polygonzug"
        Me.PolygonzugBe.UseVisualStyleBackColor = True
        '
        'TaschenFr
        '
        Me.TaschenFr.AutoSize = True
        Me.TaschenFr.Location = New System.Drawing.Point(214, 89)
        Me.TaschenFr.Name = "TaschenFr"
        Me.TaschenFr.Size = New System.Drawing.Size(151, 23)
        Me.TaschenFr.TabIndex = 5
        Me.TaschenFr.Text = "Freiform Taschen"
        Me.TaschenFr.UseVisualStyleBackColor = True
        '
        'TaschenHo
        '
        Me.TaschenHo.AutoSize = True
        Me.TaschenHo.Location = New System.Drawing.Point(214, 60)
        Me.TaschenHo.Name = "TaschenHo"
        Me.TaschenHo.Size = New System.Drawing.Size(164, 23)
        Me.TaschenHo.TabIndex = 4
        Me.TaschenHo.Text = "horizontaleTaschen"
        Me.TaschenHo.UseVisualStyleBackColor = True
        '
        'FraesBe
        '
        Me.FraesBe.AutoSize = True
        Me.FraesBe.Location = New System.Drawing.Point(6, 89)
        Me.FraesBe.Name = "FraesBe"
        Me.FraesBe.Size = New System.Drawing.Size(158, 23)
        Me.FraesBe.TabIndex = 3
        Me.FraesBe.Text = "Fräsbearbeitungen"
        Me.FraesBe.UseVisualStyleBackColor = True
        '
        'TaschenVe
        '
        Me.TaschenVe.AutoSize = True
        Me.TaschenVe.Location = New System.Drawing.Point(214, 31)
        Me.TaschenVe.Name = "TaschenVe"
        Me.TaschenVe.Size = New System.Drawing.Size(150, 23)
        Me.TaschenVe.TabIndex = 2
        Me.TaschenVe.Text = "vertikale Taschen"
        Me.TaschenVe.UseVisualStyleBackColor = True
        '
        'BohrungVe
        '
        Me.BohrungVe.AutoSize = True
        Me.BohrungVe.Location = New System.Drawing.Point(6, 31)
        Me.BohrungVe.Name = "BohrungVe"
        Me.BohrungVe.Size = New System.Drawing.Size(169, 23)
        Me.BohrungVe.TabIndex = 1
        Me.BohrungVe.Text = "vertikale Bohrungen"
        Me.BohrungVe.UseVisualStyleBackColor = True
        '
        'BohrungHo
        '
        Me.BohrungHo.AutoSize = True
        Me.BohrungHo.Location = New System.Drawing.Point(6, 60)
        Me.BohrungHo.Name = "BohrungHo"
        Me.BohrungHo.Size = New System.Drawing.Size(188, 23)
        Me.BohrungHo.TabIndex = 0
        Me.BohrungHo.Text = "horizontale Bohrungen"
        Me.BohrungHo.UseVisualStyleBackColor = True
        '
        'Beschlag_einbetten
        '
        Me.Beschlag_einbetten.AutoSize = True
        Me.Beschlag_einbetten.Checked = True
        Me.Beschlag_einbetten.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Beschlag_einbetten.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Beschlag_einbetten.Location = New System.Drawing.Point(209, 249)
        Me.Beschlag_einbetten.Name = "Beschlag_einbetten"
        Me.Beschlag_einbetten.Size = New System.Drawing.Size(167, 23)
        Me.Beschlag_einbetten.TabIndex = 86
        Me.Beschlag_einbetten.Text = "Beschläge einbetten"
        Me.ToolTip_Post.SetToolTip(Me.Beschlag_einbetten, "Beschlagskomponenten werden" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "automatisch eingebettet")
        Me.Beschlag_einbetten.UseVisualStyleBackColor = True
        '
        'Waehlen
        '
        Me.Waehlen.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Waehlen.Location = New System.Drawing.Point(209, 205)
        Me.Waehlen.Name = "Waehlen"
        Me.Waehlen.Size = New System.Drawing.Size(95, 30)
        Me.Waehlen.TabIndex = 84
        Me.Waehlen.Text = "alle wählen"
        Me.Waehlen.UseVisualStyleBackColor = True
        '
        'Abwaehlen
        '
        Me.Abwaehlen.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abwaehlen.Location = New System.Drawing.Point(319, 205)
        Me.Abwaehlen.Name = "Abwaehlen"
        Me.Abwaehlen.Size = New System.Drawing.Size(95, 30)
        Me.Abwaehlen.TabIndex = 85
        Me.Abwaehlen.Text = "abwählen"
        Me.Abwaehlen.UseVisualStyleBackColor = True
        '
        'F_Post
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(630, 287)
        Me.ControlBox = False
        Me.Controls.Add(Me.Beschlag_einbetten)
        Me.Controls.Add(Me.Abwaehlen)
        Me.Controls.Add(Me.Waehlen)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.dxfname1)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Abbrechen)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Post"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Postprozessor"
        Me.TopMost = True
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Programm_hinzufügen As System.Windows.Forms.RadioButton
    Friend WithEvents Programm_Neu_variable As System.Windows.Forms.RadioButton
    Friend WithEvents Programm_Neu As System.Windows.Forms.RadioButton
    Friend WithEvents dxfname1 As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip_Post As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FraesBe As System.Windows.Forms.CheckBox
    Friend WithEvents TaschenVe As System.Windows.Forms.CheckBox
    Friend WithEvents BohrungVe As System.Windows.Forms.CheckBox
    Friend WithEvents BohrungHo As System.Windows.Forms.CheckBox
    Friend WithEvents SaegeBe As System.Windows.Forms.CheckBox
    Friend WithEvents BandAuszug As System.Windows.Forms.CheckBox
    Friend WithEvents PolygonzugBe As System.Windows.Forms.CheckBox
    Friend WithEvents TaschenFr As System.Windows.Forms.CheckBox
    Friend WithEvents TaschenHo As System.Windows.Forms.CheckBox
    Friend WithEvents Waehlen As System.Windows.Forms.Button
    Friend WithEvents Abwaehlen As System.Windows.Forms.Button
    Friend WithEvents Grafik_Kommentar As System.Windows.Forms.CheckBox
    Friend WithEvents Beschlag_einbetten As System.Windows.Forms.CheckBox
End Class
