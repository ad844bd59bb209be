<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Saege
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Saege))
        Me.Ändern = New System.Windows.Forms.Button()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.Nutbreite = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Abstand = New System.Windows.Forms.TextBox()
        Me.LabelAbstand = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Polylinie1 = New System.Windows.Forms.RadioButton()
        Me.Linie1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Mod2 = New System.Windows.Forms.RadioButton()
        Me.Mod1 = New System.Windows.Forms.RadioButton()
        Me.Mod0 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Rechts = New System.Windows.Forms.RadioButton()
        Me.Links = New System.Windows.Forms.RadioButton()
        Me.Mitte = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Vorritztiefe = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Nuttiefe = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Vorritzen = New System.Windows.Forms.GroupBox()
        Me.VorGegenlauf = New System.Windows.Forms.RadioButton()
        Me.VorGleichlauf = New System.Windows.Forms.RadioButton()
        Me.Schneiden = New System.Windows.Forms.GroupBox()
        Me.NutenGegenlauf = New System.Windows.Forms.RadioButton()
        Me.NutenGleichlauf = New System.Windows.Forms.RadioButton()
        Me.Zustellung = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Aggregat = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Vorschub = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ToolTip_Saege = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Vorritzen.SuspendLayout()
        Me.Schneiden.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ändern
        '
        Me.Ändern.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ändern.Location = New System.Drawing.Point(198, 208)
        Me.Ändern.Name = "Ändern"
        Me.Ändern.Size = New System.Drawing.Size(92, 30)
        Me.Ändern.TabIndex = 9
        Me.Ändern.Text = "Ändern"
        Me.Ändern.UseVisualStyleBackColor = True
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(394, 208)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(92, 30)
        Me.OK.TabIndex = 7
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(296, 208)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(92, 30)
        Me.Abbrechen.TabIndex = 8
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'Nutbreite
        '
        Me.Nutbreite.AccessibleDescription = ""
        Me.Nutbreite.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nutbreite.Location = New System.Drawing.Point(122, 16)
        Me.Nutbreite.Name = "Nutbreite"
        Me.Nutbreite.Size = New System.Drawing.Size(61, 27)
        Me.Nutbreite.TabIndex = 0
        Me.Nutbreite.Tag = ""
        Me.Nutbreite.Text = "4"
        Me.Nutbreite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(11, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 19)
        Me.Label5.TabIndex = 68
        Me.Label5.Text = "Nutbreite:"
        '
        'Abstand
        '
        Me.Abstand.Enabled = False
        Me.Abstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abstand.Location = New System.Drawing.Point(122, 49)
        Me.Abstand.Name = "Abstand"
        Me.Abstand.Size = New System.Drawing.Size(61, 27)
        Me.Abstand.TabIndex = 1
        Me.Abstand.Text = "0"
        Me.Abstand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelAbstand
        '
        Me.LabelAbstand.AutoSize = True
        Me.LabelAbstand.Enabled = False
        Me.LabelAbstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAbstand.Location = New System.Drawing.Point(11, 52)
        Me.LabelAbstand.Name = "LabelAbstand"
        Me.LabelAbstand.Size = New System.Drawing.Size(73, 19)
        Me.LabelAbstand.TabIndex = 67
        Me.LabelAbstand.Text = "Abstand:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Polylinie1)
        Me.GroupBox2.Controls.Add(Me.Linie1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 194)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(184, 44)
        Me.GroupBox2.TabIndex = 69
        Me.GroupBox2.TabStop = False
        '
        'Polylinie1
        '
        Me.Polylinie1.AutoSize = True
        Me.Polylinie1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Polylinie1.Location = New System.Drawing.Point(89, 9)
        Me.Polylinie1.Name = "Polylinie1"
        Me.Polylinie1.Size = New System.Drawing.Size(86, 23)
        Me.Polylinie1.TabIndex = 16
        Me.Polylinie1.Text = "Polylinie"
        Me.Polylinie1.UseVisualStyleBackColor = True
        '
        'Linie1
        '
        Me.Linie1.AutoSize = True
        Me.Linie1.Checked = True
        Me.Linie1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Linie1.Location = New System.Drawing.Point(6, 9)
        Me.Linie1.Name = "Linie1"
        Me.Linie1.Size = New System.Drawing.Size(60, 23)
        Me.Linie1.TabIndex = 17
        Me.Linie1.TabStop = True
        Me.Linie1.Text = "Linie"
        Me.Linie1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Mod2)
        Me.GroupBox1.Controls.Add(Me.Mod1)
        Me.GroupBox1.Controls.Add(Me.Mod0)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 147)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(184, 41)
        Me.GroupBox1.TabIndex = 75
        Me.GroupBox1.TabStop = False
        '
        'Mod2
        '
        Me.Mod2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Mod2.AutoSize = True
        Me.Mod2.Image = My.Resources.Resources.Nutdurch
        Me.Mod2.Location = New System.Drawing.Point(146, 6)
        Me.Mod2.Name = "Mod2"
        Me.Mod2.Size = New System.Drawing.Size(30, 30)
        Me.Mod2.TabIndex = 10
        Me.ToolTip_Saege.SetToolTip(Me.Mod2, "durchgehend schneiden ")
        Me.Mod2.UseVisualStyleBackColor = True
        '
        'Mod1
        '
        Me.Mod1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Mod1.AutoSize = True
        Me.Mod1.Checked = True
        Me.Mod1.Image = My.Resources.Resources.Nutaustritt
        Me.Mod1.Location = New System.Drawing.Point(111, 6)
        Me.Mod1.Name = "Mod1"
        Me.Mod1.Size = New System.Drawing.Size(30, 30)
        Me.Mod1.TabIndex = 9
        Me.Mod1.TabStop = True
        Me.ToolTip_Saege.SetToolTip(Me.Mod1, "programmierte Maß = Nutaustritt")
        Me.Mod1.UseVisualStyleBackColor = True
        '
        'Mod0
        '
        Me.Mod0.Appearance = System.Windows.Forms.Appearance.Button
        Me.Mod0.AutoSize = True
        Me.Mod0.Image = My.Resources.Resources.Nutgrund
        Me.Mod0.Location = New System.Drawing.Point(76, 6)
        Me.Mod0.Name = "Mod0"
        Me.Mod0.Size = New System.Drawing.Size(30, 30)
        Me.Mod0.TabIndex = 8
        Me.ToolTip_Saege.SetToolTip(Me.Mod0, "programmierte Maß = Nutgrund")
        Me.Mod0.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 19)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Modus:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Rechts)
        Me.GroupBox3.Controls.Add(Me.Links)
        Me.GroupBox3.Controls.Add(Me.Mitte)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 100)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(184, 41)
        Me.GroupBox3.TabIndex = 76
        Me.GroupBox3.TabStop = False
        '
        'Rechts
        '
        Me.Rechts.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rechts.AutoSize = True
        Me.Rechts.Image = My.Resources.Resources.KoRechts
        Me.Rechts.Location = New System.Drawing.Point(146, 6)
        Me.Rechts.Name = "Rechts"
        Me.Rechts.Size = New System.Drawing.Size(29, 29)
        Me.Rechts.TabIndex = 10
        Me.ToolTip_Saege.SetToolTip(Me.Rechts, "Radiuskorrektur rechts")
        Me.Rechts.UseVisualStyleBackColor = True
        '
        'Links
        '
        Me.Links.Appearance = System.Windows.Forms.Appearance.Button
        Me.Links.AutoSize = True
        Me.Links.Image = My.Resources.Resources.KoLinks
        Me.Links.Location = New System.Drawing.Point(111, 6)
        Me.Links.Name = "Links"
        Me.Links.Size = New System.Drawing.Size(29, 29)
        Me.Links.TabIndex = 9
        Me.ToolTip_Saege.SetToolTip(Me.Links, "Radiuskorrektur links")
        Me.Links.UseVisualStyleBackColor = True
        '
        'Mitte
        '
        Me.Mitte.Appearance = System.Windows.Forms.Appearance.Button
        Me.Mitte.AutoSize = True
        Me.Mitte.Checked = True
        Me.Mitte.Image = My.Resources.Resources.KoOhne
        Me.Mitte.Location = New System.Drawing.Point(76, 6)
        Me.Mitte.Name = "Mitte"
        Me.Mitte.Size = New System.Drawing.Size(29, 29)
        Me.Mitte.TabIndex = 8
        Me.Mitte.TabStop = True
        Me.ToolTip_Saege.SetToolTip(Me.Mitte, "Radiuskorrektur aus")
        Me.Mitte.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 19)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Seite:"
        '
        'Vorritztiefe
        '
        Me.Vorritztiefe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vorritztiefe.Location = New System.Drawing.Point(343, 16)
        Me.Vorritztiefe.Name = "Vorritztiefe"
        Me.Vorritztiefe.Size = New System.Drawing.Size(61, 27)
        Me.Vorritztiefe.TabIndex = 2
        Me.Vorritztiefe.Text = "0"
        Me.Vorritztiefe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(232, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 19)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "Vorritztiefe:"
        '
        'Nuttiefe
        '
        Me.Nuttiefe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nuttiefe.Location = New System.Drawing.Point(343, 49)
        Me.Nuttiefe.Name = "Nuttiefe"
        Me.Nuttiefe.Size = New System.Drawing.Size(61, 27)
        Me.Nuttiefe.TabIndex = 3
        Me.Nuttiefe.Text = "0"
        Me.Nuttiefe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(232, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 19)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "Nuttiefe:"
        '
        'Vorritzen
        '
        Me.Vorritzen.Controls.Add(Me.VorGegenlauf)
        Me.Vorritzen.Controls.Add(Me.VorGleichlauf)
        Me.Vorritzen.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vorritzen.Location = New System.Drawing.Point(422, 14)
        Me.Vorritzen.Name = "Vorritzen"
        Me.Vorritzen.Size = New System.Drawing.Size(66, 29)
        Me.Vorritzen.TabIndex = 81
        Me.Vorritzen.TabStop = False
        '
        'VorGegenlauf
        '
        Me.VorGegenlauf.Appearance = System.Windows.Forms.Appearance.Button
        Me.VorGegenlauf.AutoSize = True
        Me.VorGegenlauf.Image = My.Resources.Resources.SägeGegen
        Me.VorGegenlauf.Location = New System.Drawing.Point(35, 0)
        Me.VorGegenlauf.Name = "VorGegenlauf"
        Me.VorGegenlauf.Size = New System.Drawing.Size(30, 30)
        Me.VorGegenlauf.TabIndex = 10
        Me.ToolTip_Saege.SetToolTip(Me.VorGegenlauf, "Gegenlauf")
        Me.VorGegenlauf.UseVisualStyleBackColor = True
        '
        'VorGleichlauf
        '
        Me.VorGleichlauf.Appearance = System.Windows.Forms.Appearance.Button
        Me.VorGleichlauf.AutoSize = True
        Me.VorGleichlauf.Checked = True
        Me.VorGleichlauf.Image = My.Resources.Resources.SägeGleich
        Me.VorGleichlauf.Location = New System.Drawing.Point(0, 0)
        Me.VorGleichlauf.Name = "VorGleichlauf"
        Me.VorGleichlauf.Size = New System.Drawing.Size(30, 30)
        Me.VorGleichlauf.TabIndex = 9
        Me.VorGleichlauf.TabStop = True
        Me.ToolTip_Saege.SetToolTip(Me.VorGleichlauf, "Gleichlauf")
        Me.VorGleichlauf.UseVisualStyleBackColor = True
        '
        'Schneiden
        '
        Me.Schneiden.Controls.Add(Me.NutenGegenlauf)
        Me.Schneiden.Controls.Add(Me.NutenGleichlauf)
        Me.Schneiden.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Schneiden.Location = New System.Drawing.Point(421, 47)
        Me.Schneiden.Name = "Schneiden"
        Me.Schneiden.Size = New System.Drawing.Size(66, 29)
        Me.Schneiden.TabIndex = 82
        Me.Schneiden.TabStop = False
        '
        'NutenGegenlauf
        '
        Me.NutenGegenlauf.Appearance = System.Windows.Forms.Appearance.Button
        Me.NutenGegenlauf.AutoSize = True
        Me.NutenGegenlauf.Image = My.Resources.Resources.SägeGegen
        Me.NutenGegenlauf.Location = New System.Drawing.Point(35, 0)
        Me.NutenGegenlauf.Name = "NutenGegenlauf"
        Me.NutenGegenlauf.Size = New System.Drawing.Size(30, 30)
        Me.NutenGegenlauf.TabIndex = 10
        Me.ToolTip_Saege.SetToolTip(Me.NutenGegenlauf, "Gegenlauf")
        Me.NutenGegenlauf.UseVisualStyleBackColor = True
        '
        'NutenGleichlauf
        '
        Me.NutenGleichlauf.Appearance = System.Windows.Forms.Appearance.Button
        Me.NutenGleichlauf.AutoSize = True
        Me.NutenGleichlauf.Checked = True
        Me.NutenGleichlauf.Image = My.Resources.Resources.SägeGleich
        Me.NutenGleichlauf.Location = New System.Drawing.Point(0, 0)
        Me.NutenGleichlauf.Name = "NutenGleichlauf"
        Me.NutenGleichlauf.Size = New System.Drawing.Size(30, 30)
        Me.NutenGleichlauf.TabIndex = 9
        Me.NutenGleichlauf.TabStop = True
        Me.ToolTip_Saege.SetToolTip(Me.NutenGleichlauf, "Gleichlauf")
        Me.NutenGleichlauf.UseVisualStyleBackColor = True
        '
        'Zustellung
        '
        Me.Zustellung.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zustellung.Location = New System.Drawing.Point(343, 103)
        Me.Zustellung.Name = "Zustellung"
        Me.Zustellung.Size = New System.Drawing.Size(61, 27)
        Me.Zustellung.TabIndex = 4
        Me.Zustellung.Text = "80"
        Me.Zustellung.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(232, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 19)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "Zustell. (%):"
        '
        'Aggregat
        '
        Me.Aggregat.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aggregat.Location = New System.Drawing.Point(343, 136)
        Me.Aggregat.Name = "Aggregat"
        Me.Aggregat.Size = New System.Drawing.Size(61, 27)
        Me.Aggregat.TabIndex = 5
        Me.Aggregat.Text = "40"
        Me.Aggregat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip_Saege.SetToolTip(Me.Aggregat, "40 X-Richtung " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "41 Y-Richtung " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "401 C-Richtung")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(232, 139)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 19)
        Me.Label7.TabIndex = 85
        Me.Label7.Text = "Aggregat:"
        '
        'Vorschub
        '
        Me.Vorschub.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vorschub.Location = New System.Drawing.Point(343, 169)
        Me.Vorschub.Name = "Vorschub"
        Me.Vorschub.Size = New System.Drawing.Size(61, 27)
        Me.Vorschub.TabIndex = 6
        Me.Vorschub.Text = "5"
        Me.Vorschub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(232, 172)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 19)
        Me.Label8.TabIndex = 88
        Me.Label8.Text = "Vorschub:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(9, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(504, 280)
        Me.TabControl1.TabIndex = 89
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.Nutbreite)
        Me.TabPage1.Controls.Add(Me.Vorschub)
        Me.TabPage1.Controls.Add(Me.Abbrechen)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.OK)
        Me.TabPage1.Controls.Add(Me.Zustellung)
        Me.TabPage1.Controls.Add(Me.Ändern)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.LabelAbstand)
        Me.TabPage1.Controls.Add(Me.Aggregat)
        Me.TabPage1.Controls.Add(Me.Abstand)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Schneiden)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Vorritzen)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Vorritztiefe)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Nuttiefe)
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(496, 248)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Nuten"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(496, 248)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Hilfe"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(3, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(487, 242)
        Me.Label9.TabIndex = 83
        Me.Label9.Text = resources.GetString("Label9.Text")
        '
        'ToolTip_Saege
        '
        Me.ToolTip_Saege.AutoPopDelay = 5000
        Me.ToolTip_Saege.InitialDelay = 200
        Me.ToolTip_Saege.IsBalloon = True
        Me.ToolTip_Saege.ReshowDelay = 10
        '
        'F_Saege
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(522, 300)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Saege"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nuten in X, Y und C Richtung"
        Me.TopMost = True
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Vorritzen.ResumeLayout(False)
        Me.Vorritzen.PerformLayout()
        Me.Schneiden.ResumeLayout(False)
        Me.Schneiden.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Ändern As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents Nutbreite As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Abstand As System.Windows.Forms.TextBox
    Friend WithEvents LabelAbstand As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Polylinie1 As System.Windows.Forms.RadioButton
    Friend WithEvents Linie1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Mod2 As System.Windows.Forms.RadioButton
    Friend WithEvents Mod1 As System.Windows.Forms.RadioButton
    Friend WithEvents Mod0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Rechts As System.Windows.Forms.RadioButton
    Friend WithEvents Links As System.Windows.Forms.RadioButton
    Friend WithEvents Mitte As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Vorritztiefe As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Nuttiefe As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Vorritzen As System.Windows.Forms.GroupBox
    Friend WithEvents VorGegenlauf As System.Windows.Forms.RadioButton
    Friend WithEvents VorGleichlauf As System.Windows.Forms.RadioButton
    Friend WithEvents Schneiden As System.Windows.Forms.GroupBox
    Friend WithEvents NutenGegenlauf As System.Windows.Forms.RadioButton
    Friend WithEvents NutenGleichlauf As System.Windows.Forms.RadioButton
    Friend WithEvents Zustellung As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Aggregat As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Vorschub As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ToolTip_Saege As System.Windows.Forms.ToolTip
End Class
