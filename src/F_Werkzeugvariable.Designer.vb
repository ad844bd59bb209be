<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Werkzeugvariable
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
        Me.Wz2 = New System.Windows.Forms.TextBox()
        Me.LaWz2 = New System.Windows.Forms.Label()
        Me.Wz1 = New System.Windows.Forms.TextBox()
        Me.LaWz1 = New System.Windows.Forms.Label()
        Me.Wz1kom = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Wz2kom = New System.Windows.Forms.TextBox()
        Me.W1Loe = New System.Windows.Forms.Button()
        Me.W2Loe = New System.Windows.Forms.Button()
        Me.W3Loe = New System.Windows.Forms.Button()
        Me.Wz3kom = New System.Windows.Forms.TextBox()
        Me.Wz3 = New System.Windows.Forms.TextBox()
        Me.LaWz3 = New System.Windows.Forms.Label()
        Me.W4Loe = New System.Windows.Forms.Button()
        Me.Wz4kom = New System.Windows.Forms.TextBox()
        Me.Wz4 = New System.Windows.Forms.TextBox()
        Me.LaWz4 = New System.Windows.Forms.Label()
        Me.W5Loe = New System.Windows.Forms.Button()
        Me.Wz5kom = New System.Windows.Forms.TextBox()
        Me.Wz5 = New System.Windows.Forms.TextBox()
        Me.LaWz5 = New System.Windows.Forms.Label()
        Me.W_alle_löschen = New System.Windows.Forms.Button()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Wz2
        '
        Me.Wz2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz2.Location = New System.Drawing.Point(58, 84)
        Me.Wz2.MaxLength = 3
        Me.Wz2.Name = "Wz2"
        Me.Wz2.Size = New System.Drawing.Size(61, 27)
        Me.Wz2.TabIndex = 2
        Me.Wz2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LaWz2
        '
        Me.LaWz2.AutoSize = True
        Me.LaWz2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaWz2.Location = New System.Drawing.Point(20, 87)
        Me.LaWz2.Name = "LaWz2"
        Me.LaWz2.Size = New System.Drawing.Size(32, 19)
        Me.LaWz2.TabIndex = 92
        Me.LaWz2.Text = "W2"
        '
        'Wz1
        '
        Me.Wz1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz1.Location = New System.Drawing.Point(58, 51)
        Me.Wz1.MaxLength = 3
        Me.Wz1.Name = "Wz1"
        Me.Wz1.Size = New System.Drawing.Size(61, 27)
        Me.Wz1.TabIndex = 0
        Me.Wz1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LaWz1
        '
        Me.LaWz1.AutoSize = True
        Me.LaWz1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaWz1.Location = New System.Drawing.Point(20, 54)
        Me.LaWz1.Name = "LaWz1"
        Me.LaWz1.Size = New System.Drawing.Size(32, 19)
        Me.LaWz1.TabIndex = 91
        Me.LaWz1.Text = "W1"
        '
        'Wz1kom
        '
        Me.Wz1kom.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz1kom.Location = New System.Drawing.Point(125, 51)
        Me.Wz1kom.Name = "Wz1kom"
        Me.Wz1kom.Size = New System.Drawing.Size(191, 27)
        Me.Wz1kom.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(54, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 19)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "Wz. Nr.:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(128, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 19)
        Me.Label2.TabIndex = 95
        Me.Label2.Text = "Kommentar:"
        '
        'Wz2kom
        '
        Me.Wz2kom.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz2kom.Location = New System.Drawing.Point(125, 84)
        Me.Wz2kom.Name = "Wz2kom"
        Me.Wz2kom.Size = New System.Drawing.Size(191, 27)
        Me.Wz2kom.TabIndex = 3
        '
        'W1Loe
        '
        Me.W1Loe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.W1Loe.ForeColor = System.Drawing.Color.Red
        Me.W1Loe.Location = New System.Drawing.Point(322, 51)
        Me.W1Loe.Name = "W1Loe"
        Me.W1Loe.Size = New System.Drawing.Size(27, 27)
        Me.W1Loe.TabIndex = 97
        Me.W1Loe.TabStop = False
        Me.W1Loe.Text = "X"
        Me.W1Loe.UseVisualStyleBackColor = True
        '
        'W2Loe
        '
        Me.W2Loe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.W2Loe.ForeColor = System.Drawing.Color.Red
        Me.W2Loe.Location = New System.Drawing.Point(322, 84)
        Me.W2Loe.Name = "W2Loe"
        Me.W2Loe.Size = New System.Drawing.Size(27, 27)
        Me.W2Loe.TabIndex = 98
        Me.W2Loe.TabStop = False
        Me.W2Loe.Text = "X"
        Me.W2Loe.UseVisualStyleBackColor = True
        '
        'W3Loe
        '
        Me.W3Loe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.W3Loe.ForeColor = System.Drawing.Color.Red
        Me.W3Loe.Location = New System.Drawing.Point(322, 117)
        Me.W3Loe.Name = "W3Loe"
        Me.W3Loe.Size = New System.Drawing.Size(27, 27)
        Me.W3Loe.TabIndex = 102
        Me.W3Loe.TabStop = False
        Me.W3Loe.Text = "X"
        Me.W3Loe.UseVisualStyleBackColor = True
        '
        'Wz3kom
        '
        Me.Wz3kom.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz3kom.Location = New System.Drawing.Point(125, 117)
        Me.Wz3kom.Name = "Wz3kom"
        Me.Wz3kom.Size = New System.Drawing.Size(191, 27)
        Me.Wz3kom.TabIndex = 5
        '
        'Wz3
        '
        Me.Wz3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz3.Location = New System.Drawing.Point(58, 117)
        Me.Wz3.MaxLength = 3
        Me.Wz3.Name = "Wz3"
        Me.Wz3.Size = New System.Drawing.Size(61, 27)
        Me.Wz3.TabIndex = 4
        Me.Wz3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LaWz3
        '
        Me.LaWz3.AutoSize = True
        Me.LaWz3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaWz3.Location = New System.Drawing.Point(20, 120)
        Me.LaWz3.Name = "LaWz3"
        Me.LaWz3.Size = New System.Drawing.Size(32, 19)
        Me.LaWz3.TabIndex = 100
        Me.LaWz3.Text = "W3"
        '
        'W4Loe
        '
        Me.W4Loe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.W4Loe.ForeColor = System.Drawing.Color.Red
        Me.W4Loe.Location = New System.Drawing.Point(322, 150)
        Me.W4Loe.Name = "W4Loe"
        Me.W4Loe.Size = New System.Drawing.Size(27, 27)
        Me.W4Loe.TabIndex = 106
        Me.W4Loe.TabStop = False
        Me.W4Loe.Text = "X"
        Me.W4Loe.UseVisualStyleBackColor = True
        '
        'Wz4kom
        '
        Me.Wz4kom.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz4kom.Location = New System.Drawing.Point(125, 150)
        Me.Wz4kom.Name = "Wz4kom"
        Me.Wz4kom.Size = New System.Drawing.Size(191, 27)
        Me.Wz4kom.TabIndex = 7
        '
        'Wz4
        '
        Me.Wz4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz4.Location = New System.Drawing.Point(58, 150)
        Me.Wz4.MaxLength = 3
        Me.Wz4.Name = "Wz4"
        Me.Wz4.Size = New System.Drawing.Size(61, 27)
        Me.Wz4.TabIndex = 6
        Me.Wz4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LaWz4
        '
        Me.LaWz4.AutoSize = True
        Me.LaWz4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaWz4.Location = New System.Drawing.Point(20, 153)
        Me.LaWz4.Name = "LaWz4"
        Me.LaWz4.Size = New System.Drawing.Size(32, 19)
        Me.LaWz4.TabIndex = 104
        Me.LaWz4.Text = "W4"
        '
        'W5Loe
        '
        Me.W5Loe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.W5Loe.ForeColor = System.Drawing.Color.Red
        Me.W5Loe.Location = New System.Drawing.Point(322, 183)
        Me.W5Loe.Name = "W5Loe"
        Me.W5Loe.Size = New System.Drawing.Size(27, 27)
        Me.W5Loe.TabIndex = 110
        Me.W5Loe.TabStop = False
        Me.W5Loe.Text = "X"
        Me.W5Loe.UseVisualStyleBackColor = True
        '
        'Wz5kom
        '
        Me.Wz5kom.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz5kom.Location = New System.Drawing.Point(125, 183)
        Me.Wz5kom.Name = "Wz5kom"
        Me.Wz5kom.Size = New System.Drawing.Size(191, 27)
        Me.Wz5kom.TabIndex = 9
        '
        'Wz5
        '
        Me.Wz5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz5.Location = New System.Drawing.Point(58, 183)
        Me.Wz5.MaxLength = 3
        Me.Wz5.Name = "Wz5"
        Me.Wz5.Size = New System.Drawing.Size(61, 27)
        Me.Wz5.TabIndex = 8
        Me.Wz5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LaWz5
        '
        Me.LaWz5.AutoSize = True
        Me.LaWz5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaWz5.Location = New System.Drawing.Point(20, 186)
        Me.LaWz5.Name = "LaWz5"
        Me.LaWz5.Size = New System.Drawing.Size(32, 19)
        Me.LaWz5.TabIndex = 108
        Me.LaWz5.Text = "W5"
        '
        'W_alle_löschen
        '
        Me.W_alle_löschen.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.W_alle_löschen.ForeColor = System.Drawing.Color.Red
        Me.W_alle_löschen.Location = New System.Drawing.Point(355, 51)
        Me.W_alle_löschen.Name = "W_alle_löschen"
        Me.W_alle_löschen.Size = New System.Drawing.Size(27, 159)
        Me.W_alle_löschen.TabIndex = 111
        Me.W_alle_löschen.TabStop = False
        Me.W_alle_löschen.Text = "X"
        Me.W_alle_löschen.UseVisualStyleBackColor = True
        '
        'OK
        '
        Me.OK.AccessibleDescription = ""
        Me.OK.AccessibleName = ""
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(260, 237)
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
        Me.Abbrechen.Location = New System.Drawing.Point(132, 237)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 10
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'F_Werkzeugvariable
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(401, 286)
        Me.ControlBox = False
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Abbrechen)
        Me.Controls.Add(Me.W_alle_löschen)
        Me.Controls.Add(Me.W5Loe)
        Me.Controls.Add(Me.Wz5kom)
        Me.Controls.Add(Me.Wz5)
        Me.Controls.Add(Me.LaWz5)
        Me.Controls.Add(Me.W4Loe)
        Me.Controls.Add(Me.Wz4kom)
        Me.Controls.Add(Me.Wz4)
        Me.Controls.Add(Me.LaWz4)
        Me.Controls.Add(Me.W3Loe)
        Me.Controls.Add(Me.Wz3kom)
        Me.Controls.Add(Me.Wz3)
        Me.Controls.Add(Me.LaWz3)
        Me.Controls.Add(Me.W2Loe)
        Me.Controls.Add(Me.W1Loe)
        Me.Controls.Add(Me.Wz2kom)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Wz1kom)
        Me.Controls.Add(Me.Wz2)
        Me.Controls.Add(Me.LaWz2)
        Me.Controls.Add(Me.Wz1)
        Me.Controls.Add(Me.LaWz1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Werkzeugvariable"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Werkzeugvariable anlegen"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Wz2 As System.Windows.Forms.TextBox
    Friend WithEvents LaWz2 As System.Windows.Forms.Label
    Friend WithEvents Wz1 As System.Windows.Forms.TextBox
    Friend WithEvents LaWz1 As System.Windows.Forms.Label
    Friend WithEvents Wz1kom As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Wz2kom As System.Windows.Forms.TextBox
    Friend WithEvents W1Loe As System.Windows.Forms.Button
    Friend WithEvents W2Loe As System.Windows.Forms.Button
    Friend WithEvents W3Loe As System.Windows.Forms.Button
    Friend WithEvents Wz3kom As System.Windows.Forms.TextBox
    Friend WithEvents Wz3 As System.Windows.Forms.TextBox
    Friend WithEvents LaWz3 As System.Windows.Forms.Label
    Friend WithEvents W4Loe As System.Windows.Forms.Button
    Friend WithEvents Wz4kom As System.Windows.Forms.TextBox
    Friend WithEvents Wz4 As System.Windows.Forms.TextBox
    Friend WithEvents LaWz4 As System.Windows.Forms.Label
    Friend WithEvents W5Loe As System.Windows.Forms.Button
    Friend WithEvents Wz5kom As System.Windows.Forms.TextBox
    Friend WithEvents Wz5 As System.Windows.Forms.TextBox
    Friend WithEvents LaWz5 As System.Windows.Forms.Label
    Friend WithEvents W_alle_löschen As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
End Class
