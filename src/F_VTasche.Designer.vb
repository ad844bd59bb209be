<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_VTasche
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
        Me.CNCVorschub = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Zustellung = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.WerkzeugTasche = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Tiefe = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Zustelltiefe = New System.Windows.Forms.TextBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.Laenge = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Breite = New System.Windows.Forms.TextBox()
        Me.Eckenradius = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Winkel = New System.Windows.Forms.TextBox()
        Me.LaengeMessen = New System.Windows.Forms.Button()
        Me.BreiteMessen = New System.Windows.Forms.Button()
        Me.RadiusMessen = New System.Windows.Forms.Button()
        Me.ToolTip_VTasche = New System.Windows.Forms.ToolTip(Me.components)
        Me.WinkelMessen1 = New System.Windows.Forms.Button()
        Me.Kreis = New System.Windows.Forms.RadioButton()
        Me.RechteckQuadrat = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.WZAuswahl = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CNCVorschub
        '
        Me.CNCVorschub.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNCVorschub.Location = New System.Drawing.Point(340, 158)
        Me.CNCVorschub.Name = "CNCVorschub"
        Me.CNCVorschub.Size = New System.Drawing.Size(61, 27)
        Me.CNCVorschub.TabIndex = 8
        Me.CNCVorschub.Text = "5"
        Me.CNCVorschub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(235, 161)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 19)
        Me.Label8.TabIndex = 98
        Me.Label8.Text = "Vorschub:"
        '
        'Zustellung
        '
        Me.Zustellung.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zustellung.Location = New System.Drawing.Point(340, 92)
        Me.Zustellung.Name = "Zustellung"
        Me.Zustellung.Size = New System.Drawing.Size(61, 27)
        Me.Zustellung.TabIndex = 6
        Me.Zustellung.Text = "80"
        Me.Zustellung.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(235, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 19)
        Me.Label6.TabIndex = 97
        Me.Label6.Text = "Zustell. (%):"
        '
        'WerkzeugTasche
        '
        Me.WerkzeugTasche.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WerkzeugTasche.Location = New System.Drawing.Point(340, 125)
        Me.WerkzeugTasche.Name = "WerkzeugTasche"
        Me.WerkzeugTasche.Size = New System.Drawing.Size(61, 27)
        Me.WerkzeugTasche.TabIndex = 7
        Me.WerkzeugTasche.Text = "148"
        Me.WerkzeugTasche.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(235, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 19)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "Werkzeug:"
        Me.ToolTip_VTasche.SetToolTip(Me.Label7, "bei Klick kann Werkzeugvariable " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "gewählt werden")
        '
        'Tiefe
        '
        Me.Tiefe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tiefe.Location = New System.Drawing.Point(340, 26)
        Me.Tiefe.Name = "Tiefe"
        Me.Tiefe.Size = New System.Drawing.Size(61, 27)
        Me.Tiefe.TabIndex = 4
        Me.Tiefe.Text = "0"
        Me.Tiefe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(235, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 19)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "Tiefe:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(235, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 19)
        Me.Label4.TabIndex = 94
        Me.Label4.Text = "Zustelltiefe:"
        '
        'Zustelltiefe
        '
        Me.Zustelltiefe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zustelltiefe.Location = New System.Drawing.Point(340, 59)
        Me.Zustelltiefe.Name = "Zustelltiefe"
        Me.Zustelltiefe.Size = New System.Drawing.Size(61, 27)
        Me.Zustelltiefe.TabIndex = 5
        Me.Zustelltiefe.Text = "0"
        Me.Zustelltiefe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OK
        '
        Me.OK.AccessibleDescription = ""
        Me.OK.AccessibleName = ""
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(279, 235)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(122, 30)
        Me.OK.TabIndex = 9
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(279, 199)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 10
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'Laenge
        '
        Me.Laenge.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Laenge.Location = New System.Drawing.Point(99, 26)
        Me.Laenge.Name = "Laenge"
        Me.Laenge.Size = New System.Drawing.Size(61, 27)
        Me.Laenge.TabIndex = 0
        Me.Laenge.Text = "0"
        Me.Laenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 19)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "Länge (X):"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 19)
        Me.Label2.TabIndex = 103
        Me.Label2.Text = "Breite (Y):"
        '
        'Breite
        '
        Me.Breite.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Breite.Location = New System.Drawing.Point(98, 59)
        Me.Breite.Name = "Breite"
        Me.Breite.Size = New System.Drawing.Size(61, 27)
        Me.Breite.TabIndex = 1
        Me.Breite.Text = "0"
        Me.Breite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Eckenradius
        '
        Me.Eckenradius.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eckenradius.Location = New System.Drawing.Point(99, 92)
        Me.Eckenradius.Name = "Eckenradius"
        Me.Eckenradius.Size = New System.Drawing.Size(61, 27)
        Me.Eckenradius.TabIndex = 2
        Me.Eckenradius.Text = "0"
        Me.Eckenradius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip_VTasche.SetToolTip(Me.Eckenradius, "Wenn Eckenradius größer als die halbe Länge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "oder die halbe Breite ist, wird der Eckenra" & _
                "dius" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "automatisch halbiert.")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 19)
        Me.Label5.TabIndex = 108
        Me.Label5.Text = "Eckradius:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 128)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 19)
        Me.Label9.TabIndex = 107
        Me.Label9.Text = "Winkel:"
        '
        'Winkel
        '
        Me.Winkel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Winkel.Location = New System.Drawing.Point(99, 125)
        Me.Winkel.Name = "Winkel"
        Me.Winkel.Size = New System.Drawing.Size(61, 27)
        Me.Winkel.TabIndex = 3
        Me.Winkel.Text = "0"
        Me.Winkel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LaengeMessen
        '
        Me.LaengeMessen.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.LaengeMessen.Location = New System.Drawing.Point(166, 25)
        Me.LaengeMessen.Name = "LaengeMessen"
        Me.LaengeMessen.Size = New System.Drawing.Size(33, 30)
        Me.LaengeMessen.TabIndex = 11
        Me.LaengeMessen.TabStop = False
        Me.ToolTip_VTasche.SetToolTip(Me.LaengeMessen, "Taschenlänge abfragen")
        Me.LaengeMessen.UseVisualStyleBackColor = True
        '
        'BreiteMessen
        '
        Me.BreiteMessen.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.BreiteMessen.Location = New System.Drawing.Point(166, 58)
        Me.BreiteMessen.Name = "BreiteMessen"
        Me.BreiteMessen.Size = New System.Drawing.Size(33, 30)
        Me.BreiteMessen.TabIndex = 12
        Me.BreiteMessen.TabStop = False
        Me.ToolTip_VTasche.SetToolTip(Me.BreiteMessen, "Taschenbreite abfragen")
        Me.BreiteMessen.UseVisualStyleBackColor = True
        '
        'RadiusMessen
        '
        Me.RadiusMessen.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.RadiusMessen.Location = New System.Drawing.Point(166, 91)
        Me.RadiusMessen.Name = "RadiusMessen"
        Me.RadiusMessen.Size = New System.Drawing.Size(33, 30)
        Me.RadiusMessen.TabIndex = 13
        Me.RadiusMessen.TabStop = False
        Me.ToolTip_VTasche.SetToolTip(Me.RadiusMessen, "Taschenradius abfragen")
        Me.RadiusMessen.UseVisualStyleBackColor = True
        '
        'ToolTip_VTasche
        '
        Me.ToolTip_VTasche.AutoPopDelay = 5000
        Me.ToolTip_VTasche.InitialDelay = 200
        Me.ToolTip_VTasche.IsBalloon = True
        Me.ToolTip_VTasche.ReshowDelay = 10
        '
        'WinkelMessen1
        '
        Me.WinkelMessen1.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.WinkelMessen1.Location = New System.Drawing.Point(166, 124)
        Me.WinkelMessen1.Name = "WinkelMessen1"
        Me.WinkelMessen1.Size = New System.Drawing.Size(33, 30)
        Me.WinkelMessen1.TabIndex = 109
        Me.WinkelMessen1.TabStop = False
        Me.ToolTip_VTasche.SetToolTip(Me.WinkelMessen1, "Winkel abfragen")
        Me.WinkelMessen1.UseVisualStyleBackColor = True
        '
        'Kreis
        '
        Me.Kreis.AutoSize = True
        Me.Kreis.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kreis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Kreis.Location = New System.Drawing.Point(6, 46)
        Me.Kreis.Name = "Kreis"
        Me.Kreis.Size = New System.Drawing.Size(61, 23)
        Me.Kreis.TabIndex = 8
        Me.Kreis.Text = "Kreis"
        Me.ToolTip_VTasche.SetToolTip(Me.Kreis, "Bei Kreistaschen wird nur" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "der Radius angegeben.")
        Me.Kreis.UseVisualStyleBackColor = True
        '
        'RechteckQuadrat
        '
        Me.RechteckQuadrat.AutoSize = True
        Me.RechteckQuadrat.Checked = True
        Me.RechteckQuadrat.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RechteckQuadrat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RechteckQuadrat.Location = New System.Drawing.Point(6, 19)
        Me.RechteckQuadrat.Name = "RechteckQuadrat"
        Me.RechteckQuadrat.Size = New System.Drawing.Size(156, 23)
        Me.RechteckQuadrat.TabIndex = 7
        Me.RechteckQuadrat.TabStop = True
        Me.RechteckQuadrat.Text = "Rechteck, Quadrat"
        Me.ToolTip_VTasche.SetToolTip(Me.RechteckQuadrat, "Auch abgerundete Taschen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "werden eckig angezeigt.")
        Me.RechteckQuadrat.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Kreis)
        Me.GroupBox1.Controls.Add(Me.RechteckQuadrat)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 185)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(172, 80)
        Me.GroupBox1.TabIndex = 110
        Me.GroupBox1.TabStop = False
        '
        'WZAuswahl
        '
        Me.WZAuswahl.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.WZAuswahl.Location = New System.Drawing.Point(407, 124)
        Me.WZAuswahl.Name = "WZAuswahl"
        Me.WZAuswahl.Size = New System.Drawing.Size(33, 30)
        Me.WZAuswahl.TabIndex = 111
        Me.WZAuswahl.TabStop = False
        Me.WZAuswahl.UseVisualStyleBackColor = True
        '
        'F_VTasche
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(445, 276)
        Me.ControlBox = False
        Me.Controls.Add(Me.WZAuswahl)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.WinkelMessen1)
        Me.Controls.Add(Me.RadiusMessen)
        Me.Controls.Add(Me.BreiteMessen)
        Me.Controls.Add(Me.LaengeMessen)
        Me.Controls.Add(Me.Eckenradius)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Winkel)
        Me.Controls.Add(Me.Laenge)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Breite)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Abbrechen)
        Me.Controls.Add(Me.CNCVorschub)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Zustellung)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.WerkzeugTasche)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Tiefe)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Zustelltiefe)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_VTasche"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vertikale Tasche"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CNCVorschub As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Zustellung As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents WerkzeugTasche As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tiefe As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Zustelltiefe As System.Windows.Forms.TextBox
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents Laenge As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Breite As System.Windows.Forms.TextBox
    Friend WithEvents Eckenradius As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Winkel As System.Windows.Forms.TextBox
    Friend WithEvents LaengeMessen As System.Windows.Forms.Button
    Friend WithEvents BreiteMessen As System.Windows.Forms.Button
    Friend WithEvents RadiusMessen As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents ToolTip_VTasche As System.Windows.Forms.ToolTip
    Friend WithEvents WinkelMessen1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Kreis As System.Windows.Forms.RadioButton
    Friend WithEvents RechteckQuadrat As System.Windows.Forms.RadioButton
    Friend WithEvents WZAuswahl As System.Windows.Forms.Button
End Class
