<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Boden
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
    Friend WithEvents Abbrechen As System.Windows.Forms.Button

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Abbrechen = New System.Windows.Forms.Button
        Me.Laenge = New System.Windows.Forms.TextBox
        Me.Breite = New System.Windows.Forms.TextBox
        Me.Dicke = New System.Windows.Forms.TextBox
        Me.DurchD = New System.Windows.Forms.TextBox
        Me.TiefeD = New System.Windows.Forms.TextBox
        Me.AnfangD = New System.Windows.Forms.TextBox
        Me.RasterD = New System.Windows.Forms.TextBox
        Me.OK = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Vorne = New System.Windows.Forms.RadioButton
        Me.Hinten = New System.Windows.Forms.RadioButton
        Me.Länge = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BreiteMessen = New System.Windows.Forms.Button
        Me.LaengeMessen = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(283, 185)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 0
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'Laenge
        '
        Me.Laenge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Laenge.Location = New System.Drawing.Point(69, 26)
        Me.Laenge.Name = "Laenge"
        Me.Laenge.Size = New System.Drawing.Size(85, 27)
        Me.Laenge.TabIndex = 1
        Me.Laenge.Text = "0"
        Me.Laenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Breite
        '
        Me.Breite.Location = New System.Drawing.Point(69, 59)
        Me.Breite.Name = "Breite"
        Me.Breite.Size = New System.Drawing.Size(85, 27)
        Me.Breite.TabIndex = 2
        Me.Breite.Text = "0"
        Me.Breite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dicke
        '
        Me.Dicke.Location = New System.Drawing.Point(69, 92)
        Me.Dicke.Name = "Dicke"
        Me.Dicke.Size = New System.Drawing.Size(85, 27)
        Me.Dicke.TabIndex = 3
        Me.Dicke.Text = "19"
        Me.Dicke.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DurchD
        '
        Me.DurchD.Location = New System.Drawing.Point(113, 26)
        Me.DurchD.Name = "DurchD"
        Me.DurchD.Size = New System.Drawing.Size(61, 27)
        Me.DurchD.TabIndex = 4
        Me.DurchD.Text = "8"
        Me.DurchD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TiefeD
        '
        Me.TiefeD.Location = New System.Drawing.Point(113, 59)
        Me.TiefeD.Name = "TiefeD"
        Me.TiefeD.Size = New System.Drawing.Size(61, 27)
        Me.TiefeD.TabIndex = 5
        Me.TiefeD.Text = "30"
        Me.TiefeD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnfangD
        '
        Me.AnfangD.Location = New System.Drawing.Point(113, 92)
        Me.AnfangD.Name = "AnfangD"
        Me.AnfangD.Size = New System.Drawing.Size(61, 27)
        Me.AnfangD.TabIndex = 6
        Me.AnfangD.Text = "20"
        Me.AnfangD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RasterD
        '
        Me.RasterD.Location = New System.Drawing.Point(113, 125)
        Me.RasterD.Name = "RasterD"
        Me.RasterD.Size = New System.Drawing.Size(61, 27)
        Me.RasterD.TabIndex = 7
        Me.RasterD.Text = "96"
        Me.RasterD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(283, 223)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(122, 30)
        Me.OK.TabIndex = 8
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Vorne)
        Me.GroupBox1.Controls.Add(Me.Hinten)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 165)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(127, 88)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Anschlagkante"
        '
        'Vorne
        '
        Me.Vorne.AutoSize = True
        Me.Vorne.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vorne.Location = New System.Drawing.Point(6, 58)
        Me.Vorne.Name = "Vorne"
        Me.Vorne.Size = New System.Drawing.Size(71, 23)
        Me.Vorne.TabIndex = 11
        Me.Vorne.Text = "hinten"
        Me.Vorne.UseVisualStyleBackColor = True
        '
        'Hinten
        '
        Me.Hinten.AutoSize = True
        Me.Hinten.Checked = True
        Me.Hinten.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hinten.Location = New System.Drawing.Point(6, 29)
        Me.Hinten.Name = "Hinten"
        Me.Hinten.Size = New System.Drawing.Size(67, 23)
        Me.Hinten.TabIndex = 10
        Me.Hinten.TabStop = True
        Me.Hinten.Text = "vorne"
        Me.Hinten.UseVisualStyleBackColor = True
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 19)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Durchmesser:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 19)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Tiefe:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 19)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Anfang:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 19)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Raster:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.BreiteMessen)
        Me.GroupBox2.Controls.Add(Me.LaengeMessen)
        Me.GroupBox2.Controls.Add(Me.Breite)
        Me.GroupBox2.Controls.Add(Me.Laenge)
        Me.GroupBox2.Controls.Add(Me.Dicke)
        Me.GroupBox2.Controls.Add(Me.Länge)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(198, 138)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Werkstück"
        '
        'BreiteMessen
        '
        Me.BreiteMessen.Image = Global.NorraRix.My.Resources.Resources.WerkzeugAuswahl
        Me.BreiteMessen.Location = New System.Drawing.Point(160, 56)
        Me.BreiteMessen.Name = "BreiteMessen"
        Me.BreiteMessen.Size = New System.Drawing.Size(33, 30)
        Me.BreiteMessen.TabIndex = 19
        Me.BreiteMessen.TabStop = False
        Me.BreiteMessen.UseVisualStyleBackColor = True
        '
        'LaengeMessen
        '
        Me.LaengeMessen.Image = Global.NorraRix.My.Resources.Resources.WerkzeugAuswahl
        Me.LaengeMessen.Location = New System.Drawing.Point(160, 23)
        Me.LaengeMessen.Name = "LaengeMessen"
        Me.LaengeMessen.Size = New System.Drawing.Size(33, 30)
        Me.LaengeMessen.TabIndex = 19
        Me.LaengeMessen.TabStop = False
        Me.LaengeMessen.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.DurchD)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.TiefeD)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.AnfangD)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.RasterD)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(219, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(185, 167)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dübelbohrung"
        '
        'F_Boden
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(416, 260)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Abbrechen)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Boden"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Boden               (Horizontalbohrung)"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Laenge As System.Windows.Forms.TextBox
    Friend WithEvents Breite As System.Windows.Forms.TextBox
    Friend WithEvents Dicke As System.Windows.Forms.TextBox
    Friend WithEvents DurchD As System.Windows.Forms.TextBox
    Friend WithEvents TiefeD As System.Windows.Forms.TextBox
    Friend WithEvents AnfangD As System.Windows.Forms.TextBox
    Friend WithEvents RasterD As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Vorne As System.Windows.Forms.RadioButton
    Friend WithEvents Hinten As System.Windows.Forms.RadioButton
    Friend WithEvents Länge As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents BreiteMessen As System.Windows.Forms.Button
    Friend WithEvents LaengeMessen As System.Windows.Forms.Button
End Class
