<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Kontur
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Kontur))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.WZAuswahl = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Rechts = New System.Windows.Forms.RadioButton()
        Me.Links = New System.Windows.Forms.RadioButton()
        Me.Mitte = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TanAbfahren = New System.Windows.Forms.RadioButton()
        Me.ObenAbfahren = New System.Windows.Forms.RadioButton()
        Me.SeiAbfahren = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TanAnfahren = New System.Windows.Forms.RadioButton()
        Me.SeiAnfahren = New System.Windows.Forms.RadioButton()
        Me.ObenAnfahren = New System.Windows.Forms.RadioButton()
        Me.CNCStufen = New System.Windows.Forms.CheckBox()
        Me.CNCFliegend = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CNCZStart = New System.Windows.Forms.TextBox()
        Me.CNCZAchse = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Kreis = New System.Windows.Forms.RadioButton()
        Me.Ellipse = New System.Windows.Forms.RadioButton()
        Me.Umgrenzung = New System.Windows.Forms.RadioButton()
        Me.dpolylinie1 = New System.Windows.Forms.RadioButton()
        Me.Polylinie1 = New System.Windows.Forms.RadioButton()
        Me.Spline1 = New System.Windows.Forms.RadioButton()
        Me.Ändern = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CNCZustellungen = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CNCVorschub = New System.Windows.Forms.TextBox()
        Me.Werkzeug_Variable = New System.Windows.Forms.Label()
        Me.WerkzeugKontur = New System.Windows.Forms.TextBox()
        Me.CNCAbstand = New System.Windows.Forms.TextBox()
        Me.LabelAbstand = New System.Windows.Forms.Label()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolTip_Kontur = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(488, 409)
        Me.TabControl1.TabIndex = 48
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.WZAuswahl)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.CNCStufen)
        Me.TabPage1.Controls.Add(Me.CNCFliegend)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.CNCZStart)
        Me.TabPage1.Controls.Add(Me.CNCZAchse)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Ändern)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.CNCZustellungen)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.CNCVorschub)
        Me.TabPage1.Controls.Add(Me.Werkzeug_Variable)
        Me.TabPage1.Controls.Add(Me.WerkzeugKontur)
        Me.TabPage1.Controls.Add(Me.CNCAbstand)
        Me.TabPage1.Controls.Add(Me.LabelAbstand)
        Me.TabPage1.Controls.Add(Me.OK)
        Me.TabPage1.Controls.Add(Me.Abbrechen)
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(480, 377)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Fräsen Kontur"
        '
        'WZAuswahl
        '
        Me.WZAuswahl.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.WZAuswahl.Location = New System.Drawing.Point(441, 196)
        Me.WZAuswahl.Name = "WZAuswahl"
        Me.WZAuswahl.Size = New System.Drawing.Size(33, 30)
        Me.WZAuswahl.TabIndex = 67
        Me.WZAuswahl.TabStop = False
        Me.WZAuswahl.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Rechts)
        Me.GroupBox5.Controls.Add(Me.Links)
        Me.GroupBox5.Controls.Add(Me.Mitte)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(9, 140)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(204, 44)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        '
        'Rechts
        '
        Me.Rechts.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rechts.AutoSize = True
        Me.Rechts.Checked = True
        Me.Rechts.Image = My.Resources.Resources.KoRechts
        Me.Rechts.Location = New System.Drawing.Point(164, 9)
        Me.Rechts.Name = "Rechts"
        Me.Rechts.Size = New System.Drawing.Size(29, 29)
        Me.Rechts.TabIndex = 10
        Me.Rechts.TabStop = True
        Me.ToolTip_Kontur.SetToolTip(Me.Rechts, "Radiuskorrektur rechts")
        Me.Rechts.UseVisualStyleBackColor = True
        '
        'Links
        '
        Me.Links.Appearance = System.Windows.Forms.Appearance.Button
        Me.Links.AutoSize = True
        Me.Links.Image = My.Resources.Resources.KoLinks
        Me.Links.Location = New System.Drawing.Point(129, 9)
        Me.Links.Name = "Links"
        Me.Links.Size = New System.Drawing.Size(29, 29)
        Me.Links.TabIndex = 9
        Me.ToolTip_Kontur.SetToolTip(Me.Links, "Radiuskorrektur links")
        Me.Links.UseVisualStyleBackColor = True
        '
        'Mitte
        '
        Me.Mitte.Appearance = System.Windows.Forms.Appearance.Button
        Me.Mitte.AutoSize = True
        Me.Mitte.Image = My.Resources.Resources.KoOhne
        Me.Mitte.Location = New System.Drawing.Point(94, 9)
        Me.Mitte.Name = "Mitte"
        Me.Mitte.Size = New System.Drawing.Size(29, 29)
        Me.Mitte.TabIndex = 8
        Me.ToolTip_Kontur.SetToolTip(Me.Mitte, "Radiuskorrektur aus")
        Me.Mitte.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 19)
        Me.Label8.TabIndex = 74
        Me.Label8.Text = "Seite:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.TanAbfahren)
        Me.GroupBox4.Controls.Add(Me.ObenAbfahren)
        Me.GroupBox4.Controls.Add(Me.SeiAbfahren)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(9, 190)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(204, 44)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 19)
        Me.Label9.TabIndex = 75
        Me.Label9.Text = "Abfahren:"
        '
        'TanAbfahren
        '
        Me.TanAbfahren.Appearance = System.Windows.Forms.Appearance.Button
        Me.TanAbfahren.AutoSize = True
        Me.TanAbfahren.Image = My.Resources.Resources.TanAb
        Me.TanAbfahren.Location = New System.Drawing.Point(94, 9)
        Me.TanAbfahren.Name = "TanAbfahren"
        Me.TanAbfahren.Size = New System.Drawing.Size(29, 29)
        Me.TanAbfahren.TabIndex = 12
        Me.ToolTip_Kontur.SetToolTip(Me.TanAbfahren, "tangential")
        Me.TanAbfahren.UseVisualStyleBackColor = True
        '
        'ObenAbfahren
        '
        Me.ObenAbfahren.Appearance = System.Windows.Forms.Appearance.Button
        Me.ObenAbfahren.AutoSize = True
        Me.ObenAbfahren.Checked = True
        Me.ObenAbfahren.Image = My.Resources.Resources.ObAb
        Me.ObenAbfahren.Location = New System.Drawing.Point(164, 9)
        Me.ObenAbfahren.Name = "ObenAbfahren"
        Me.ObenAbfahren.Size = New System.Drawing.Size(29, 29)
        Me.ObenAbfahren.TabIndex = 14
        Me.ObenAbfahren.TabStop = True
        Me.ToolTip_Kontur.SetToolTip(Me.ObenAbfahren, "von oben")
        Me.ObenAbfahren.UseVisualStyleBackColor = True
        '
        'SeiAbfahren
        '
        Me.SeiAbfahren.Appearance = System.Windows.Forms.Appearance.Button
        Me.SeiAbfahren.AutoSize = True
        Me.SeiAbfahren.Image = My.Resources.Resources.SeiAb
        Me.SeiAbfahren.Location = New System.Drawing.Point(129, 9)
        Me.SeiAbfahren.Name = "SeiAbfahren"
        Me.SeiAbfahren.Size = New System.Drawing.Size(29, 29)
        Me.SeiAbfahren.TabIndex = 13
        Me.ToolTip_Kontur.SetToolTip(Me.SeiAbfahren, "von der Seite")
        Me.SeiAbfahren.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.TanAnfahren)
        Me.GroupBox3.Controls.Add(Me.SeiAnfahren)
        Me.GroupBox3.Controls.Add(Me.ObenAnfahren)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(9, 89)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(204, 45)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 19)
        Me.Label7.TabIndex = 73
        Me.Label7.Text = "Anfahren:"
        '
        'TanAnfahren
        '
        Me.TanAnfahren.Appearance = System.Windows.Forms.Appearance.Button
        Me.TanAnfahren.AutoSize = True
        Me.TanAnfahren.Image = My.Resources.Resources.TanAn
        Me.TanAnfahren.Location = New System.Drawing.Point(94, 9)
        Me.TanAnfahren.Name = "TanAnfahren"
        Me.TanAnfahren.Size = New System.Drawing.Size(29, 29)
        Me.TanAnfahren.TabIndex = 4
        Me.ToolTip_Kontur.SetToolTip(Me.TanAnfahren, "tangential")
        Me.TanAnfahren.UseVisualStyleBackColor = True
        '
        'SeiAnfahren
        '
        Me.SeiAnfahren.Appearance = System.Windows.Forms.Appearance.Button
        Me.SeiAnfahren.AutoSize = True
        Me.SeiAnfahren.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeiAnfahren.Image = My.Resources.Resources.SeiAn
        Me.SeiAnfahren.Location = New System.Drawing.Point(129, 9)
        Me.SeiAnfahren.Name = "SeiAnfahren"
        Me.SeiAnfahren.Size = New System.Drawing.Size(29, 29)
        Me.SeiAnfahren.TabIndex = 5
        Me.ToolTip_Kontur.SetToolTip(Me.SeiAnfahren, "von der Seite")
        Me.SeiAnfahren.UseVisualStyleBackColor = True
        '
        'ObenAnfahren
        '
        Me.ObenAnfahren.Appearance = System.Windows.Forms.Appearance.Button
        Me.ObenAnfahren.AutoSize = True
        Me.ObenAnfahren.Checked = True
        Me.ObenAnfahren.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObenAnfahren.Image = My.Resources.Resources.ObAn
        Me.ObenAnfahren.Location = New System.Drawing.Point(164, 9)
        Me.ObenAnfahren.Name = "ObenAnfahren"
        Me.ObenAnfahren.Size = New System.Drawing.Size(29, 29)
        Me.ObenAnfahren.TabIndex = 6
        Me.ObenAnfahren.TabStop = True
        Me.ToolTip_Kontur.SetToolTip(Me.ObenAnfahren, "von oben")
        Me.ObenAnfahren.UseVisualStyleBackColor = True
        '
        'CNCStufen
        '
        Me.CNCStufen.AutoSize = True
        Me.CNCStufen.Location = New System.Drawing.Point(16, 48)
        Me.CNCStufen.Name = "CNCStufen"
        Me.CNCStufen.Size = New System.Drawing.Size(163, 23)
        Me.CNCStufen.TabIndex = 2
        Me.CNCStufen.Text = "Stufenweise Fräsen"
        Me.ToolTip_Kontur.SetToolTip(Me.CNCStufen, """Vorsicht bei der Verwendung""")
        Me.CNCStufen.UseVisualStyleBackColor = True
        '
        'CNCFliegend
        '
        Me.CNCFliegend.AutoSize = True
        Me.CNCFliegend.Location = New System.Drawing.Point(16, 19)
        Me.CNCFliegend.Name = "CNCFliegend"
        Me.CNCFliegend.Size = New System.Drawing.Size(168, 23)
        Me.CNCFliegend.TabIndex = 1
        Me.CNCFliegend.Text = "Fliegend eintauchen"
        Me.CNCFliegend.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Enabled = False
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(265, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 19)
        Me.Label6.TabIndex = 66
        Me.Label6.Text = "Z-Start:"
        '
        'CNCZStart
        '
        Me.CNCZStart.Enabled = False
        Me.CNCZStart.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNCZStart.Location = New System.Drawing.Point(374, 50)
        Me.CNCZStart.Name = "CNCZStart"
        Me.CNCZStart.Size = New System.Drawing.Size(61, 27)
        Me.CNCZStart.TabIndex = 23
        Me.CNCZStart.Text = "40"
        Me.CNCZStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CNCZAchse
        '
        Me.CNCZAchse.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNCZAchse.Location = New System.Drawing.Point(374, 133)
        Me.CNCZAchse.Name = "CNCZAchse"
        Me.CNCZAchse.Size = New System.Drawing.Size(61, 27)
        Me.CNCZAchse.TabIndex = 25
        Me.CNCZAchse.Text = "0"
        Me.CNCZAchse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip_Kontur.SetToolTip(Me.CNCZAchse, "Z 0 = Werkstückunterkante" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bzw.  Saugeroberkante")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(263, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 19)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Z-Maß:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Kreis)
        Me.GroupBox2.Controls.Add(Me.Ellipse)
        Me.GroupBox2.Controls.Add(Me.Umgrenzung)
        Me.GroupBox2.Controls.Add(Me.dpolylinie1)
        Me.GroupBox2.Controls.Add(Me.Polylinie1)
        Me.GroupBox2.Controls.Add(Me.Spline1)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 253)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(276, 114)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Fräselemente"
        '
        'Kreis
        '
        Me.Kreis.AutoSize = True
        Me.Kreis.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kreis.Location = New System.Drawing.Point(129, 84)
        Me.Kreis.Name = "Kreis"
        Me.Kreis.Size = New System.Drawing.Size(61, 23)
        Me.Kreis.TabIndex = 21
        Me.Kreis.Text = "Kreis"
        Me.Kreis.UseVisualStyleBackColor = True
        '
        'Ellipse
        '
        Me.Ellipse.AutoSize = True
        Me.Ellipse.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ellipse.Location = New System.Drawing.Point(129, 55)
        Me.Ellipse.Name = "Ellipse"
        Me.Ellipse.Size = New System.Drawing.Size(72, 23)
        Me.Ellipse.TabIndex = 20
        Me.Ellipse.Text = "Ellipse"
        Me.Ellipse.UseVisualStyleBackColor = True
        '
        'Umgrenzung
        '
        Me.Umgrenzung.AutoSize = True
        Me.Umgrenzung.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Umgrenzung.Location = New System.Drawing.Point(129, 26)
        Me.Umgrenzung.Name = "Umgrenzung"
        Me.Umgrenzung.Size = New System.Drawing.Size(118, 23)
        Me.Umgrenzung.TabIndex = 19
        Me.Umgrenzung.Text = "Umgrenzung"
        Me.Umgrenzung.UseVisualStyleBackColor = True
        '
        'dpolylinie1
        '
        Me.dpolylinie1.AutoSize = True
        Me.dpolylinie1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dpolylinie1.Location = New System.Drawing.Point(6, 84)
        Me.dpolylinie1.Name = "dpolylinie1"
        Me.dpolylinie1.Size = New System.Drawing.Size(109, 23)
        Me.dpolylinie1.TabIndex = 18
        Me.dpolylinie1.Text = "3d Polylinie"
        Me.dpolylinie1.UseVisualStyleBackColor = True
        '
        'Polylinie1
        '
        Me.Polylinie1.AutoSize = True
        Me.Polylinie1.Checked = True
        Me.Polylinie1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Polylinie1.Location = New System.Drawing.Point(6, 26)
        Me.Polylinie1.Name = "Polylinie1"
        Me.Polylinie1.Size = New System.Drawing.Size(86, 23)
        Me.Polylinie1.TabIndex = 16
        Me.Polylinie1.TabStop = True
        Me.Polylinie1.Text = "Polylinie"
        Me.Polylinie1.UseVisualStyleBackColor = True
        '
        'Spline1
        '
        Me.Spline1.AutoSize = True
        Me.Spline1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spline1.Location = New System.Drawing.Point(6, 55)
        Me.Spline1.Name = "Spline1"
        Me.Spline1.Size = New System.Drawing.Size(70, 23)
        Me.Spline1.TabIndex = 17
        Me.Spline1.Text = "Spline"
        Me.Spline1.UseVisualStyleBackColor = True
        '
        'Ändern
        '
        Me.Ändern.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ändern.Location = New System.Drawing.Point(313, 263)
        Me.Ändern.Name = "Ändern"
        Me.Ändern.Size = New System.Drawing.Size(122, 30)
        Me.Ändern.TabIndex = 28
        Me.Ändern.Text = "Ändern"
        Me.Ändern.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Enabled = False
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(265, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 38)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "Anzahl der" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zustellungen:"
        '
        'CNCZustellungen
        '
        Me.CNCZustellungen.Enabled = False
        Me.CNCZustellungen.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNCZustellungen.Location = New System.Drawing.Point(374, 17)
        Me.CNCZustellungen.Name = "CNCZustellungen"
        Me.CNCZustellungen.Size = New System.Drawing.Size(61, 27)
        Me.CNCZustellungen.TabIndex = 22
        Me.CNCZustellungen.Text = "0"
        Me.CNCZustellungen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(263, 169)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 19)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "Vorschub:"
        '
        'CNCVorschub
        '
        Me.CNCVorschub.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNCVorschub.Location = New System.Drawing.Point(374, 166)
        Me.CNCVorschub.Name = "CNCVorschub"
        Me.CNCVorschub.Size = New System.Drawing.Size(61, 27)
        Me.CNCVorschub.TabIndex = 26
        Me.CNCVorschub.Text = "5"
        Me.CNCVorschub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Werkzeug_Variable
        '
        Me.Werkzeug_Variable.AutoSize = True
        Me.Werkzeug_Variable.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Werkzeug_Variable.Location = New System.Drawing.Point(263, 204)
        Me.Werkzeug_Variable.Name = "Werkzeug_Variable"
        Me.Werkzeug_Variable.Size = New System.Drawing.Size(84, 19)
        Me.Werkzeug_Variable.TabIndex = 58
        Me.Werkzeug_Variable.Text = "Werkzeug:"
        Me.ToolTip_Kontur.SetToolTip(Me.Werkzeug_Variable, "bei Klick kann Werkzeugvariable " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "gewählt werden")
        '
        'WerkzeugKontur
        '
        Me.WerkzeugKontur.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WerkzeugKontur.Location = New System.Drawing.Point(374, 199)
        Me.WerkzeugKontur.Name = "WerkzeugKontur"
        Me.WerkzeugKontur.Size = New System.Drawing.Size(61, 27)
        Me.WerkzeugKontur.TabIndex = 27
        Me.WerkzeugKontur.Text = "0"
        Me.WerkzeugKontur.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CNCAbstand
        '
        Me.CNCAbstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNCAbstand.Location = New System.Drawing.Point(374, 100)
        Me.CNCAbstand.Name = "CNCAbstand"
        Me.CNCAbstand.Size = New System.Drawing.Size(61, 27)
        Me.CNCAbstand.TabIndex = 24
        Me.CNCAbstand.Text = "0"
        Me.CNCAbstand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip_Kontur.SetToolTip(Me.CNCAbstand, "Abstand von der Kontur" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minuswerte bis max. kleiner als 1" &
        "/2 Fräserdurchmesser")
        '
        'LabelAbstand
        '
        Me.LabelAbstand.AutoSize = True
        Me.LabelAbstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAbstand.Location = New System.Drawing.Point(263, 103)
        Me.LabelAbstand.Name = "LabelAbstand"
        Me.LabelAbstand.Size = New System.Drawing.Size(73, 19)
        Me.LabelAbstand.TabIndex = 59
        Me.LabelAbstand.Text = "Abstand:"
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(313, 337)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(122, 30)
        Me.OK.TabIndex = 30
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(313, 299)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 29
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(480, 377)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Hilfe"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(441, 361)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'ToolTip_Kontur
        '
        Me.ToolTip_Kontur.AutoPopDelay = 5000
        Me.ToolTip_Kontur.InitialDelay = 200
        Me.ToolTip_Kontur.IsBalloon = True
        Me.ToolTip_Kontur.ReshowDelay = 10
        '
        'F_Kontur
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(510, 430)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "F_Kontur"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kontur fräsen"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Spline1 As System.Windows.Forms.RadioButton
    Friend WithEvents Polylinie1 As System.Windows.Forms.RadioButton
    Friend WithEvents Ändern As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CNCZustellungen As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CNCVorschub As System.Windows.Forms.TextBox
    Friend WithEvents Werkzeug_Variable As System.Windows.Forms.Label
    Friend WithEvents WerkzeugKontur As System.Windows.Forms.TextBox
    Friend WithEvents CNCAbstand As System.Windows.Forms.TextBox
    Friend WithEvents LabelAbstand As System.Windows.Forms.Label
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CNCStufen As System.Windows.Forms.CheckBox
    Friend WithEvents CNCFliegend As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CNCZStart As System.Windows.Forms.TextBox
    Friend WithEvents CNCZAchse As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Kreis As System.Windows.Forms.RadioButton
    Friend WithEvents Ellipse As System.Windows.Forms.RadioButton
    Friend WithEvents Umgrenzung As System.Windows.Forms.RadioButton
    Friend WithEvents dpolylinie1 As System.Windows.Forms.RadioButton
    Friend WithEvents TanAnfahren As System.Windows.Forms.RadioButton
    Friend WithEvents SeiAnfahren As System.Windows.Forms.RadioButton
    Friend WithEvents ObenAnfahren As System.Windows.Forms.RadioButton
    Friend WithEvents TanAbfahren As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SeiAbfahren As System.Windows.Forms.RadioButton
    Friend WithEvents ObenAbfahren As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Mitte As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Links As System.Windows.Forms.RadioButton
    Friend WithEvents Rechts As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip_Kontur As System.Windows.Forms.ToolTip
    Friend WithEvents WZAuswahl As System.Windows.Forms.Button
End Class
