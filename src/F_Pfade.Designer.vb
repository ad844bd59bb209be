<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Pfade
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
        Dim GroupBox16 As System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label()
        Me.WarteZeit = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Dat = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Werkzeuge = New System.Windows.Forms.TextBox()
        Me.Komponente = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CNCProgrammordner = New System.Windows.Forms.TextBox()
        Me.DXFOrdner = New System.Windows.Forms.TextBox()
        Me.Werkzeugvar = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.DXF_Import = New System.Windows.Forms.TextBox()
        Me.BPP5_ini = New System.Windows.Forms.TextBox()
        Me.Cad_Cam = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Ein_Speichern = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        GroupBox16 = New System.Windows.Forms.GroupBox()
        GroupBox16.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox16
        '
        GroupBox16.BackColor = System.Drawing.Color.Transparent
        GroupBox16.Controls.Add(Me.Label5)
        GroupBox16.Controls.Add(Me.WarteZeit)
        GroupBox16.Controls.Add(Me.Label4)
        GroupBox16.Controls.Add(Me.Dat)
        GroupBox16.Controls.Add(Me.Label7)
        GroupBox16.Controls.Add(Me.Werkzeuge)
        GroupBox16.Controls.Add(Me.Komponente)
        GroupBox16.Controls.Add(Me.Label8)
        GroupBox16.Controls.Add(Me.Label1)
        GroupBox16.Controls.Add(Me.Label2)
        GroupBox16.Controls.Add(Me.CNCProgrammordner)
        GroupBox16.Controls.Add(Me.DXFOrdner)
        GroupBox16.Controls.Add(Me.Werkzeugvar)
        GroupBox16.Controls.Add(Me.Label3)
        GroupBox16.Controls.Add(Me.Label51)
        GroupBox16.Controls.Add(Me.Label52)
        GroupBox16.Controls.Add(Me.DXF_Import)
        GroupBox16.Controls.Add(Me.BPP5_ini)
        GroupBox16.Controls.Add(Me.Cad_Cam)
        GroupBox16.Controls.Add(Me.Label53)
        GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        GroupBox16.Location = New System.Drawing.Point(23, 13)
        GroupBox16.Margin = New System.Windows.Forms.Padding(4)
        GroupBox16.Name = "GroupBox16"
        GroupBox16.Padding = New System.Windows.Forms.Padding(2)
        GroupBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        GroupBox16.Size = New System.Drawing.Size(793, 372)
        GroupBox16.TabIndex = 26
        GroupBox16.TabStop = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 334)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 20)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Wartezeit:"
        '
        'WarteZeit
        '
        Me.WarteZeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarteZeit.Location = New System.Drawing.Point(196, 331)
        Me.WarteZeit.Margin = New System.Windows.Forms.Padding(4)
        Me.WarteZeit.MaxLength = 100
        Me.WarteZeit.Name = "WarteZeit"
        Me.WarteZeit.Size = New System.Drawing.Size(591, 26)
        Me.WarteZeit.TabIndex = 25
        Me.WarteZeit.Text = "2000"
        Me.ToolTip1.SetToolTip(Me.WarteZeit, "Wartezeit zum Speichern:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Werte von ca. 500 - 2500")
        '
        'Label4
        '
        Me.Label4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 300)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 20)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Dat:"
        '
        'Dat
        '
        Me.Dat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat.Location = New System.Drawing.Point(196, 297)
        Me.Dat.Margin = New System.Windows.Forms.Padding(4)
        Me.Dat.MaxLength = 100
        Me.Dat.Name = "Dat"
        Me.Dat.Size = New System.Drawing.Size(591, 26)
        Me.Dat.TabIndex = 19
        Me.Dat.Text = "C:\Program Files\Autodesk\CadCam\Dat\"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 233)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(123, 20)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Werkzeugbilder:"
        '
        'Werkzeuge
        '
        Me.Werkzeuge.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Werkzeuge.Location = New System.Drawing.Point(196, 229)
        Me.Werkzeuge.Margin = New System.Windows.Forms.Padding(4)
        Me.Werkzeuge.MaxLength = 100
        Me.Werkzeuge.Name = "Werkzeuge"
        Me.Werkzeuge.Size = New System.Drawing.Size(591, 26)
        Me.Werkzeuge.TabIndex = 16
        Me.Werkzeuge.Text = "C:\WW4\A1\tlg\"
        Me.ToolTip1.SetToolTip(Me.Werkzeuge, "Ordner für Werkzeugbilder")
        '
        'Komponente
        '
        Me.Komponente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Komponente.Location = New System.Drawing.Point(196, 263)
        Me.Komponente.Margin = New System.Windows.Forms.Padding(4)
        Me.Komponente.MaxLength = 100
        Me.Komponente.Name = "Komponente"
        Me.Komponente.Size = New System.Drawing.Size(591, 26)
        Me.Komponente.TabIndex = 17
        Me.Komponente.Text = "C:\Program Files\Autodesk\CadCam\"
        Me.ToolTip1.SetToolTip(Me.Komponente, "Ordner für Komponenten")
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 267)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 20)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Komponenten:"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 130)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 20)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "DXF Ordner:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 165)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 20)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Woodwop Programme:"
        '
        'CNCProgrammordner
        '
        Me.CNCProgrammordner.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNCProgrammordner.Location = New System.Drawing.Point(196, 161)
        Me.CNCProgrammordner.Margin = New System.Windows.Forms.Padding(4)
        Me.CNCProgrammordner.MaxLength = 100
        Me.CNCProgrammordner.Name = "CNCProgrammordner"
        Me.CNCProgrammordner.Size = New System.Drawing.Size(591, 26)
        Me.CNCProgrammordner.TabIndex = 11
        Me.CNCProgrammordner.Text = "C:\WW4\A1\mp4\"
        '
        'DXFOrdner
        '
        Me.DXFOrdner.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DXFOrdner.Location = New System.Drawing.Point(196, 127)
        Me.DXFOrdner.Margin = New System.Windows.Forms.Padding(4)
        Me.DXFOrdner.MaxLength = 100
        Me.DXFOrdner.Name = "DXFOrdner"
        Me.DXFOrdner.Size = New System.Drawing.Size(591, 26)
        Me.DXFOrdner.TabIndex = 9
        Me.DXFOrdner.Text = "C:\WW4\DXF\"
        '
        'Werkzeugvar
        '
        Me.Werkzeugvar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Werkzeugvar.Location = New System.Drawing.Point(196, 195)
        Me.Werkzeugvar.Margin = New System.Windows.Forms.Padding(4)
        Me.Werkzeugvar.MaxLength = 100
        Me.Werkzeugvar.Name = "Werkzeugvar"
        Me.Werkzeugvar.Size = New System.Drawing.Size(591, 26)
        Me.Werkzeugvar.TabIndex = 12
        Me.Werkzeugvar.Text = "C:\WW4\A1\mp4\"
        Me.ToolTip1.SetToolTip(Me.Werkzeugvar, "Ordner für Werkzeugvariable")
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 199)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 20)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Werkzeugvariable:"
        '
        'Label51
        '
        Me.Label51.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(8, 28)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(72, 20)
        Me.Label51.TabIndex = 8
        Me.Label51.Text = "BPP5 ini:"
        '
        'Label52
        '
        Me.Label52.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(8, 63)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(96, 20)
        Me.Label52.TabIndex = 7
        Me.Label52.Text = "DXF Import:"
        '
        'DXF_Import
        '
        Me.DXF_Import.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DXF_Import.Location = New System.Drawing.Point(196, 59)
        Me.DXF_Import.Margin = New System.Windows.Forms.Padding(4)
        Me.DXF_Import.MaxLength = 100
        Me.DXF_Import.Name = "DXF_Import"
        Me.DXF_Import.Size = New System.Drawing.Size(591, 26)
        Me.DXF_Import.TabIndex = 1
        Me.DXF_Import.Text = "C:\Program Files (x86)\Homag Group\woodWOP6\programs\Bpp5\"
        Me.ToolTip1.SetToolTip(Me.DXF_Import, "Ordner für Postprozessor")
        '
        'BPP5_ini
        '
        Me.BPP5_ini.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BPP5_ini.Location = New System.Drawing.Point(196, 25)
        Me.BPP5_ini.Margin = New System.Windows.Forms.Padding(4)
        Me.BPP5_ini.MaxLength = 100
        Me.BPP5_ini.Name = "BPP5_ini"
        Me.BPP5_ini.Size = New System.Drawing.Size(591, 26)
        Me.BPP5_ini.TabIndex = 0
        Me.BPP5_ini.Text = "C:\Program Files\Autodesk\cadcam\LBS.ini"
        Me.ToolTip1.SetToolTip(Me.BPP5_ini, "Postprozessor Inidataei" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(deutsche Angabe vom Ordner)")
        '
        'Cad_Cam
        '
        Me.Cad_Cam.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cad_Cam.Location = New System.Drawing.Point(196, 93)
        Me.Cad_Cam.Margin = New System.Windows.Forms.Padding(4)
        Me.Cad_Cam.MaxLength = 100
        Me.Cad_Cam.Name = "Cad_Cam"
        Me.Cad_Cam.Size = New System.Drawing.Size(591, 26)
        Me.Cad_Cam.TabIndex = 2
        Me.Cad_Cam.Text = "C:\Program Files\Autodesk\CadCam\"
        Me.ToolTip1.SetToolTip(Me.Cad_Cam, "Installationsordner CadCam")
        '
        'Label53
        '
        Me.Label53.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(8, 97)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(75, 20)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "CadCam:"
        '
        'Ein_Speichern
        '
        Me.Ein_Speichern.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ein_Speichern.Location = New System.Drawing.Point(717, 392)
        Me.Ein_Speichern.Name = "Ein_Speichern"
        Me.Ein_Speichern.Size = New System.Drawing.Size(99, 35)
        Me.Ein_Speichern.TabIndex = 31
        Me.Ein_Speichern.Text = "Speichern"
        Me.Ein_Speichern.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(587, 392)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 35)
        Me.Button1.TabIndex = 41
        Me.Button1.Text = "Abbrechen"
        Me.ToolTip1.SetToolTip(Me.Button1, "Wenn nichts gespeichert werden soll")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'F_Pfade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 440)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Ein_Speichern)
        Me.Controls.Add(GroupBox16)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Pfade"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pfadeinstellungen für CadCam"
        GroupBox16.ResumeLayout(False)
        GroupBox16.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Ein_Speichern As System.Windows.Forms.Button
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents DXF_Import As System.Windows.Forms.TextBox
    Friend WithEvents BPP5_ini As System.Windows.Forms.TextBox
    Friend WithEvents Cad_Cam As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Dat As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Werkzeuge As System.Windows.Forms.TextBox
    Friend WithEvents Komponente As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CNCProgrammordner As System.Windows.Forms.TextBox
    Friend WithEvents DXFOrdner As System.Windows.Forms.TextBox
    Friend WithEvents Werkzeugvar As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents WarteZeit As System.Windows.Forms.TextBox
End Class
