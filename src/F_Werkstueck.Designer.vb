<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Werkstueck
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.Fertigteil = New System.Windows.Forms.GroupBox()
        Me.Breite = New System.Windows.Forms.TextBox()
        Me.Laenge = New System.Windows.Forms.TextBox()
        Me.Dicke = New System.Windows.Forms.TextBox()
        Me.Länge = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RohteilZ = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RohteilY = New System.Windows.Forms.TextBox()
        Me.RohteilX = New System.Windows.Forms.TextBox()
        Me.FertigteilY = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FertigteilX = New System.Windows.Forms.TextBox()
        Me.Rohteil = New System.Windows.Forms.GroupBox()
        Me.AufmassY = New System.Windows.Forms.TextBox()
        Me.AufmassX = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PLBox = New System.Windows.Forms.CheckBox()
        Me.ToolTip_Werkstueck = New System.Windows.Forms.ToolTip(Me.components)
        Me.Ändern = New System.Windows.Forms.Button()
        Me.Fertigteil.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Rohteil.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(349, 347)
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
        Me.Abbrechen.Location = New System.Drawing.Point(349, 311)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 14
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'Fertigteil
        '
        Me.Fertigteil.BackColor = System.Drawing.SystemColors.Control
        Me.Fertigteil.Controls.Add(Me.Breite)
        Me.Fertigteil.Controls.Add(Me.Laenge)
        Me.Fertigteil.Controls.Add(Me.Dicke)
        Me.Fertigteil.Controls.Add(Me.Länge)
        Me.Fertigteil.Controls.Add(Me.Label1)
        Me.Fertigteil.Controls.Add(Me.Label2)
        Me.Fertigteil.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fertigteil.Location = New System.Drawing.Point(12, 12)
        Me.Fertigteil.Name = "Fertigteil"
        Me.Fertigteil.Size = New System.Drawing.Size(215, 138)
        Me.Fertigteil.TabIndex = 0
        Me.Fertigteil.TabStop = False
        Me.Fertigteil.Text = "Fertigteil"
        '
        'Breite
        '
        Me.Breite.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Breite.Location = New System.Drawing.Point(112, 64)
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
        Me.Laenge.Location = New System.Drawing.Point(112, 31)
        Me.Laenge.Name = "Laenge"
        Me.Laenge.Size = New System.Drawing.Size(85, 27)
        Me.Laenge.TabIndex = 1
        Me.Laenge.Text = "0"
        Me.Laenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dicke
        '
        Me.Dicke.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dicke.Location = New System.Drawing.Point(112, 97)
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
        Me.GroupBox1.Controls.Add(Me.RohteilZ)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.RohteilY)
        Me.GroupBox1.Controls.Add(Me.RohteilX)
        Me.GroupBox1.Controls.Add(Me.FertigteilY)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.FertigteilX)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(274, 13)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(197, 221)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Versatzmaße"
        '
        'RohteilZ
        '
        Me.RohteilZ.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RohteilZ.Location = New System.Drawing.Point(118, 180)
        Me.RohteilZ.Margin = New System.Windows.Forms.Padding(4)
        Me.RohteilZ.Name = "RohteilZ"
        Me.RohteilZ.Size = New System.Drawing.Size(65, 27)
        Me.RohteilZ.TabIndex = 12
        Me.RohteilZ.Text = "0"
        Me.RohteilZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip_Werkstueck.SetToolTip(Me.RohteilZ, "Z-Verschiebung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Schablonen-Dicke")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 183)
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
        Me.Label4.Location = New System.Drawing.Point(7, 148)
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
        Me.Label3.Location = New System.Drawing.Point(8, 113)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 19)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Rohteil in X:"
        '
        'RohteilY
        '
        Me.RohteilY.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RohteilY.Location = New System.Drawing.Point(118, 145)
        Me.RohteilY.Margin = New System.Windows.Forms.Padding(4)
        Me.RohteilY.Name = "RohteilY"
        Me.RohteilY.Size = New System.Drawing.Size(65, 27)
        Me.RohteilY.TabIndex = 11
        Me.RohteilY.Text = "0"
        Me.RohteilY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RohteilX
        '
        Me.RohteilX.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RohteilX.Location = New System.Drawing.Point(118, 110)
        Me.RohteilX.Margin = New System.Windows.Forms.Padding(4)
        Me.RohteilX.Name = "RohteilX"
        Me.RohteilX.Size = New System.Drawing.Size(65, 27)
        Me.RohteilX.TabIndex = 10
        Me.RohteilX.Text = "0"
        Me.RohteilX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FertigteilY
        '
        Me.FertigteilY.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FertigteilY.Location = New System.Drawing.Point(118, 65)
        Me.FertigteilY.Margin = New System.Windows.Forms.Padding(4)
        Me.FertigteilY.Name = "FertigteilY"
        Me.FertigteilY.Size = New System.Drawing.Size(65, 27)
        Me.FertigteilY.TabIndex = 9
        Me.FertigteilY.Text = "0"
        Me.FertigteilY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 68)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 19)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Fertigteil in Y:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 33)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(108, 19)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Fertigteil in X:"
        '
        'FertigteilX
        '
        Me.FertigteilX.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FertigteilX.Location = New System.Drawing.Point(118, 30)
        Me.FertigteilX.Margin = New System.Windows.Forms.Padding(4)
        Me.FertigteilX.Name = "FertigteilX"
        Me.FertigteilX.Size = New System.Drawing.Size(65, 27)
        Me.FertigteilX.TabIndex = 8
        Me.FertigteilX.Text = "0"
        Me.FertigteilX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Rohteil
        '
        Me.Rohteil.BackColor = System.Drawing.SystemColors.Control
        Me.Rohteil.Controls.Add(Me.AufmassY)
        Me.Rohteil.Controls.Add(Me.AufmassX)
        Me.Rohteil.Controls.Add(Me.Label8)
        Me.Rohteil.Controls.Add(Me.Label9)
        Me.Rohteil.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rohteil.Location = New System.Drawing.Point(12, 161)
        Me.Rohteil.Name = "Rohteil"
        Me.Rohteil.Size = New System.Drawing.Size(215, 109)
        Me.Rohteil.TabIndex = 4
        Me.Rohteil.TabStop = False
        Me.Rohteil.Text = "Rohteil"
        '
        'AufmassY
        '
        Me.AufmassY.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AufmassY.Location = New System.Drawing.Point(112, 65)
        Me.AufmassY.Name = "AufmassY"
        Me.AufmassY.Size = New System.Drawing.Size(85, 27)
        Me.AufmassY.TabIndex = 6
        Me.AufmassY.Text = "0"
        Me.AufmassY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AufmassX
        '
        Me.AufmassX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AufmassX.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AufmassX.Location = New System.Drawing.Point(112, 32)
        Me.AufmassX.Name = "AufmassX"
        Me.AufmassX.Size = New System.Drawing.Size(85, 27)
        Me.AufmassX.TabIndex = 5
        Me.AufmassX.Text = "0"
        Me.AufmassX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 19)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Aufmaß X:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 19)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Aufmaß Y:"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(12, 273)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(215, 41)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Wenn Länge od. Breite 0 dann auf Bildschirm bestimmen"
        '
        'PLBox
        '
        Me.PLBox.AutoSize = True
        Me.PLBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLBox.Location = New System.Drawing.Point(281, 241)
        Me.PLBox.Name = "PLBox"
        Me.PLBox.Size = New System.Drawing.Size(190, 23)
        Me.PLBox.TabIndex = 13
        Me.PLBox.Text = "Werkstück automatisch"
        Me.PLBox.UseVisualStyleBackColor = True
        '
        'ToolTip_Werkstueck
        '
        Me.ToolTip_Werkstueck.AutoPopDelay = 5000
        Me.ToolTip_Werkstueck.InitialDelay = 200
        Me.ToolTip_Werkstueck.IsBalloon = True
        Me.ToolTip_Werkstueck.ReshowDelay = 10
        '
        'Ändern
        '
        Me.Ändern.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ändern.Location = New System.Drawing.Point(349, 275)
        Me.Ändern.Name = "Ändern"
        Me.Ändern.Size = New System.Drawing.Size(122, 30)
        Me.Ändern.TabIndex = 29
        Me.Ändern.Text = "Ändern"
        Me.ToolTip_Werkstueck.SetToolTip(Me.Ändern, "Ändert nur die Dicke, Rohteilaufmaße" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "und Versatzmaße des Werkstückes.")
        Me.Ändern.UseVisualStyleBackColor = True
        '
        'F_Werkstueck
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(484, 385)
        Me.ControlBox = False
        Me.Controls.Add(Me.Ändern)
        Me.Controls.Add(Me.PLBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Rohteil)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Fertigteil)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Abbrechen)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Werkstueck"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Werkstück"
        Me.TopMost = True
        Me.Fertigteil.ResumeLayout(False)
        Me.Fertigteil.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Rohteil.ResumeLayout(False)
        Me.Rohteil.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents Fertigteil As System.Windows.Forms.GroupBox
    Friend WithEvents Breite As System.Windows.Forms.TextBox
    Friend WithEvents Laenge As System.Windows.Forms.TextBox
    Friend WithEvents Dicke As System.Windows.Forms.TextBox
    Friend WithEvents Länge As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RohteilY As System.Windows.Forms.TextBox
    Friend WithEvents RohteilX As System.Windows.Forms.TextBox
    Friend WithEvents FertigteilY As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FertigteilX As System.Windows.Forms.TextBox
    Friend WithEvents RohteilZ As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Rohteil As System.Windows.Forms.GroupBox
    Friend WithEvents AufmassY As System.Windows.Forms.TextBox
    Friend WithEvents AufmassX As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PLBox As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip_Werkstueck As System.Windows.Forms.ToolTip
    Friend WithEvents Ändern As System.Windows.Forms.Button
End Class
