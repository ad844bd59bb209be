<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_WerkzeugvariableWahl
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
        Me.components = New System.ComponentModel.Container
        Me.Wz5kom = New System.Windows.Forms.TextBox
        Me.Wz5 = New System.Windows.Forms.TextBox
        Me.Wz4kom = New System.Windows.Forms.TextBox
        Me.Wz4 = New System.Windows.Forms.TextBox
        Me.Wz3kom = New System.Windows.Forms.TextBox
        Me.Wz3 = New System.Windows.Forms.TextBox
        Me.Wz2kom = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Wz1kom = New System.Windows.Forms.TextBox
        Me.Wz2 = New System.Windows.Forms.TextBox
        Me.Wz1 = New System.Windows.Forms.TextBox
        Me.We1 = New System.Windows.Forms.Button
        Me.We2 = New System.Windows.Forms.Button
        Me.We3 = New System.Windows.Forms.Button
        Me.We4 = New System.Windows.Forms.Button
        Me.We5 = New System.Windows.Forms.Button
        Me.Schliessen = New System.Windows.Forms.Button
        Me.ToolTip_Werkzeugvariablewahl = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Wz5kom
        '
        Me.Wz5kom.Enabled = False
        Me.Wz5kom.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz5kom.Location = New System.Drawing.Point(123, 179)
        Me.Wz5kom.Name = "Wz5kom"
        Me.Wz5kom.Size = New System.Drawing.Size(191, 27)
        Me.Wz5kom.TabIndex = 121
        '
        'Wz5
        '
        Me.Wz5.Enabled = False
        Me.Wz5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz5.Location = New System.Drawing.Point(56, 179)
        Me.Wz5.Name = "Wz5"
        Me.Wz5.Size = New System.Drawing.Size(61, 27)
        Me.Wz5.TabIndex = 120
        Me.Wz5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Wz4kom
        '
        Me.Wz4kom.Enabled = False
        Me.Wz4kom.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz4kom.Location = New System.Drawing.Point(123, 146)
        Me.Wz4kom.Name = "Wz4kom"
        Me.Wz4kom.Size = New System.Drawing.Size(191, 27)
        Me.Wz4kom.TabIndex = 119
        '
        'Wz4
        '
        Me.Wz4.Enabled = False
        Me.Wz4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz4.Location = New System.Drawing.Point(56, 146)
        Me.Wz4.Name = "Wz4"
        Me.Wz4.Size = New System.Drawing.Size(61, 27)
        Me.Wz4.TabIndex = 118
        Me.Wz4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Wz3kom
        '
        Me.Wz3kom.Enabled = False
        Me.Wz3kom.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz3kom.Location = New System.Drawing.Point(123, 113)
        Me.Wz3kom.Name = "Wz3kom"
        Me.Wz3kom.Size = New System.Drawing.Size(191, 27)
        Me.Wz3kom.TabIndex = 117
        '
        'Wz3
        '
        Me.Wz3.Enabled = False
        Me.Wz3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz3.Location = New System.Drawing.Point(56, 113)
        Me.Wz3.Name = "Wz3"
        Me.Wz3.Size = New System.Drawing.Size(61, 27)
        Me.Wz3.TabIndex = 116
        Me.Wz3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Wz2kom
        '
        Me.Wz2kom.Enabled = False
        Me.Wz2kom.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz2kom.Location = New System.Drawing.Point(123, 80)
        Me.Wz2kom.Name = "Wz2kom"
        Me.Wz2kom.Size = New System.Drawing.Size(191, 27)
        Me.Wz2kom.TabIndex = 115
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(126, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 19)
        Me.Label2.TabIndex = 114
        Me.Label2.Text = "Kommentar:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(52, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 19)
        Me.Label1.TabIndex = 113
        Me.Label1.Text = "Wz. Nr.:"
        '
        'Wz1kom
        '
        Me.Wz1kom.Enabled = False
        Me.Wz1kom.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz1kom.Location = New System.Drawing.Point(123, 47)
        Me.Wz1kom.Name = "Wz1kom"
        Me.Wz1kom.Size = New System.Drawing.Size(191, 27)
        Me.Wz1kom.TabIndex = 112
        '
        'Wz2
        '
        Me.Wz2.Enabled = False
        Me.Wz2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz2.Location = New System.Drawing.Point(56, 80)
        Me.Wz2.Name = "Wz2"
        Me.Wz2.Size = New System.Drawing.Size(61, 27)
        Me.Wz2.TabIndex = 111
        Me.Wz2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Wz1
        '
        Me.Wz1.Enabled = False
        Me.Wz1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wz1.Location = New System.Drawing.Point(56, 47)
        Me.Wz1.Name = "Wz1"
        Me.Wz1.Size = New System.Drawing.Size(61, 27)
        Me.Wz1.TabIndex = 110
        Me.Wz1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'We1
        '
        Me.We1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.We1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.We1.Location = New System.Drawing.Point(9, 45)
        Me.We1.Name = "We1"
        Me.We1.Size = New System.Drawing.Size(41, 29)
        Me.We1.TabIndex = 122
        Me.We1.Text = "W1"
        Me.We1.UseVisualStyleBackColor = True
        Me.We1.Visible = False
        '
        'We2
        '
        Me.We2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.We2.Location = New System.Drawing.Point(9, 78)
        Me.We2.Name = "We2"
        Me.We2.Size = New System.Drawing.Size(41, 29)
        Me.We2.TabIndex = 123
        Me.We2.Text = "W2"
        Me.We2.UseVisualStyleBackColor = True
        Me.We2.Visible = False
        '
        'We3
        '
        Me.We3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.We3.Location = New System.Drawing.Point(9, 111)
        Me.We3.Name = "We3"
        Me.We3.Size = New System.Drawing.Size(41, 29)
        Me.We3.TabIndex = 124
        Me.We3.Text = "W3"
        Me.We3.UseVisualStyleBackColor = True
        Me.We3.Visible = False
        '
        'We4
        '
        Me.We4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.We4.Location = New System.Drawing.Point(9, 144)
        Me.We4.Name = "We4"
        Me.We4.Size = New System.Drawing.Size(41, 29)
        Me.We4.TabIndex = 125
        Me.We4.Text = "W4"
        Me.We4.UseVisualStyleBackColor = True
        Me.We4.Visible = False
        '
        'We5
        '
        Me.We5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.We5.Location = New System.Drawing.Point(9, 177)
        Me.We5.Name = "We5"
        Me.We5.Size = New System.Drawing.Size(41, 29)
        Me.We5.TabIndex = 126
        Me.We5.Text = "W5"
        Me.We5.UseVisualStyleBackColor = True
        Me.We5.Visible = False
        '
        'Schliessen
        '
        Me.Schliessen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Schliessen.Location = New System.Drawing.Point(220, 225)
        Me.Schliessen.Name = "Schliessen"
        Me.Schliessen.Size = New System.Drawing.Size(94, 29)
        Me.Schliessen.TabIndex = 127
        Me.Schliessen.Text = "abbrechen"
        Me.ToolTip_Werkzeugvariablewahl.SetToolTip(Me.Schliessen, "Wenn keine Werkzeugwahl vorgenommen wird" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "oder wenn noch keine Werkzeugvariablen angelegt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "wurden, dann abbrechen.")
        Me.Schliessen.UseVisualStyleBackColor = True
        '
        'ToolTip_Werkzeugvariablewahl
        '
        Me.ToolTip_Werkzeugvariablewahl.AutoPopDelay = 5000
        Me.ToolTip_Werkzeugvariablewahl.InitialDelay = 200
        Me.ToolTip_Werkzeugvariablewahl.IsBalloon = True
        Me.ToolTip_Werkzeugvariablewahl.ReshowDelay = 10
        '
        'F_WerkzeugvariableWahl
        '
        Me.AcceptButton = Me.Schliessen
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(323, 260)
        Me.ControlBox = False
        Me.Controls.Add(Me.Schliessen)
        Me.Controls.Add(Me.We5)
        Me.Controls.Add(Me.We4)
        Me.Controls.Add(Me.We3)
        Me.Controls.Add(Me.We2)
        Me.Controls.Add(Me.We1)
        Me.Controls.Add(Me.Wz5kom)
        Me.Controls.Add(Me.Wz5)
        Me.Controls.Add(Me.Wz4kom)
        Me.Controls.Add(Me.Wz4)
        Me.Controls.Add(Me.Wz3kom)
        Me.Controls.Add(Me.Wz3)
        Me.Controls.Add(Me.Wz2kom)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Wz1kom)
        Me.Controls.Add(Me.Wz2)
        Me.Controls.Add(Me.Wz1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_WerkzeugvariableWahl"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Werkzeug - Variable - Übernahme"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Wz5kom As System.Windows.Forms.TextBox
    Friend WithEvents Wz5 As System.Windows.Forms.TextBox
    Friend WithEvents Wz4kom As System.Windows.Forms.TextBox
    Friend WithEvents Wz4 As System.Windows.Forms.TextBox
    Friend WithEvents Wz3kom As System.Windows.Forms.TextBox
    Friend WithEvents Wz3 As System.Windows.Forms.TextBox
    Friend WithEvents Wz2kom As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Wz1kom As System.Windows.Forms.TextBox
    Friend WithEvents Wz2 As System.Windows.Forms.TextBox
    Friend WithEvents Wz1 As System.Windows.Forms.TextBox
    Friend WithEvents We1 As System.Windows.Forms.Button
    Friend WithEvents We2 As System.Windows.Forms.Button
    Friend WithEvents We3 As System.Windows.Forms.Button
    Friend WithEvents We4 As System.Windows.Forms.Button
    Friend WithEvents We5 As System.Windows.Forms.Button
    Friend WithEvents Schliessen As System.Windows.Forms.Button
    Friend WithEvents ToolTip_Werkzeugvariablewahl As System.Windows.Forms.ToolTip
End Class
