<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Einzelbohrung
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Bohrdurchmesser = New System.Windows.Forms.TextBox()
        Me.Bohrtiefe = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Bo350 = New System.Windows.Forms.RadioButton()
        Me.Bo150 = New System.Windows.Forms.RadioButton()
        Me.Bo120 = New System.Windows.Forms.RadioButton()
        Me.Bo100 = New System.Windows.Forms.RadioButton()
        Me.Bo80 = New System.Windows.Forms.RadioButton()
        Me.Bo60 = New System.Windows.Forms.RadioButton()
        Me.Bo52 = New System.Windows.Forms.RadioButton()
        Me.Bo50 = New System.Windows.Forms.RadioButton()
        Me.Bo40 = New System.Windows.Forms.RadioButton()
        Me.Bo35 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(143, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 19)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Durchmesser:"
        '
        'Bohrdurchmesser
        '
        Me.Bohrdurchmesser.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bohrdurchmesser.Location = New System.Drawing.Point(250, 55)
        Me.Bohrdurchmesser.Name = "Bohrdurchmesser"
        Me.Bohrdurchmesser.Size = New System.Drawing.Size(61, 27)
        Me.Bohrdurchmesser.TabIndex = 4
        Me.Bohrdurchmesser.Text = "0"
        Me.Bohrdurchmesser.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bohrtiefe
        '
        Me.Bohrtiefe.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bohrtiefe.Location = New System.Drawing.Point(250, 22)
        Me.Bohrtiefe.Name = "Bohrtiefe"
        Me.Bohrtiefe.Size = New System.Drawing.Size(61, 27)
        Me.Bohrtiefe.TabIndex = 5
        Me.Bohrtiefe.Text = "0"
        Me.Bohrtiefe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(143, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 19)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Tiefe:"
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(189, 295)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(122, 30)
        Me.OK.TabIndex = 20
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(189, 259)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 19
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Bo350)
        Me.GroupBox1.Controls.Add(Me.Bo150)
        Me.GroupBox1.Controls.Add(Me.Bo120)
        Me.GroupBox1.Controls.Add(Me.Bo100)
        Me.GroupBox1.Controls.Add(Me.Bo80)
        Me.GroupBox1.Controls.Add(Me.Bo60)
        Me.GroupBox1.Controls.Add(Me.Bo52)
        Me.GroupBox1.Controls.Add(Me.Bo50)
        Me.GroupBox1.Controls.Add(Me.Bo40)
        Me.GroupBox1.Controls.Add(Me.Bo35)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(109, 318)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Durchmesser"
        '
        'Bo350
        '
        Me.Bo350.AutoSize = True
        Me.Bo350.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bo350.Location = New System.Drawing.Point(6, 286)
        Me.Bo350.Name = "Bo350"
        Me.Bo350.Size = New System.Drawing.Size(78, 23)
        Me.Bo350.TabIndex = 31
        Me.Bo350.TabStop = True
        Me.Bo350.Text = "35 mm"
        Me.Bo350.UseVisualStyleBackColor = True
        '
        'Bo150
        '
        Me.Bo150.AutoSize = True
        Me.Bo150.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bo150.Location = New System.Drawing.Point(6, 257)
        Me.Bo150.Name = "Bo150"
        Me.Bo150.Size = New System.Drawing.Size(78, 23)
        Me.Bo150.TabIndex = 30
        Me.Bo150.TabStop = True
        Me.Bo150.Text = "15 mm"
        Me.Bo150.UseVisualStyleBackColor = True
        '
        'Bo120
        '
        Me.Bo120.AutoSize = True
        Me.Bo120.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bo120.Location = New System.Drawing.Point(6, 228)
        Me.Bo120.Name = "Bo120"
        Me.Bo120.Size = New System.Drawing.Size(78, 23)
        Me.Bo120.TabIndex = 29
        Me.Bo120.TabStop = True
        Me.Bo120.Text = "12 mm"
        Me.Bo120.UseVisualStyleBackColor = True
        '
        'Bo100
        '
        Me.Bo100.AutoSize = True
        Me.Bo100.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bo100.Location = New System.Drawing.Point(6, 199)
        Me.Bo100.Name = "Bo100"
        Me.Bo100.Size = New System.Drawing.Size(78, 23)
        Me.Bo100.TabIndex = 28
        Me.Bo100.TabStop = True
        Me.Bo100.Text = "10 mm"
        Me.Bo100.UseVisualStyleBackColor = True
        '
        'Bo80
        '
        Me.Bo80.AutoSize = True
        Me.Bo80.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bo80.Location = New System.Drawing.Point(6, 170)
        Me.Bo80.Name = "Bo80"
        Me.Bo80.Size = New System.Drawing.Size(69, 23)
        Me.Bo80.TabIndex = 27
        Me.Bo80.TabStop = True
        Me.Bo80.Text = "8 mm"
        Me.Bo80.UseVisualStyleBackColor = True
        '
        'Bo60
        '
        Me.Bo60.AutoSize = True
        Me.Bo60.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bo60.Location = New System.Drawing.Point(6, 141)
        Me.Bo60.Name = "Bo60"
        Me.Bo60.Size = New System.Drawing.Size(69, 23)
        Me.Bo60.TabIndex = 26
        Me.Bo60.TabStop = True
        Me.Bo60.Text = "6 mm"
        Me.Bo60.UseVisualStyleBackColor = True
        '
        'Bo52
        '
        Me.Bo52.AutoSize = True
        Me.Bo52.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bo52.Location = New System.Drawing.Point(6, 112)
        Me.Bo52.Name = "Bo52"
        Me.Bo52.Size = New System.Drawing.Size(83, 23)
        Me.Bo52.TabIndex = 25
        Me.Bo52.TabStop = True
        Me.Bo52.Text = "5.2 mm"
        Me.Bo52.UseVisualStyleBackColor = True
        '
        'Bo50
        '
        Me.Bo50.AutoSize = True
        Me.Bo50.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bo50.Location = New System.Drawing.Point(6, 83)
        Me.Bo50.Name = "Bo50"
        Me.Bo50.Size = New System.Drawing.Size(69, 23)
        Me.Bo50.TabIndex = 24
        Me.Bo50.TabStop = True
        Me.Bo50.Text = "5 mm"
        Me.Bo50.UseVisualStyleBackColor = True
        '
        'Bo40
        '
        Me.Bo40.AutoSize = True
        Me.Bo40.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bo40.Location = New System.Drawing.Point(6, 54)
        Me.Bo40.Name = "Bo40"
        Me.Bo40.Size = New System.Drawing.Size(69, 23)
        Me.Bo40.TabIndex = 23
        Me.Bo40.TabStop = True
        Me.Bo40.Text = "4 mm"
        Me.Bo40.UseVisualStyleBackColor = True
        '
        'Bo35
        '
        Me.Bo35.AutoSize = True
        Me.Bo35.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bo35.Location = New System.Drawing.Point(6, 25)
        Me.Bo35.Name = "Bo35"
        Me.Bo35.Size = New System.Drawing.Size(83, 23)
        Me.Bo35.TabIndex = 22
        Me.Bo35.TabStop = True
        Me.Bo35.Text = "3.5 mm"
        Me.Bo35.UseVisualStyleBackColor = True
        '
        'F_Einzelbohrung
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(324, 337)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Bohrdurchmesser)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Abbrechen)
        Me.Controls.Add(Me.Bohrtiefe)
        Me.Controls.Add(Me.Label4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Einzelbohrung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Einzelbohrung"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Bohrdurchmesser As System.Windows.Forms.TextBox
    Friend WithEvents Bohrtiefe As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Bo350 As System.Windows.Forms.RadioButton
    Friend WithEvents Bo150 As System.Windows.Forms.RadioButton
    Friend WithEvents Bo120 As System.Windows.Forms.RadioButton
    Friend WithEvents Bo100 As System.Windows.Forms.RadioButton
    Friend WithEvents Bo80 As System.Windows.Forms.RadioButton
    Friend WithEvents Bo60 As System.Windows.Forms.RadioButton
    Friend WithEvents Bo52 As System.Windows.Forms.RadioButton
    Friend WithEvents Bo50 As System.Windows.Forms.RadioButton
    Friend WithEvents Bo40 As System.Windows.Forms.RadioButton
    Friend WithEvents Bo35 As System.Windows.Forms.RadioButton
End Class
