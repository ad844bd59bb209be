<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class D_Login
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

    Friend WithEvents PasswordLabel As Label
    Friend WithEvents Registriernummer As TextBox
    Friend WithEvents OK As Button
    Friend WithEvents Cancel As Button

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.Registriernummer = New System.Windows.Forms.TextBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Schule = New System.Windows.Forms.RadioButton()
        Me.Schüler = New System.Windows.Forms.RadioButton()
        Me.Firma = New System.Windows.Forms.RadioButton()
        Me.Passwortnummer1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordLabel.Location = New System.Drawing.Point(118, 85)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(168, 23)
        Me.PasswordLabel.TabIndex = 2
        Me.PasswordLabel.Text = "Registriernummer"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Registriernummer
        '
        Me.Registriernummer.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Registriernummer.Location = New System.Drawing.Point(122, 112)
        Me.Registriernummer.Name = "Registriernummer"
        Me.Registriernummer.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Registriernummer.Size = New System.Drawing.Size(199, 27)
        Me.Registriernummer.TabIndex = 3
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(227, 150)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 32)
        Me.OK.TabIndex = 4
        Me.OK.Text = "OK"
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel.Location = New System.Drawing.Point(122, 150)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(99, 32)
        Me.Cancel.TabIndex = 5
        Me.Cancel.Text = "Abbrechen"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 23)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "CadCam registrieren"
        '
        'Schule
        '
        Me.Schule.AutoSize = True
        Me.Schule.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Schule.Location = New System.Drawing.Point(13, 84)
        Me.Schule.Name = "Schule"
        Me.Schule.Size = New System.Drawing.Size(73, 23)
        Me.Schule.TabIndex = 7
        Me.Schule.TabStop = True
        Me.Schule.Text = "Schule"
        Me.Schule.UseVisualStyleBackColor = True
        '
        'Schüler
        '
        Me.Schüler.AutoSize = True
        Me.Schüler.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Schüler.Location = New System.Drawing.Point(13, 119)
        Me.Schüler.Name = "Schüler"
        Me.Schüler.Size = New System.Drawing.Size(79, 23)
        Me.Schüler.TabIndex = 8
        Me.Schüler.TabStop = True
        Me.Schüler.Text = "Schüler"
        Me.Schüler.UseVisualStyleBackColor = True
        '
        'Firma
        '
        Me.Firma.AutoSize = True
        Me.Firma.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Firma.Location = New System.Drawing.Point(13, 152)
        Me.Firma.Name = "Firma"
        Me.Firma.Size = New System.Drawing.Size(76, 23)
        Me.Firma.TabIndex = 9
        Me.Firma.TabStop = True
        Me.Firma.Text = "Firmen"
        Me.Firma.UseVisualStyleBackColor = True
        '
        'Passwortnummer1
        '
        Me.Passwortnummer1.BackColor = System.Drawing.SystemColors.Control
        Me.Passwortnummer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Passwortnummer1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Passwortnummer1.Location = New System.Drawing.Point(122, 48)
        Me.Passwortnummer1.Name = "Passwortnummer1"
        Me.Passwortnummer1.ReadOnly = True
        Me.Passwortnummer1.Size = New System.Drawing.Size(199, 20)
        Me.Passwortnummer1.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 19)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Nummer:"
        '
        'D_Login
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(344, 196)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Passwortnummer1)
        Me.Controls.Add(Me.Firma)
        Me.Controls.Add(Me.Schüler)
        Me.Controls.Add(Me.Schule)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Registriernummer)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "D_Login"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Testversion"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Schule As RadioButton
    Friend WithEvents Schüler As RadioButton
    Friend WithEvents Firma As RadioButton
    Friend WithEvents Label2 As Label
    Friend WithEvents Passwortnummer1 As TextBox
End Class
