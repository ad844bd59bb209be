<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Optionen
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
        Me.Fo_Tooltip = New System.Windows.Forms.CheckBox()
        Me.Fo_Fraeslinie = New System.Windows.Forms.CheckBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.Abbrechen = New System.Windows.Forms.Button()
        Me.ToolTip_Opti = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Fo_Tooltip
        '
        Me.Fo_Tooltip.AutoSize = True
        Me.Fo_Tooltip.Location = New System.Drawing.Point(12, 12)
        Me.Fo_Tooltip.Name = "Fo_Tooltip"
        Me.Fo_Tooltip.Size = New System.Drawing.Size(142, 23)
        Me.Fo_Tooltip.TabIndex = 0
        Me.Fo_Tooltip.Text = "Hilfe verwenden"
        Me.ToolTip_Opti.SetToolTip(Me.Fo_Tooltip, "Zeigt bei den einzelnen Eingabefeldern" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "eine Hilfe an.")
        Me.Fo_Tooltip.UseVisualStyleBackColor = True
        '
        'Fo_Fraeslinie
        '
        Me.Fo_Fraeslinie.AutoSize = True
        Me.Fo_Fraeslinie.Location = New System.Drawing.Point(12, 41)
        Me.Fo_Fraeslinie.Name = "Fo_Fraeslinie"
        Me.Fo_Fraeslinie.Size = New System.Drawing.Size(177, 23)
        Me.Fo_Fraeslinie.TabIndex = 1
        Me.Fo_Fraeslinie.Text = "Fräslinien verwenden"
        Me.ToolTip_Opti.SetToolTip(Me.Fo_Fraeslinie, "Zeigt die Fräsrichtung mit Pfeilen an" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Achtung: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bei 3-D-Polyline" & _
        "n kann keine " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fräsrichtung angezeigt werden.")
        Me.Fo_Fraeslinie.UseVisualStyleBackColor = True
        '
        'OK
        '
        Me.OK.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(140, 79)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(122, 30)
        Me.OK.TabIndex = 32
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Abbrechen
        '
        Me.Abbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Abbrechen.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abbrechen.Location = New System.Drawing.Point(12, 79)
        Me.Abbrechen.Name = "Abbrechen"
        Me.Abbrechen.Size = New System.Drawing.Size(122, 30)
        Me.Abbrechen.TabIndex = 31
        Me.Abbrechen.Text = "Abbrechen"
        Me.Abbrechen.UseVisualStyleBackColor = True
        '
        'ToolTip_Opti
        '
        Me.ToolTip_Opti.Active = False
        Me.ToolTip_Opti.IsBalloon = True
        '
        'F_Optionen
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Abbrechen
        Me.ClientSize = New System.Drawing.Size(277, 119)
        Me.ControlBox = False
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Abbrechen)
        Me.Controls.Add(Me.Fo_Fraeslinie)
        Me.Controls.Add(Me.Fo_Tooltip)
        Me.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Optionen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Einstellungen"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Fo_Tooltip As System.Windows.Forms.CheckBox
    Friend WithEvents Fo_Fraeslinie As System.Windows.Forms.CheckBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Abbrechen As System.Windows.Forms.Button
    Friend WithEvents ToolTip_Opti As System.Windows.Forms.ToolTip
End Class
