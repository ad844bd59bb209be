<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_FTasche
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
        Me.Vorschub = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.XYZustellung = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.WerkzeugFreiform = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Tiefe = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Zustelltiefe = New System.Windows.Forms.TextBox()
        Me.VorschubZustellung = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Anfahrabstand = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Abstand = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Ellipse = New System.Windows.Forms.RadioButton()
        Me.Umgrenzung = New System.Windows.Forms.RadioButton()
        Me.Polylinie1 = New System.Windows.Forms.RadioButton()
        Me.Spline1 = New System.Windows.Forms.RadioButton()
        Me.Ändern = New System.Windows.Forms.Button()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ZStart = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ToolTip_FTasche = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBox_Z_Start = New System.Windows.Forms.CheckBox()
        Me.WZAuswahl = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Vorschub
        '
        Me.Vorschub.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vorschub.Location = New System.Drawing.Point(367, 155)
        Me.Vorschub.Name = "Vorschub"
        Me.Vorschub.Size = New System.Drawing.Size(61, 27)
        Me.Vorschub.TabIndex = 7
        Me.Vorschub.Text = "5"
        Me.Vorschub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(245, 158)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 19)
        Me.Label8.TabIndex = 108
        Me.Label8.Text = "Vorschub:"
        '
        'XYZustellung
        '
        Me.XYZustellung.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XYZustellung.Location = New System.Drawing.Point(367, 89)
        Me.XYZustellung.Name = "XYZustellung"
        Me.XYZustellung.Size = New System.Drawing.Size(61, 27)
        Me.XYZustellung.TabIndex = 5
        Me.XYZustellung.Text = "80"
        Me.XYZustellung.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(245, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 19)
        Me.Label6.TabIndex = 107
        Me.Label6.Text = "Zustell. (%):"
        '
        'WerkzeugFreiform
        '
        Me.WerkzeugFreiform.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WerkzeugFreiform.Location = New System.Drawing.Point(367, 122)
        Me.WerkzeugFreiform.Name = "WerkzeugFreiform"
        Me.WerkzeugFreiform.Size = New System.Drawing.Size(61, 27)
        Me.WerkzeugFreiform.TabIndex = 6
        Me.WerkzeugFreiform.Text = "148"
        Me.WerkzeugFreiform.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(245, 125)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 19)
        Me.Label7.TabIndex = 106
        Me.Label7.Text = "Werkzeug:"
        Me.ToolTip_FTasche.SetToolTip(Me.Label7, "bei Klick kann Werkzeugvariable " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "gewählt werden")
        '
        'Tiefe
        '
        Me.Tiefe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tiefe.Location = New System.Drawing.Point(367, 23)
        Me.Tiefe.Name = "Tiefe"
        Me.Tiefe.Size = New System.Drawing.Size(61, 27)
        Me.Tiefe.TabIndex = 3
        Me.Tiefe.Text = "0"
        Me.Tiefe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(245, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 19)
        Me.Label3.TabIndex = 105
        Me.Label3.Text = "Tiefe:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(245, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 19)
        Me.Label4.TabIndex = 104
        Me.Label4.Text = "Zustelltiefe:"
        '
        'Zustelltiefe
        '
        Me.Zustelltiefe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zustelltiefe.Location = New System.Drawing.Point(367, 56)
        Me.Zustelltiefe.Name = "Zustelltiefe"
        Me.Zustelltiefe.Size = New System.Drawing.Size(61, 27)
        Me.Zustelltiefe.TabIndex = 4
        Me.Zustelltiefe.Text = "0"
        Me.Zustelltiefe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VorschubZustellung
        '
        Me.VorschubZustellung.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VorschubZustellung.Location = New System.Drawing.Point(367, 188)
        Me.VorschubZustellung.Name = "VorschubZustellung"
        Me.VorschubZustellung.Size = New System.Drawing.Size(61, 27)
        Me.VorschubZustellung.TabIndex = 8
        Me.VorschubZustellung.Text = "2"
        Me.VorschubZustellung.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(245, 182)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 45)
        Me.Label1.TabIndex = 110
        Me.Label1.Text = "Vorschub Z-Zustellung:"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 42)
        Me.Label10.TabIndex = 135
        Me.Label10.Text = "Anfahr- abstand:"
        '
        'Anfahrabstand
        '
        Me.Anfahrabstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Anfahrabstand.Location = New System.Drawing.Point(102, 71)
        Me.Anfahrabstand.Name = "Anfahrabstand"
        Me.Anfahrabstand.Size = New System.Drawing.Size(61, 27)
        Me.Anfahrabstand.TabIndex = 1
        Me.Anfahrabstand.Text = "0.5"
        Me.Anfahrabstand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip_FTasche.SetToolTip(Me.Anfahrabstand, "muss größer als 0 sein")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 19)
        Me.Label2.TabIndex = 137
        Me.Label2.Text = "Abstand:"
        '
        'Abstand
        '
        Me.Abstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abstand.Location = New System.Drawing.Point(102, 23)
        Me.Abstand.Name = "Abstand"
        Me.Abstand.Size = New System.Drawing.Size(61, 27)
        Me.Abstand.TabIndex = 0
        Me.Abstand.Text = "0"
        Me.Abstand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Ellipse)
        Me.GroupBox2.Controls.Add(Me.Umgrenzung)
        Me.GroupBox2.Controls.Add(Me.Polylinie1)
        Me.GroupBox2.Controls.Add(Me.Spline1)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 258)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(230, 88)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Fräselemente"
        '
        'Ellipse
        '
        Me.Ellipse.AutoSize = True
        Me.Ellipse.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ellipse.Location = New System.Drawing.Point(108, 55)
        Me.Ellipse.Name = "Ellipse"
        Me.Ellipse.Size = New System.Drawing.Size(72, 23)
        Me.Ellipse.TabIndex = 20
        Me.Ellipse.TabStop = True
        Me.Ellipse.Text = "Ellipse"
        Me.Ellipse.UseVisualStyleBackColor = True
        '
        'Umgrenzung
        '
        Me.Umgrenzung.AutoSize = True
        Me.Umgrenzung.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Umgrenzung.Location = New System.Drawing.Point(108, 26)
        Me.Umgrenzung.Name = "Umgrenzung"
        Me.Umgrenzung.Size = New System.Drawing.Size(118, 23)
        Me.Umgrenzung.TabIndex = 19
        Me.Umgrenzung.TabStop = True
        Me.Umgrenzung.Text = "Umgrenzung"
        Me.Umgrenzung.UseVisualStyleBackColor = True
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
        Me.Spline1.TabStop = True
        Me.Spline1.Text = "Spline"
        Me.Spline1.UseVisualStyleBackColor = True
        '
        'Ändern
        '
        Me.Ändern.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ändern.Location = New System.Drawing.Point(306, 248)
        Me.Ändern.Name = "Ändern"
        Me.Ändern.Size = New System.Drawing.Size(122, 30)
        Me.Ändern.TabIndex = 9
        Me.Ändern.Text = "Ändern"
        Me.Ändern.UseVisualStyleBackColor = True
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(306, 320)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(122, 30)
        Me.OK.TabIndex = 11
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(306, 284)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 10
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 19)
        Me.Label5.TabIndex = 143
        Me.Label5.Text = "Z-Start:"
        '
        'ZStart
        '
        Me.ZStart.Enabled = False
        Me.ZStart.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZStart.Location = New System.Drawing.Point(102, 117)
        Me.ZStart.Name = "ZStart"
        Me.ZStart.Size = New System.Drawing.Size(61, 27)
        Me.ZStart.TabIndex = 2
        Me.ZStart.Text = "0"
        Me.ZStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.Location = New System.Drawing.Point(14, 158)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(178, 73)
        Me.Label9.TabIndex = 144
        Me.Label9.Text = "Wenn Z-Start = 0 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "keine Funktion (normale Bearbeitung)"
        '
        'ToolTip_FTasche
        '
        Me.ToolTip_FTasche.AutoPopDelay = 5000
        Me.ToolTip_FTasche.InitialDelay = 200
        Me.ToolTip_FTasche.IsBalloon = True
        Me.ToolTip_FTasche.ReshowDelay = 10
        '
        'CheckBox_Z_Start
        '
        Me.CheckBox_Z_Start.AutoSize = True
        Me.CheckBox_Z_Start.Location = New System.Drawing.Point(177, 122)
        Me.CheckBox_Z_Start.Name = "CheckBox_Z_Start"
        Me.CheckBox_Z_Start.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Z_Start.TabIndex = 145
        Me.CheckBox_Z_Start.UseVisualStyleBackColor = True
        '
        'WZAuswahl
        '
        Me.WZAuswahl.Image = My.Resources.Resources.WerkzeugAuswahl
        Me.WZAuswahl.Location = New System.Drawing.Point(434, 121)
        Me.WZAuswahl.Name = "WZAuswahl"
        Me.WZAuswahl.Size = New System.Drawing.Size(33, 30)
        Me.WZAuswahl.TabIndex = 146
        Me.WZAuswahl.TabStop = False
        Me.WZAuswahl.UseVisualStyleBackColor = True
        '
        'F_FTasche
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(474, 357)
        Me.ControlBox = False
        Me.Controls.Add(Me.WZAuswahl)
        Me.Controls.Add(Me.CheckBox_Z_Start)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ZStart)
        Me.Controls.Add(Me.Ändern)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Abbrechen)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Abstand)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Anfahrabstand)
        Me.Controls.Add(Me.VorschubZustellung)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Vorschub)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.XYZustellung)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.WerkzeugFreiform)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Tiefe)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Zustelltiefe)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_FTasche"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Freiform Tasche"
        Me.TopMost = True
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Vorschub As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents XYZustellung As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents WerkzeugFreiform As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tiefe As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Zustelltiefe As System.Windows.Forms.TextBox
    Friend WithEvents VorschubZustellung As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Anfahrabstand As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Abstand As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Ellipse As System.Windows.Forms.RadioButton
    Friend WithEvents Umgrenzung As System.Windows.Forms.RadioButton
    Friend WithEvents Polylinie1 As System.Windows.Forms.RadioButton
    Friend WithEvents Spline1 As System.Windows.Forms.RadioButton
    Friend WithEvents Ändern As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ZStart As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ToolTip_FTasche As System.Windows.Forms.ToolTip
    Friend WithEvents CheckBox_Z_Start As System.Windows.Forms.CheckBox
    Friend WithEvents WZAuswahl As System.Windows.Forms.Button
End Class
