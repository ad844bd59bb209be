<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Zargen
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
        Me.st1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RohteilZ = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RohteilY = New System.Windows.Forms.TextBox()
        Me.RohteilX = New System.Windows.Forms.TextBox()
        Me.Werkstück = New System.Windows.Forms.GroupBox()
        Me.DickeMessen = New System.Windows.Forms.Button()
        Me.BreiteMessen = New System.Windows.Forms.Button()
        Me.LaengeMessen = New System.Windows.Forms.Button()
        Me.Breite = New System.Windows.Forms.TextBox()
        Me.Laenge = New System.Windows.Forms.TextBox()
        Me.Dicke = New System.Windows.Forms.TextBox()
        Me.Länge = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.X_Minus = New System.Windows.Forms.CheckBox()
        Me.Y_Minus = New System.Windows.Forms.CheckBox()
        Me.X_Plus = New System.Windows.Forms.CheckBox()
        Me.Y_Plus = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ZapfenLaengeMessen = New System.Windows.Forms.Button()
        Me.ZapfenDickeMessen = New System.Windows.Forms.Button()
        Me.ZapfenBreiteMessen = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Anfahrradius = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pa1 = New System.Windows.Forms.TextBox()
        Me.zl1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.wz1 = New System.Windows.Forms.TextBox()
        Me.zr1 = New System.Windows.Forms.TextBox()
        Me.zd1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.zb1 = New System.Windows.Forms.TextBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.ToolTip_Zarge = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.Werkstück.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'st1
        '
        Me.st1.AutoSize = True
        Me.st1.Checked = True
        Me.st1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.st1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.st1.Location = New System.Drawing.Point(124, 235)
        Me.st1.Name = "st1"
        Me.st1.Size = New System.Drawing.Size(73, 23)
        Me.st1.TabIndex = 20
        Me.st1.Text = "Stufen"
        Me.st1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RohteilZ)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.RohteilY)
        Me.GroupBox1.Controls.Add(Me.RohteilX)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(234, 11)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(197, 139)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Versatzmaße"
        '
        'RohteilZ
        '
        Me.RohteilZ.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RohteilZ.Location = New System.Drawing.Point(124, 97)
        Me.RohteilZ.Margin = New System.Windows.Forms.Padding(4)
        Me.RohteilZ.Name = "RohteilZ"
        Me.RohteilZ.Size = New System.Drawing.Size(65, 27)
        Me.RohteilZ.TabIndex = 7
        Me.RohteilZ.Text = "0"
        Me.RohteilZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(14, 100)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 19)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Rohteil in Z:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 65)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 19)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Rohteil in Y:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 30)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 19)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Rohteil in X:"
        '
        'RohteilY
        '
        Me.RohteilY.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RohteilY.Location = New System.Drawing.Point(124, 62)
        Me.RohteilY.Margin = New System.Windows.Forms.Padding(4)
        Me.RohteilY.Name = "RohteilY"
        Me.RohteilY.Size = New System.Drawing.Size(65, 27)
        Me.RohteilY.TabIndex = 6
        Me.RohteilY.Text = "0"
        Me.RohteilY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RohteilX
        '
        Me.RohteilX.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RohteilX.Location = New System.Drawing.Point(124, 27)
        Me.RohteilX.Margin = New System.Windows.Forms.Padding(4)
        Me.RohteilX.Name = "RohteilX"
        Me.RohteilX.Size = New System.Drawing.Size(65, 27)
        Me.RohteilX.TabIndex = 5
        Me.RohteilX.Text = "0"
        Me.RohteilX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Werkstück
        '
        Me.Werkstück.BackColor = System.Drawing.SystemColors.Control
        Me.Werkstück.Controls.Add(Me.DickeMessen)
        Me.Werkstück.Controls.Add(Me.BreiteMessen)
        Me.Werkstück.Controls.Add(Me.LaengeMessen)
        Me.Werkstück.Controls.Add(Me.Breite)
        Me.Werkstück.Controls.Add(Me.Laenge)
        Me.Werkstück.Controls.Add(Me.Dicke)
        Me.Werkstück.Controls.Add(Me.Länge)
        Me.Werkstück.Controls.Add(Me.Label1)
        Me.Werkstück.Controls.Add(Me.Label2)
        Me.Werkstück.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Werkstück.Location = New System.Drawing.Point(12, 12)
        Me.Werkstück.Name = "Werkstück"
        Me.Werkstück.Size = New System.Drawing.Size(215, 138)
        Me.Werkstück.TabIndex = 0
        Me.Werkstück.TabStop = False
        Me.Werkstück.Text = "Zargen - Maße"
        '
        'DickeMessen
        '
        Me.DickeMessen.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.DickeMessen.Location = New System.Drawing.Point(179, 94)
        Me.DickeMessen.Name = "DickeMessen"
        Me.DickeMessen.Size = New System.Drawing.Size(33, 30)
        Me.DickeMessen.TabIndex = 23
        Me.DickeMessen.TabStop = False
        Me.DickeMessen.UseVisualStyleBackColor = True
        '
        'BreiteMessen
        '
        Me.BreiteMessen.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.BreiteMessen.Location = New System.Drawing.Point(179, 59)
        Me.BreiteMessen.Name = "BreiteMessen"
        Me.BreiteMessen.Size = New System.Drawing.Size(33, 30)
        Me.BreiteMessen.TabIndex = 23
        Me.BreiteMessen.TabStop = False
        Me.BreiteMessen.UseVisualStyleBackColor = True
        '
        'LaengeMessen
        '
        Me.LaengeMessen.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.LaengeMessen.Location = New System.Drawing.Point(179, 24)
        Me.LaengeMessen.Name = "LaengeMessen"
        Me.LaengeMessen.Size = New System.Drawing.Size(33, 30)
        Me.LaengeMessen.TabIndex = 23
        Me.LaengeMessen.TabStop = False
        Me.LaengeMessen.UseVisualStyleBackColor = True
        '
        'Breite
        '
        Me.Breite.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Breite.Location = New System.Drawing.Point(88, 61)
        Me.Breite.Name = "Breite"
        Me.Breite.Size = New System.Drawing.Size(85, 27)
        Me.Breite.TabIndex = 2
        Me.Breite.Text = "0"
        Me.Breite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Laenge
        '
        Me.Laenge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Laenge.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Laenge.Location = New System.Drawing.Point(88, 26)
        Me.Laenge.Name = "Laenge"
        Me.Laenge.Size = New System.Drawing.Size(85, 27)
        Me.Laenge.TabIndex = 1
        Me.Laenge.Text = "0"
        Me.Laenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dicke
        '
        Me.Dicke.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dicke.Location = New System.Drawing.Point(88, 96)
        Me.Dicke.Name = "Dicke"
        Me.Dicke.Size = New System.Drawing.Size(85, 27)
        Me.Dicke.TabIndex = 3
        Me.Dicke.Text = "19"
        Me.Dicke.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Länge
        '
        Me.Länge.AutoSize = True
        Me.Länge.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Länge.Location = New System.Drawing.Point(10, 29)
        Me.Länge.Name = "Länge"
        Me.Länge.Size = New System.Drawing.Size(57, 19)
        Me.Länge.TabIndex = 10
        Me.Länge.Text = "Länge:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 19)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Breite:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 19)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Dicke:"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.Location = New System.Drawing.Point(12, 188)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(147, 88)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Hinweis:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Länge = X-Achse" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Breite = Y-Achse" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dicke " & _
    " = Z-Achse"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.X_Minus)
        Me.GroupBox2.Controls.Add(Me.Y_Minus)
        Me.GroupBox2.Controls.Add(Me.X_Plus)
        Me.GroupBox2.Controls.Add(Me.Y_Plus)
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(234, 178)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(126, 115)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Zapfen Seite"
        '
        'X_Minus
        '
        Me.X_Minus.AutoSize = True
        Me.X_Minus.Checked = True
        Me.X_Minus.CheckState = System.Windows.Forms.CheckState.Checked
        Me.X_Minus.Location = New System.Drawing.Point(11, 55)
        Me.X_Minus.Name = "X_Minus"
        Me.X_Minus.Size = New System.Drawing.Size(15, 14)
        Me.X_Minus.TabIndex = 10
        Me.X_Minus.TabStop = False
        Me.X_Minus.UseVisualStyleBackColor = True
        '
        'Y_Minus
        '
        Me.Y_Minus.AutoSize = True
        Me.Y_Minus.Location = New System.Drawing.Point(54, 87)
        Me.Y_Minus.Name = "Y_Minus"
        Me.Y_Minus.Size = New System.Drawing.Size(15, 14)
        Me.Y_Minus.TabIndex = 11
        Me.Y_Minus.TabStop = False
        Me.Y_Minus.UseVisualStyleBackColor = True
        '
        'X_Plus
        '
        Me.X_Plus.AutoSize = True
        Me.X_Plus.Checked = True
        Me.X_Plus.CheckState = System.Windows.Forms.CheckState.Checked
        Me.X_Plus.Location = New System.Drawing.Point(100, 57)
        Me.X_Plus.Name = "X_Plus"
        Me.X_Plus.Size = New System.Drawing.Size(15, 14)
        Me.X_Plus.TabIndex = 12
        Me.X_Plus.TabStop = False
        Me.X_Plus.UseVisualStyleBackColor = True
        '
        'Y_Plus
        '
        Me.Y_Plus.AutoSize = True
        Me.Y_Plus.Location = New System.Drawing.Point(54, 27)
        Me.Y_Plus.Name = "Y_Plus"
        Me.Y_Plus.Size = New System.Drawing.Size(15, 14)
        Me.Y_Plus.TabIndex = 9
        Me.Y_Plus.TabStop = False
        Me.Y_Plus.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImage = My.Resources.Resources.nussbaum
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Location = New System.Drawing.Point(33, 47)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(60, 33)
        Me.Panel1.TabIndex = 2
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ZapfenLaengeMessen)
        Me.GroupBox3.Controls.Add(Me.ZapfenDickeMessen)
        Me.GroupBox3.Controls.Add(Me.ZapfenBreiteMessen)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Anfahrradius)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.pa1)
        Me.GroupBox3.Controls.Add(Me.zl1)
        Me.GroupBox3.Controls.Add(Me.st1)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.wz1)
        Me.GroupBox3.Controls.Add(Me.zr1)
        Me.GroupBox3.Controls.Add(Me.zd1)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.zb1)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(439, 11)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(237, 303)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Zapfenmaße"
        '
        'ZapfenLaengeMessen
        '
        Me.ZapfenLaengeMessen.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.ZapfenLaengeMessen.Location = New System.Drawing.Point(196, 95)
        Me.ZapfenLaengeMessen.Name = "ZapfenLaengeMessen"
        Me.ZapfenLaengeMessen.Size = New System.Drawing.Size(33, 30)
        Me.ZapfenLaengeMessen.TabIndex = 24
        Me.ZapfenLaengeMessen.TabStop = False
        Me.ZapfenLaengeMessen.UseVisualStyleBackColor = True
        '
        'ZapfenDickeMessen
        '
        Me.ZapfenDickeMessen.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.ZapfenDickeMessen.Location = New System.Drawing.Point(196, 60)
        Me.ZapfenDickeMessen.Name = "ZapfenDickeMessen"
        Me.ZapfenDickeMessen.Size = New System.Drawing.Size(33, 30)
        Me.ZapfenDickeMessen.TabIndex = 24
        Me.ZapfenDickeMessen.TabStop = False
        Me.ZapfenDickeMessen.UseVisualStyleBackColor = True
        '
        'ZapfenBreiteMessen
        '
        Me.ZapfenBreiteMessen.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.ZapfenBreiteMessen.Location = New System.Drawing.Point(196, 25)
        Me.ZapfenBreiteMessen.Name = "ZapfenBreiteMessen"
        Me.ZapfenBreiteMessen.Size = New System.Drawing.Size(33, 30)
        Me.ZapfenBreiteMessen.TabIndex = 23
        Me.ZapfenBreiteMessen.TabStop = False
        Me.ZapfenBreiteMessen.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 268)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 19)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Anfahr Radius:"
        '
        'Anfahrradius
        '
        Me.Anfahrradius.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Anfahrradius.Location = New System.Drawing.Point(124, 265)
        Me.Anfahrradius.Margin = New System.Windows.Forms.Padding(4)
        Me.Anfahrradius.Name = "Anfahrradius"
        Me.Anfahrradius.Size = New System.Drawing.Size(65, 27)
        Me.Anfahrradius.TabIndex = 22
        Me.Anfahrradius.Text = "20"
        Me.Anfahrradius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip_Zarge.SetToolTip(Me.Anfahrradius, "Anfahr-Radius muss größer als Werkzeugradius sein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dieser Radius muss so eingestellt werden, das beim" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Anfahren nicht schon das Werkstück" & _
        " berührt wird.")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 205)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(73, 19)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Passung:"
        '
        'pa1
        '
        Me.pa1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pa1.Location = New System.Drawing.Point(124, 202)
        Me.pa1.Margin = New System.Windows.Forms.Padding(4)
        Me.pa1.Name = "pa1"
        Me.pa1.Size = New System.Drawing.Size(65, 27)
        Me.pa1.TabIndex = 19
        Me.pa1.Text = "0"
        Me.pa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip_Zarge.SetToolTip(Me.pa1, "Kann die Passgenauigkeit des Zapfen eingestellt werden." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bei Minuswerten wird der Zapfen leichtgängiger.")
        '
        'zl1
        '
        Me.zl1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zl1.Location = New System.Drawing.Point(124, 97)
        Me.zl1.Margin = New System.Windows.Forms.Padding(4)
        Me.zl1.Name = "zl1"
        Me.zl1.Size = New System.Drawing.Size(65, 27)
        Me.zl1.TabIndex = 16
        Me.zl1.Text = "0"
        Me.zl1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 100)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 19)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Zapfen Länge:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 170)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 19)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Werkzeug:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 135)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(115, 19)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Zapfen Radius:"
        '
        'wz1
        '
        Me.wz1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wz1.Location = New System.Drawing.Point(124, 167)
        Me.wz1.Margin = New System.Windows.Forms.Padding(4)
        Me.wz1.Name = "wz1"
        Me.wz1.Size = New System.Drawing.Size(65, 27)
        Me.wz1.TabIndex = 18
        Me.wz1.Text = "400"
        Me.wz1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zr1
        '
        Me.zr1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zr1.Location = New System.Drawing.Point(124, 132)
        Me.zr1.Margin = New System.Windows.Forms.Padding(4)
        Me.zr1.Name = "zr1"
        Me.zr1.Size = New System.Drawing.Size(65, 27)
        Me.zr1.TabIndex = 17
        Me.zr1.Text = "0"
        Me.zr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zd1
        '
        Me.zd1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zd1.Location = New System.Drawing.Point(124, 62)
        Me.zd1.Margin = New System.Windows.Forms.Padding(4)
        Me.zd1.Name = "zd1"
        Me.zd1.Size = New System.Drawing.Size(65, 27)
        Me.zd1.TabIndex = 15
        Me.zd1.Text = "0"
        Me.zd1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 65)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(106, 19)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Zapfen Dicke:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 30)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 19)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Zapfen Breite:"
        '
        'zb1
        '
        Me.zb1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zb1.Location = New System.Drawing.Point(124, 27)
        Me.zb1.Margin = New System.Windows.Forms.Padding(4)
        Me.zb1.Name = "zb1"
        Me.zb1.Size = New System.Drawing.Size(65, 27)
        Me.zb1.TabIndex = 14
        Me.zb1.Text = "0"
        Me.zb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(563, 330)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(109, 30)
        Me.OK.TabIndex = 21
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(452, 330)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(105, 30)
        Me.Abbrechen.TabIndex = 22
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'ToolTip_Zarge
        '
        Me.ToolTip_Zarge.AutoPopDelay = 8000
        Me.ToolTip_Zarge.InitialDelay = 200
        Me.ToolTip_Zarge.IsBalloon = True
        Me.ToolTip_Zarge.ReshowDelay = 10
        '
        'F_Zargen
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(682, 367)
        Me.ControlBox = False
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Abbrechen)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Werkstück)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Zargen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zargen - Bearbeitung"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Werkstück.ResumeLayout(False)
        Me.Werkstück.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents st1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RohteilZ As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RohteilY As System.Windows.Forms.TextBox
    Friend WithEvents RohteilX As System.Windows.Forms.TextBox
    Friend WithEvents Werkstück As System.Windows.Forms.GroupBox
    Friend WithEvents Breite As System.Windows.Forms.TextBox
    Friend WithEvents Laenge As System.Windows.Forms.TextBox
    Friend WithEvents Dicke As System.Windows.Forms.TextBox
    Friend WithEvents Länge As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents pa1 As System.Windows.Forms.TextBox
    Friend WithEvents zl1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents wz1 As System.Windows.Forms.TextBox
    Friend WithEvents zr1 As System.Windows.Forms.TextBox
    Friend WithEvents zd1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents zb1 As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents X_Minus As System.Windows.Forms.CheckBox
    Friend WithEvents Y_Minus As System.Windows.Forms.CheckBox
    Friend WithEvents X_Plus As System.Windows.Forms.CheckBox
    Friend WithEvents Y_Plus As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Anfahrradius As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip_Zarge As System.Windows.Forms.ToolTip
    Friend WithEvents LaengeMessen As System.Windows.Forms.Button
    Friend WithEvents DickeMessen As System.Windows.Forms.Button
    Friend WithEvents BreiteMessen As System.Windows.Forms.Button
    Friend WithEvents ZapfenLaengeMessen As System.Windows.Forms.Button
    Friend WithEvents ZapfenDickeMessen As System.Windows.Forms.Button
    Friend WithEvents ZapfenBreiteMessen As System.Windows.Forms.Button
End Class
