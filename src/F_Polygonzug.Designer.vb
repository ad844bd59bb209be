<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Polygonzug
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Rechts = New System.Windows.Forms.RadioButton()
        Me.Mitte = New System.Windows.Forms.RadioButton()
        Me.Links = New System.Windows.Forms.RadioButton()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.Werkzeug_Variable = New System.Windows.Forms.Label()
        Me.WerkzeugPolygon = New System.Windows.Forms.TextBox()
        Me.CNCTiefe = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CNCVorschub = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CNCName = New System.Windows.Forms.TextBox()
        Me.Ändern = New System.Windows.Forms.Button()
        Me.Polylinie1 = New System.Windows.Forms.RadioButton()
        Me.Spline1 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToolTip_Polygonzug = New System.Windows.Forms.ToolTip(Me.components)
        Me.WZAuswahl = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Rechts)
        Me.GroupBox1.Controls.Add(Me.Mitte)
        Me.GroupBox1.Controls.Add(Me.Links)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 174)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(222, 62)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Radiuskorrektur"
        Me.ToolTip_Polygonzug.SetToolTip(Me.GroupBox1, "Polygonzug kann nur mit der Radiuskorrektur" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mitte verwendet werden.")
        '
        'Rechts
        '
        Me.Rechts.AutoSize = True
        Me.Rechts.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rechts.Location = New System.Drawing.Point(142, 29)
        Me.Rechts.Name = "Rechts"
        Me.Rechts.Size = New System.Drawing.Size(73, 23)
        Me.Rechts.TabIndex = 9
        Me.Rechts.Text = "Rechts"
        Me.Rechts.UseVisualStyleBackColor = True
        '
        'Mitte
        '
        Me.Mitte.AutoSize = True
        Me.Mitte.Checked = True
        Me.Mitte.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mitte.Location = New System.Drawing.Point(75, 29)
        Me.Mitte.Name = "Mitte"
        Me.Mitte.Size = New System.Drawing.Size(61, 23)
        Me.Mitte.TabIndex = 8
        Me.Mitte.TabStop = True
        Me.Mitte.Text = "Mitte"
        Me.Mitte.UseVisualStyleBackColor = True
        '
        'Links
        '
        Me.Links.AutoSize = True
        Me.Links.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Links.Location = New System.Drawing.Point(6, 29)
        Me.Links.Name = "Links"
        Me.Links.Size = New System.Drawing.Size(63, 23)
        Me.Links.TabIndex = 7
        Me.Links.Text = "Links"
        Me.Links.UseVisualStyleBackColor = True
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(281, 206)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(122, 30)
        Me.OK.TabIndex = 12
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(281, 168)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 11
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'Werkzeug_Variable
        '
        Me.Werkzeug_Variable.AutoSize = True
        Me.Werkzeug_Variable.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Werkzeug_Variable.Location = New System.Drawing.Point(12, 48)
        Me.Werkzeug_Variable.Name = "Werkzeug_Variable"
        Me.Werkzeug_Variable.Size = New System.Drawing.Size(111, 19)
        Me.Werkzeug_Variable.TabIndex = 23
        Me.Werkzeug_Variable.Text = "Werkzeug Nr.:"
        Me.ToolTip_Polygonzug.SetToolTip(Me.Werkzeug_Variable, "bei Klick kann Werkzeugvariable " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "gewählt werden")
        '
        'WerkzeugPolygon
        '
        Me.WerkzeugPolygon.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WerkzeugPolygon.Location = New System.Drawing.Point(122, 45)
        Me.WerkzeugPolygon.Name = "WerkzeugPolygon"
        Me.WerkzeugPolygon.Size = New System.Drawing.Size(61, 27)
        Me.WerkzeugPolygon.TabIndex = 2
        Me.WerkzeugPolygon.Text = "0"
        Me.WerkzeugPolygon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CNCTiefe
        '
        Me.CNCTiefe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNCTiefe.Location = New System.Drawing.Point(122, 12)
        Me.CNCTiefe.Name = "CNCTiefe"
        Me.CNCTiefe.Size = New System.Drawing.Size(61, 27)
        Me.CNCTiefe.TabIndex = 1
        Me.CNCTiefe.Text = "0"
        Me.CNCTiefe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 19)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Tiefe:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 19)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Vorschub:"
        '
        'CNCVorschub
        '
        Me.CNCVorschub.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNCVorschub.Location = New System.Drawing.Point(122, 78)
        Me.CNCVorschub.Name = "CNCVorschub"
        Me.CNCVorschub.Size = New System.Drawing.Size(61, 27)
        Me.CNCVorschub.TabIndex = 3
        Me.CNCVorschub.Text = "5"
        Me.CNCVorschub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(235, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 19)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Name:"
        '
        'CNCName
        '
        Me.CNCName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNCName.Location = New System.Drawing.Point(342, 12)
        Me.CNCName.Name = "CNCName"
        Me.CNCName.Size = New System.Drawing.Size(61, 27)
        Me.CNCName.TabIndex = 4
        Me.CNCName.Text = "0"
        Me.CNCName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ändern
        '
        Me.Ändern.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ändern.Location = New System.Drawing.Point(281, 132)
        Me.Ändern.Name = "Ändern"
        Me.Ändern.Size = New System.Drawing.Size(122, 30)
        Me.Ändern.TabIndex = 10
        Me.Ändern.Text = "Ändern"
        Me.Ändern.UseVisualStyleBackColor = True
        '
        'Polylinie1
        '
        Me.Polylinie1.AutoSize = True
        Me.Polylinie1.Checked = True
        Me.Polylinie1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Polylinie1.Location = New System.Drawing.Point(18, 132)
        Me.Polylinie1.Name = "Polylinie1"
        Me.Polylinie1.Size = New System.Drawing.Size(86, 23)
        Me.Polylinie1.TabIndex = 5
        Me.Polylinie1.TabStop = True
        Me.Polylinie1.Text = "Polylinie"
        Me.Polylinie1.UseVisualStyleBackColor = True
        '
        'Spline1
        '
        Me.Spline1.AutoSize = True
        Me.Spline1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spline1.Location = New System.Drawing.Point(154, 132)
        Me.Spline1.Name = "Spline1"
        Me.Spline1.Size = New System.Drawing.Size(70, 23)
        Me.Spline1.TabIndex = 6
        Me.Spline1.Text = "Spline"
        Me.Spline1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(236, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(167, 70)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Name: (Dateiname)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nur Ziffern erlaubt, werden" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "gleiche Ziffern vergeben," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "werden die Polygonzüge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zusammengefasst."
        '
        'ToolTip_Polygonzug
        '
        Me.ToolTip_Polygonzug.AutoPopDelay = 5000
        Me.ToolTip_Polygonzug.InitialDelay = 200
        Me.ToolTip_Polygonzug.IsBalloon = True
        Me.ToolTip_Polygonzug.ReshowDelay = 10
        '
        'WZAuswahl
        '
        Me.WZAuswahl.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.WZAuswahl.Location = New System.Drawing.Point(189, 44)
        Me.WZAuswahl.Name = "WZAuswahl"
        Me.WZAuswahl.Size = New System.Drawing.Size(33, 30)
        Me.WZAuswahl.TabIndex = 68
        Me.WZAuswahl.TabStop = False
        Me.WZAuswahl.UseVisualStyleBackColor = True
        '
        'F_Polygonzug
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(416, 244)
        Me.ControlBox = False
        Me.Controls.Add(Me.WZAuswahl)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Spline1)
        Me.Controls.Add(Me.Polylinie1)
        Me.Controls.Add(Me.Ändern)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CNCName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CNCVorschub)
        Me.Controls.Add(Me.Werkzeug_Variable)
        Me.Controls.Add(Me.WerkzeugPolygon)
        Me.Controls.Add(Me.CNCTiefe)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Abbrechen)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Polygonzug"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Polygonzug Fräsen"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Mitte As System.Windows.Forms.RadioButton
    Friend WithEvents Links As System.Windows.Forms.RadioButton
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents Rechts As System.Windows.Forms.RadioButton
    Friend WithEvents Werkzeug_Variable As System.Windows.Forms.Label
    Friend WithEvents WerkzeugPolygon As System.Windows.Forms.TextBox
    Friend WithEvents CNCTiefe As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CNCVorschub As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CNCName As System.Windows.Forms.TextBox
    Friend WithEvents Ändern As System.Windows.Forms.Button
    Friend WithEvents Polylinie1 As System.Windows.Forms.RadioButton
    Friend WithEvents Spline1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolTip_Polygonzug As System.Windows.Forms.ToolTip
    Friend WithEvents WZAuswahl As System.Windows.Forms.Button
End Class
