<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HTasche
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
        Me.Hoehe = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Winkel = New System.Windows.Forms.TextBox()
        Me.ZAchse = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Laenge = New System.Windows.Forms.TextBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.Vorschub = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Eckenradius = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Werkzeug = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Tiefe = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Zustelltiefe = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Anfahrabstand = New System.Windows.Forms.TextBox()
        Me.ToolTipHTasche = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Hoehe
        '
        Me.Hoehe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hoehe.Location = New System.Drawing.Point(102, 88)
        Me.Hoehe.Name = "Hoehe"
        Me.Hoehe.Size = New System.Drawing.Size(61, 27)
        Me.Hoehe.TabIndex = 2
        Me.Hoehe.Text = "0"
        Me.Hoehe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 19)
        Me.Label5.TabIndex = 131
        Me.Label5.Text = "Höhe:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 124)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 19)
        Me.Label9.TabIndex = 130
        Me.Label9.Text = "Winkel:"
        '
        'Winkel
        '
        Me.Winkel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Winkel.Location = New System.Drawing.Point(102, 121)
        Me.Winkel.Name = "Winkel"
        Me.Winkel.Size = New System.Drawing.Size(61, 27)
        Me.Winkel.TabIndex = 3
        Me.Winkel.Text = "0"
        Me.Winkel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipHTasche.SetToolTip(Me.Winkel, "   0 Grad = X+" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "180 Grad = X-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "90 Grad = Y+" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "270 " &
        "Grad = Y-")
        '
        'ZAchse
        '
        Me.ZAchse.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZAchse.Location = New System.Drawing.Point(102, 22)
        Me.ZAchse.Name = "ZAchse"
        Me.ZAchse.Size = New System.Drawing.Size(61, 27)
        Me.ZAchse.TabIndex = 0
        Me.ZAchse.Text = "0"
        Me.ZAchse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 19)
        Me.Label1.TabIndex = 129
        Me.Label1.Text = "Z-Achse:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 19)
        Me.Label2.TabIndex = 128
        Me.Label2.Text = "Länge:"
        '
        'Laenge
        '
        Me.Laenge.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Laenge.Location = New System.Drawing.Point(101, 55)
        Me.Laenge.Name = "Laenge"
        Me.Laenge.Size = New System.Drawing.Size(61, 27)
        Me.Laenge.TabIndex = 1
        Me.Laenge.Text = "0"
        Me.Laenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OK
        '
        Me.OK.AccessibleDescription = ""
        Me.OK.AccessibleName = ""
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(227, 202)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(122, 30)
        Me.OK.TabIndex = 10
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(99, 202)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 11
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'Vorschub
        '
        Me.Vorschub.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vorschub.Location = New System.Drawing.Point(288, 154)
        Me.Vorschub.Name = "Vorschub"
        Me.Vorschub.Size = New System.Drawing.Size(61, 27)
        Me.Vorschub.TabIndex = 9
        Me.Vorschub.Text = "5"
        Me.Vorschub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(183, 157)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 19)
        Me.Label8.TabIndex = 127
        Me.Label8.Text = "Vorschub:"
        '
        'Eckenradius
        '
        Me.Eckenradius.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eckenradius.Location = New System.Drawing.Point(288, 88)
        Me.Eckenradius.Name = "Eckenradius"
        Me.Eckenradius.Size = New System.Drawing.Size(61, 27)
        Me.Eckenradius.TabIndex = 7
        Me.Eckenradius.Text = "0"
        Me.Eckenradius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(183, 91)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 19)
        Me.Label6.TabIndex = 126
        Me.Label6.Text = "Eckradius:"
        '
        'Werkzeug
        '
        Me.Werkzeug.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Werkzeug.Location = New System.Drawing.Point(288, 121)
        Me.Werkzeug.Name = "Werkzeug"
        Me.Werkzeug.Size = New System.Drawing.Size(61, 27)
        Me.Werkzeug.TabIndex = 8
        Me.Werkzeug.Text = "400"
        Me.Werkzeug.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(183, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 19)
        Me.Label7.TabIndex = 125
        Me.Label7.Text = "Werkzeug:"
        '
        'Tiefe
        '
        Me.Tiefe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tiefe.Location = New System.Drawing.Point(288, 22)
        Me.Tiefe.Name = "Tiefe"
        Me.Tiefe.Size = New System.Drawing.Size(61, 27)
        Me.Tiefe.TabIndex = 5
        Me.Tiefe.Text = "0"
        Me.Tiefe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(183, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 19)
        Me.Label3.TabIndex = 124
        Me.Label3.Text = "Tiefe:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(183, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 19)
        Me.Label4.TabIndex = 123
        Me.Label4.Text = "Zustelltiefe:"
        '
        'Zustelltiefe
        '
        Me.Zustelltiefe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zustelltiefe.Location = New System.Drawing.Point(288, 55)
        Me.Zustelltiefe.Name = "Zustelltiefe"
        Me.Zustelltiefe.Size = New System.Drawing.Size(61, 27)
        Me.Zustelltiefe.TabIndex = 6
        Me.Zustelltiefe.Text = "0"
        Me.Zustelltiefe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 157)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 42)
        Me.Label10.TabIndex = 133
        Me.Label10.Text = "Anfahr- abstand:"
        '
        'Anfahrabstand
        '
        Me.Anfahrabstand.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Anfahrabstand.Location = New System.Drawing.Point(101, 154)
        Me.Anfahrabstand.Name = "Anfahrabstand"
        Me.Anfahrabstand.Size = New System.Drawing.Size(61, 27)
        Me.Anfahrabstand.TabIndex = 4
        Me.Anfahrabstand.Text = "10"
        Me.Anfahrabstand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolTipHTasche
        '
        Me.ToolTipHTasche.AutoPopDelay = 5000
        Me.ToolTipHTasche.InitialDelay = 200
        Me.ToolTipHTasche.ReshowDelay = 10
        '
        'F_HTasche
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(364, 244)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Anfahrabstand)
        Me.Controls.Add(Me.Hoehe)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Winkel)
        Me.Controls.Add(Me.ZAchse)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Laenge)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Abbrechen)
        Me.Controls.Add(Me.Vorschub)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Eckenradius)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Werkzeug)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Tiefe)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Zustelltiefe)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_HTasche"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horizontale Tasche"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Hoehe As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Winkel As System.Windows.Forms.TextBox
    Friend WithEvents ZAchse As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Laenge As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents Vorschub As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Eckenradius As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Werkzeug As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tiefe As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Zustelltiefe As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Anfahrabstand As System.Windows.Forms.TextBox
    Friend WithEvents ToolTipHTasche As System.Windows.Forms.ToolTip
End Class
