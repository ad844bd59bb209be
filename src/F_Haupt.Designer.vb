<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Haupt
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Fertigteil = New System.Windows.Forms.GroupBox()
        Me.BreiteMessen = New System.Windows.Forms.Button()
        Me.LaengeMessen = New System.Windows.Forms.Button()
        Me.Breite = New System.Windows.Forms.TextBox()
        Me.Laenge = New System.Windows.Forms.TextBox()
        Me.Dicke = New System.Windows.Forms.TextBox()
        Me.Länge = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MitteR = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AnzahlR = New System.Windows.Forms.CheckBox()
        Me.AnfangReihenloch = New System.Windows.Forms.Label()
        Me.RasterR = New System.Windows.Forms.TextBox()
        Me.AnfangR = New System.Windows.Forms.TextBox()
        Me.vonKanteR = New System.Windows.Forms.TextBox()
        Me.LaengeR = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LängeAnzahl = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DurchR = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Vorne = New System.Windows.Forms.RadioButton()
        Me.Hinten = New System.Windows.Forms.RadioButton()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RasterD = New System.Windows.Forms.TextBox()
        Me.AnfangD = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DurchD = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RasterM = New System.Windows.Forms.TextBox()
        Me.BreiteM = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LichteM = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Fertigteil.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Haupt
        Me.PictureBox1.Location = New System.Drawing.Point(12, 14)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(707, 404)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Fertigteil
        '
        Me.Fertigteil.BackColor = System.Drawing.SystemColors.Control
        Me.Fertigteil.Controls.Add(Me.BreiteMessen)
        Me.Fertigteil.Controls.Add(Me.LaengeMessen)
        Me.Fertigteil.Controls.Add(Me.Breite)
        Me.Fertigteil.Controls.Add(Me.Laenge)
        Me.Fertigteil.Controls.Add(Me.Dicke)
        Me.Fertigteil.Controls.Add(Me.Länge)
        Me.Fertigteil.Controls.Add(Me.Label1)
        Me.Fertigteil.Controls.Add(Me.Label2)
        Me.Fertigteil.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fertigteil.Location = New System.Drawing.Point(12, 433)
        Me.Fertigteil.Name = "Fertigteil"
        Me.Fertigteil.Size = New System.Drawing.Size(215, 138)
        Me.Fertigteil.TabIndex = 1
        Me.Fertigteil.TabStop = False
        Me.Fertigteil.Text = "Werkstück"
        '
        'BreiteMessen
        '
        Me.BreiteMessen.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.BreiteMessen.Location = New System.Drawing.Point(176, 57)
        Me.BreiteMessen.Name = "BreiteMessen"
        Me.BreiteMessen.Size = New System.Drawing.Size(33, 30)
        Me.BreiteMessen.TabIndex = 20
        Me.BreiteMessen.TabStop = False
        Me.BreiteMessen.UseVisualStyleBackColor = True
        '
        'LaengeMessen
        '
        Me.LaengeMessen.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.LaengeMessen.Location = New System.Drawing.Point(176, 24)
        Me.LaengeMessen.Name = "LaengeMessen"
        Me.LaengeMessen.Size = New System.Drawing.Size(33, 30)
        Me.LaengeMessen.TabIndex = 20
        Me.LaengeMessen.TabStop = False
        Me.LaengeMessen.UseVisualStyleBackColor = True
        '
        'Breite
        '
        Me.Breite.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Breite.Location = New System.Drawing.Point(86, 60)
        Me.Breite.Name = "Breite"
        Me.Breite.Size = New System.Drawing.Size(85, 27)
        Me.Breite.TabIndex = 1
        Me.Breite.Text = "0"
        Me.Breite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Laenge
        '
        Me.Laenge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Laenge.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Laenge.Location = New System.Drawing.Point(86, 27)
        Me.Laenge.Name = "Laenge"
        Me.Laenge.Size = New System.Drawing.Size(85, 27)
        Me.Laenge.TabIndex = 0
        Me.Laenge.Text = "0"
        Me.Laenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dicke
        '
        Me.Dicke.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dicke.Location = New System.Drawing.Point(86, 93)
        Me.Dicke.Name = "Dicke"
        Me.Dicke.Size = New System.Drawing.Size(85, 27)
        Me.Dicke.TabIndex = 2
        Me.Dicke.Text = "19"
        Me.Dicke.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Länge
        '
        Me.Länge.AutoSize = True
        Me.Länge.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Länge.Location = New System.Drawing.Point(12, 34)
        Me.Länge.Name = "Länge"
        Me.Länge.Size = New System.Drawing.Size(57, 19)
        Me.Länge.TabIndex = 10
        Me.Länge.Text = "Länge:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 19)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Breite:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 19)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Dicke:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MitteR)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.AnzahlR)
        Me.GroupBox1.Controls.Add(Me.AnfangReihenloch)
        Me.GroupBox1.Controls.Add(Me.RasterR)
        Me.GroupBox1.Controls.Add(Me.AnfangR)
        Me.GroupBox1.Controls.Add(Me.vonKanteR)
        Me.GroupBox1.Controls.Add(Me.LaengeR)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.LängeAnzahl)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.DurchR)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(439, 433)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(281, 205)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Reihenlochbohrung"
        '
        'MitteR
        '
        Me.MitteR.AutoSize = True
        Me.MitteR.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MitteR.Location = New System.Drawing.Point(198, 99)
        Me.MitteR.Name = "MitteR"
        Me.MitteR.Size = New System.Drawing.Size(62, 23)
        Me.MitteR.TabIndex = 14
        Me.MitteR.TabStop = False
        Me.MitteR.Text = "Mitte"
        Me.MitteR.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 170)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 19)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Raster:"
        '
        'AnzahlR
        '
        Me.AnzahlR.AutoSize = True
        Me.AnzahlR.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnzahlR.Location = New System.Drawing.Point(198, 66)
        Me.AnzahlR.Name = "AnzahlR"
        Me.AnzahlR.Size = New System.Drawing.Size(76, 23)
        Me.AnzahlR.TabIndex = 13
        Me.AnzahlR.TabStop = False
        Me.AnzahlR.Text = "Anzahl"
        Me.AnzahlR.UseVisualStyleBackColor = True
        '
        'AnfangReihenloch
        '
        Me.AnfangReihenloch.AutoSize = True
        Me.AnfangReihenloch.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnfangReihenloch.Location = New System.Drawing.Point(8, 100)
        Me.AnfangReihenloch.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AnfangReihenloch.Name = "AnfangReihenloch"
        Me.AnfangReihenloch.Size = New System.Drawing.Size(66, 19)
        Me.AnfangReihenloch.TabIndex = 6
        Me.AnfangReihenloch.Text = "Anfang:"
        '
        'RasterR
        '
        Me.RasterR.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RasterR.Location = New System.Drawing.Point(118, 167)
        Me.RasterR.Margin = New System.Windows.Forms.Padding(4)
        Me.RasterR.Name = "RasterR"
        Me.RasterR.Size = New System.Drawing.Size(65, 27)
        Me.RasterR.TabIndex = 13
        Me.RasterR.Text = "32"
        Me.RasterR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnfangR
        '
        Me.AnfangR.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnfangR.Location = New System.Drawing.Point(118, 97)
        Me.AnfangR.Margin = New System.Windows.Forms.Padding(4)
        Me.AnfangR.Name = "AnfangR"
        Me.AnfangR.Size = New System.Drawing.Size(65, 27)
        Me.AnfangR.TabIndex = 11
        Me.AnfangR.Text = "48"
        Me.AnfangR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vonKanteR
        '
        Me.vonKanteR.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vonKanteR.Location = New System.Drawing.Point(118, 132)
        Me.vonKanteR.Margin = New System.Windows.Forms.Padding(4)
        Me.vonKanteR.Name = "vonKanteR"
        Me.vonKanteR.Size = New System.Drawing.Size(65, 27)
        Me.vonKanteR.TabIndex = 12
        Me.vonKanteR.Text = "38"
        Me.vonKanteR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LaengeR
        '
        Me.LaengeR.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaengeR.Location = New System.Drawing.Point(118, 62)
        Me.LaengeR.Margin = New System.Windows.Forms.Padding(4)
        Me.LaengeR.Name = "LaengeR"
        Me.LaengeR.Size = New System.Drawing.Size(65, 27)
        Me.LaengeR.TabIndex = 10
        Me.LaengeR.Text = "5"
        Me.LaengeR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 135)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 19)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Von Kante:"
        '
        'LängeAnzahl
        '
        Me.LängeAnzahl.AutoSize = True
        Me.LängeAnzahl.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LängeAnzahl.Location = New System.Drawing.Point(8, 65)
        Me.LängeAnzahl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LängeAnzahl.Name = "LängeAnzahl"
        Me.LängeAnzahl.Size = New System.Drawing.Size(57, 19)
        Me.LängeAnzahl.TabIndex = 2
        Me.LängeAnzahl.Text = "Länge:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 30)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 19)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Durchmesser:"
        '
        'DurchR
        '
        Me.DurchR.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DurchR.Location = New System.Drawing.Point(118, 27)
        Me.DurchR.Margin = New System.Windows.Forms.Padding(4)
        Me.DurchR.Name = "DurchR"
        Me.DurchR.Size = New System.Drawing.Size(65, 27)
        Me.DurchR.TabIndex = 9
        Me.DurchR.Text = "5"
        Me.DurchR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Vorne)
        Me.GroupBox2.Controls.Add(Me.Hinten)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 600)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(127, 88)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Vorderkante"
        '
        'Vorne
        '
        Me.Vorne.AutoSize = True
        Me.Vorne.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vorne.Location = New System.Drawing.Point(6, 58)
        Me.Vorne.Name = "Vorne"
        Me.Vorne.Size = New System.Drawing.Size(69, 23)
        Me.Vorne.TabIndex = 11
        Me.Vorne.Text = "Vorne"
        Me.Vorne.UseVisualStyleBackColor = True
        '
        'Hinten
        '
        Me.Hinten.AutoSize = True
        Me.Hinten.Checked = True
        Me.Hinten.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hinten.Location = New System.Drawing.Point(6, 29)
        Me.Hinten.Name = "Hinten"
        Me.Hinten.Size = New System.Drawing.Size(73, 23)
        Me.Hinten.TabIndex = 10
        Me.Hinten.TabStop = True
        Me.Hinten.Text = "Hinten"
        Me.Hinten.UseVisualStyleBackColor = True
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(597, 689)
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
        Me.Abbrechen.Location = New System.Drawing.Point(597, 651)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 14
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.RasterD)
        Me.GroupBox3.Controls.Add(Me.AnfangD)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.DurchD)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(234, 433)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(197, 138)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dübellochbohrung"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 100)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 19)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Raster:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 65)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 19)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Anfang:"
        '
        'RasterD
        '
        Me.RasterD.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RasterD.Location = New System.Drawing.Point(118, 97)
        Me.RasterD.Margin = New System.Windows.Forms.Padding(4)
        Me.RasterD.Name = "RasterD"
        Me.RasterD.Size = New System.Drawing.Size(65, 27)
        Me.RasterD.TabIndex = 5
        Me.RasterD.Text = "96"
        Me.RasterD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnfangD
        '
        Me.AnfangD.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnfangD.Location = New System.Drawing.Point(118, 62)
        Me.AnfangD.Margin = New System.Windows.Forms.Padding(4)
        Me.AnfangD.Name = "AnfangD"
        Me.AnfangD.Size = New System.Drawing.Size(65, 27)
        Me.AnfangD.TabIndex = 4
        Me.AnfangD.Text = "20"
        Me.AnfangD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 30)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 19)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Durchmesser:"
        '
        'DurchD
        '
        Me.DurchD.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DurchD.Location = New System.Drawing.Point(118, 27)
        Me.DurchD.Margin = New System.Windows.Forms.Padding(4)
        Me.DurchD.Name = "DurchD"
        Me.DurchD.Size = New System.Drawing.Size(65, 27)
        Me.DurchD.TabIndex = 3
        Me.DurchD.Text = "8"
        Me.DurchD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.RasterM)
        Me.GroupBox4.Controls.Add(Me.BreiteM)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.LichteM)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(234, 579)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(197, 138)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Mittelboden, Steg"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 100)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 19)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Raster:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 65)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 19)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Breite:"
        '
        'RasterM
        '
        Me.RasterM.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RasterM.Location = New System.Drawing.Point(118, 97)
        Me.RasterM.Margin = New System.Windows.Forms.Padding(4)
        Me.RasterM.Name = "RasterM"
        Me.RasterM.Size = New System.Drawing.Size(65, 27)
        Me.RasterM.TabIndex = 8
        Me.RasterM.Text = "64"
        Me.RasterM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BreiteM
        '
        Me.BreiteM.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BreiteM.Location = New System.Drawing.Point(118, 62)
        Me.BreiteM.Margin = New System.Windows.Forms.Padding(4)
        Me.BreiteM.Name = "BreiteM"
        Me.BreiteM.Size = New System.Drawing.Size(65, 27)
        Me.BreiteM.TabIndex = 7
        Me.BreiteM.Text = "0"
        Me.BreiteM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 30)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 19)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Lichte:"
        '
        'LichteM
        '
        Me.LichteM.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LichteM.Location = New System.Drawing.Point(118, 27)
        Me.LichteM.Margin = New System.Windows.Forms.Padding(4)
        Me.LichteM.Name = "LichteM"
        Me.LichteM.Size = New System.Drawing.Size(65, 27)
        Me.LichteM.TabIndex = 6
        Me.LichteM.Text = "0"
        Me.LichteM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F_Haupt
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(733, 728)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Abbrechen)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Fertigteil)
        Me.Controls.Add(Me.PictureBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Haupt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Haupt"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Fertigteil.ResumeLayout(False)
        Me.Fertigteil.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Fertigteil As System.Windows.Forms.GroupBox
    Friend WithEvents Breite As System.Windows.Forms.TextBox
    Friend WithEvents Laenge As System.Windows.Forms.TextBox
    Friend WithEvents Dicke As System.Windows.Forms.TextBox
    Friend WithEvents Länge As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AnfangReihenloch As System.Windows.Forms.Label
    Friend WithEvents RasterR As System.Windows.Forms.TextBox
    Friend WithEvents AnfangR As System.Windows.Forms.TextBox
    Friend WithEvents LaengeR As System.Windows.Forms.TextBox
    Friend WithEvents LängeAnzahl As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DurchR As System.Windows.Forms.TextBox
    Friend WithEvents vonKanteR As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Vorne As System.Windows.Forms.RadioButton
    Friend WithEvents Hinten As System.Windows.Forms.RadioButton
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RasterD As System.Windows.Forms.TextBox
    Friend WithEvents AnfangD As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DurchD As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents RasterM As System.Windows.Forms.TextBox
    Friend WithEvents BreiteM As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LichteM As System.Windows.Forms.TextBox
    Friend WithEvents MitteR As System.Windows.Forms.CheckBox
    Friend WithEvents AnzahlR As System.Windows.Forms.CheckBox
    Friend WithEvents BreiteMessen As System.Windows.Forms.Button
    Friend WithEvents LaengeMessen As System.Windows.Forms.Button
End Class
