<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class G_Schieben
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
        Me.Breite = New System.Windows.Forms.TextBox
        Me.Laenge = New System.Windows.Forms.TextBox
        Me.Dicke = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.OK = New System.Windows.Forms.Button
        Me.Länge = New System.Windows.Forms.Label
        Me.Abbrechen = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.SchiebenY = New System.Windows.Forms.TextBox
        Me.SchiebenX = New System.Windows.Forms.TextBox
        Me.SchiebenZ = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Breite
        '
        Me.Breite.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Breite.Location = New System.Drawing.Point(-111, -1)
        Me.Breite.Name = "Breite"
        Me.Breite.Size = New System.Drawing.Size(85, 27)
        Me.Breite.TabIndex = 24
        Me.Breite.Text = "0"
        Me.Breite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Laenge
        '
        Me.Laenge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Laenge.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Laenge.Location = New System.Drawing.Point(-111, -36)
        Me.Laenge.Name = "Laenge"
        Me.Laenge.Size = New System.Drawing.Size(85, 27)
        Me.Laenge.TabIndex = 23
        Me.Laenge.Text = "0"
        Me.Laenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dicke
        '
        Me.Dicke.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dicke.Location = New System.Drawing.Point(-111, 34)
        Me.Dicke.Name = "Dicke"
        Me.Dicke.Size = New System.Drawing.Size(85, 27)
        Me.Dicke.TabIndex = 25
        Me.Dicke.Text = "19"
        Me.Dicke.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(-189, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 19)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Breite:"
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(120, 127)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(97, 30)
        Me.OK.TabIndex = 5
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Länge
        '
        Me.Länge.AutoSize = True
        Me.Länge.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Länge.Location = New System.Drawing.Point(-189, -33)
        Me.Länge.Name = "Länge"
        Me.Länge.Size = New System.Drawing.Size(57, 19)
        Me.Länge.TabIndex = 26
        Me.Länge.Text = "Länge:"
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(9, 127)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(95, 30)
        Me.Abbrechen.TabIndex = 4
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(-189, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 19)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Dicke:"
        '
        'SchiebenY
        '
        Me.SchiebenY.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SchiebenY.Location = New System.Drawing.Point(132, 47)
        Me.SchiebenY.Name = "SchiebenY"
        Me.SchiebenY.Size = New System.Drawing.Size(85, 27)
        Me.SchiebenY.TabIndex = 1
        Me.SchiebenY.Text = "0"
        Me.SchiebenY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SchiebenX
        '
        Me.SchiebenX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SchiebenX.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SchiebenX.Location = New System.Drawing.Point(132, 12)
        Me.SchiebenX.Name = "SchiebenX"
        Me.SchiebenX.Size = New System.Drawing.Size(85, 27)
        Me.SchiebenX.TabIndex = 0
        Me.SchiebenX.Text = "0"
        Me.SchiebenX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SchiebenZ
        '
        Me.SchiebenZ.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SchiebenZ.Location = New System.Drawing.Point(132, 82)
        Me.SchiebenZ.Name = "SchiebenZ"
        Me.SchiebenZ.Size = New System.Drawing.Size(85, 27)
        Me.SchiebenZ.TabIndex = 3
        Me.SchiebenZ.Text = "0"
        Me.SchiebenZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 19)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "X-Richtung:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 19)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Y-Richtung"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 19)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Z-Richtung"
        '
        'G_Schieben
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(229, 170)
        Me.ControlBox = False
        Me.Controls.Add(Me.SchiebenY)
        Me.Controls.Add(Me.SchiebenX)
        Me.Controls.Add(Me.SchiebenZ)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Breite)
        Me.Controls.Add(Me.Laenge)
        Me.Controls.Add(Me.Dicke)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Länge)
        Me.Controls.Add(Me.Abbrechen)
        Me.Controls.Add(Me.Label2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "G_Schieben"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Schieben"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Breite As System.Windows.Forms.TextBox
    Friend WithEvents Laenge As System.Windows.Forms.TextBox
    Friend WithEvents Dicke As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Länge As System.Windows.Forms.Label
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SchiebenY As System.Windows.Forms.TextBox
    Friend WithEvents SchiebenX As System.Windows.Forms.TextBox
    Friend WithEvents SchiebenZ As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
