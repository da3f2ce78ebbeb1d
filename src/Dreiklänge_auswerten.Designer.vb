<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dreiklänge_auswerten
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label_Dur_GS_auf = New System.Windows.Forms.Label()
        Me.Label_Moll_GS_auf = New System.Windows.Forms.Label()
        Me.Label_ver_GS_auf = New System.Windows.Forms.Label()
        Me.Label_über_Auf = New System.Windows.Forms.Label()
        Me.Label_Dur_1UK_auf = New System.Windows.Forms.Label()
        Me.Label_Moll_1UK_auf = New System.Windows.Forms.Label()
        Me.Label_ver_1UK_auf = New System.Windows.Forms.Label()
        Me.Label_Dur_2UK_auf = New System.Windows.Forms.Label()
        Me.Label_Moll_2UK_auf = New System.Windows.Forms.Label()
        Me.Label_ver_2UK_auf = New System.Windows.Forms.Label()
        Me.Label_Dur_GS_ab = New System.Windows.Forms.Label()
        Me.Label_Moll_GS_ab = New System.Windows.Forms.Label()
        Me.Label_ver_GS_ab = New System.Windows.Forms.Label()
        Me.Label_über_ab = New System.Windows.Forms.Label()
        Me.Label_Dur_1UK_ab = New System.Windows.Forms.Label()
        Me.Label_Moll_1UK_ab = New System.Windows.Forms.Label()
        Me.Label_ver_1UK_ab = New System.Windows.Forms.Label()
        Me.Label_Dur_2UK_ab = New System.Windows.Forms.Label()
        Me.Label_Moll_2UK_ab = New System.Windows.Forms.Label()
        Me.Label_ver_2UK_ab = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(343, 370)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "&Schließen"
        '
        'Label_Dur_GS_auf
        '
        Me.Label_Dur_GS_auf.AutoSize = True
        Me.Label_Dur_GS_auf.Location = New System.Drawing.Point(10, 40)
        Me.Label_Dur_GS_auf.Name = "Label_Dur_GS_auf"
        Me.Label_Dur_GS_auf.Size = New System.Drawing.Size(137, 16)
        Me.Label_Dur_GS_auf.TabIndex = 1
        Me.Label_Dur_GS_auf.Text = "Durdreiklang Grundstellung"
        '
        'Label_Moll_GS_auf
        '
        Me.Label_Moll_GS_auf.AutoSize = True
        Me.Label_Moll_GS_auf.Location = New System.Drawing.Point(10, 70)
        Me.Label_Moll_GS_auf.Name = "Label_Moll_GS_auf"
        Me.Label_Moll_GS_auf.Size = New System.Drawing.Size(138, 16)
        Me.Label_Moll_GS_auf.TabIndex = 1
        Me.Label_Moll_GS_auf.Text = "Molldreiklang Grundstellung"
        '
        'Label_ver_GS_auf
        '
        Me.Label_ver_GS_auf.AutoSize = True
        Me.Label_ver_GS_auf.Location = New System.Drawing.Point(10, 100)
        Me.Label_ver_GS_auf.Name = "Label_ver_GS_auf"
        Me.Label_ver_GS_auf.Size = New System.Drawing.Size(137, 16)
        Me.Label_ver_GS_auf.TabIndex = 1
        Me.Label_ver_GS_auf.Text = "Verminderter Grundstellung"
        '
        'Label_über_Auf
        '
        Me.Label_über_Auf.AutoSize = True
        Me.Label_über_Auf.Location = New System.Drawing.Point(10, 130)
        Me.Label_über_Auf.Name = "Label_über_Auf"
        Me.Label_über_Auf.Size = New System.Drawing.Size(117, 16)
        Me.Label_über_Auf.TabIndex = 1
        Me.Label_über_Auf.Text = "übermäßiger Dreiklang"
        '
        'Label_Dur_1UK_auf
        '
        Me.Label_Dur_1UK_auf.AutoSize = True
        Me.Label_Dur_1UK_auf.Location = New System.Drawing.Point(10, 160)
        Me.Label_Dur_1UK_auf.Name = "Label_Dur_1UK_auf"
        Me.Label_Dur_1UK_auf.Size = New System.Drawing.Size(139, 16)
        Me.Label_Dur_1UK_auf.TabIndex = 1
        Me.Label_Dur_1UK_auf.Text = "Durdreiklang 1. Umkehrung"
        '
        'Label_Moll_1UK_auf
        '
        Me.Label_Moll_1UK_auf.AutoSize = True
        Me.Label_Moll_1UK_auf.Location = New System.Drawing.Point(10, 190)
        Me.Label_Moll_1UK_auf.Name = "Label_Moll_1UK_auf"
        Me.Label_Moll_1UK_auf.Size = New System.Drawing.Size(140, 16)
        Me.Label_Moll_1UK_auf.TabIndex = 1
        Me.Label_Moll_1UK_auf.Text = "Molldreiklang 1. Umkehrung"
        '
        'Label_ver_1UK_auf
        '
        Me.Label_ver_1UK_auf.AutoSize = True
        Me.Label_ver_1UK_auf.Location = New System.Drawing.Point(10, 220)
        Me.Label_ver_1UK_auf.Name = "Label_ver_1UK_auf"
        Me.Label_ver_1UK_auf.Size = New System.Drawing.Size(139, 16)
        Me.Label_ver_1UK_auf.TabIndex = 1
        Me.Label_ver_1UK_auf.Text = "Verminderter 1. Umkehrung"
        '
        'Label_Dur_2UK_auf
        '
        Me.Label_Dur_2UK_auf.AutoSize = True
        Me.Label_Dur_2UK_auf.Location = New System.Drawing.Point(10, 250)
        Me.Label_Dur_2UK_auf.Name = "Label_Dur_2UK_auf"
        Me.Label_Dur_2UK_auf.Size = New System.Drawing.Size(139, 16)
        Me.Label_Dur_2UK_auf.TabIndex = 1
        Me.Label_Dur_2UK_auf.Text = "Durdreiklang 2. Umkehrung"
        '
        'Label_Moll_2UK_auf
        '
        Me.Label_Moll_2UK_auf.AutoSize = True
        Me.Label_Moll_2UK_auf.Location = New System.Drawing.Point(10, 280)
        Me.Label_Moll_2UK_auf.Name = "Label_Moll_2UK_auf"
        Me.Label_Moll_2UK_auf.Size = New System.Drawing.Size(140, 16)
        Me.Label_Moll_2UK_auf.TabIndex = 1
        Me.Label_Moll_2UK_auf.Text = "Molldreiklang 2. Umkehrung"
        '
        'Label_ver_2UK_auf
        '
        Me.Label_ver_2UK_auf.AutoSize = True
        Me.Label_ver_2UK_auf.Location = New System.Drawing.Point(10, 310)
        Me.Label_ver_2UK_auf.Name = "Label_ver_2UK_auf"
        Me.Label_ver_2UK_auf.Size = New System.Drawing.Size(139, 16)
        Me.Label_ver_2UK_auf.TabIndex = 1
        Me.Label_ver_2UK_auf.Text = "Verminderter 2. Umkehrung"
        '
        'Label_Dur_GS_ab
        '
        Me.Label_Dur_GS_ab.AutoSize = True
        Me.Label_Dur_GS_ab.Location = New System.Drawing.Point(386, 40)
        Me.Label_Dur_GS_ab.Name = "Label_Dur_GS_ab"
        Me.Label_Dur_GS_ab.Size = New System.Drawing.Size(137, 16)
        Me.Label_Dur_GS_ab.TabIndex = 1
        Me.Label_Dur_GS_ab.Text = "Durdreiklang Grundstellung"
        '
        'Label_Moll_GS_ab
        '
        Me.Label_Moll_GS_ab.AutoSize = True
        Me.Label_Moll_GS_ab.Location = New System.Drawing.Point(386, 70)
        Me.Label_Moll_GS_ab.Name = "Label_Moll_GS_ab"
        Me.Label_Moll_GS_ab.Size = New System.Drawing.Size(138, 16)
        Me.Label_Moll_GS_ab.TabIndex = 1
        Me.Label_Moll_GS_ab.Text = "Molldreiklang Grundstellung"
        '
        'Label_ver_GS_ab
        '
        Me.Label_ver_GS_ab.AutoSize = True
        Me.Label_ver_GS_ab.Location = New System.Drawing.Point(386, 100)
        Me.Label_ver_GS_ab.Name = "Label_ver_GS_ab"
        Me.Label_ver_GS_ab.Size = New System.Drawing.Size(137, 16)
        Me.Label_ver_GS_ab.TabIndex = 1
        Me.Label_ver_GS_ab.Text = "Verminderter Grundstellung"
        '
        'Label_über_ab
        '
        Me.Label_über_ab.AutoSize = True
        Me.Label_über_ab.Location = New System.Drawing.Point(386, 130)
        Me.Label_über_ab.Name = "Label_über_ab"
        Me.Label_über_ab.Size = New System.Drawing.Size(117, 16)
        Me.Label_über_ab.TabIndex = 1
        Me.Label_über_ab.Text = "übermäßiger Dreiklang"
        '
        'Label_Dur_1UK_ab
        '
        Me.Label_Dur_1UK_ab.AutoSize = True
        Me.Label_Dur_1UK_ab.Location = New System.Drawing.Point(386, 160)
        Me.Label_Dur_1UK_ab.Name = "Label_Dur_1UK_ab"
        Me.Label_Dur_1UK_ab.Size = New System.Drawing.Size(139, 16)
        Me.Label_Dur_1UK_ab.TabIndex = 1
        Me.Label_Dur_1UK_ab.Text = "Durdreiklang 1. Umkehrung"
        '
        'Label_Moll_1UK_ab
        '
        Me.Label_Moll_1UK_ab.AutoSize = True
        Me.Label_Moll_1UK_ab.Location = New System.Drawing.Point(386, 190)
        Me.Label_Moll_1UK_ab.Name = "Label_Moll_1UK_ab"
        Me.Label_Moll_1UK_ab.Size = New System.Drawing.Size(140, 16)
        Me.Label_Moll_1UK_ab.TabIndex = 1
        Me.Label_Moll_1UK_ab.Text = "Molldreiklang 1. Umkehrung"
        '
        'Label_ver_1UK_ab
        '
        Me.Label_ver_1UK_ab.AutoSize = True
        Me.Label_ver_1UK_ab.Location = New System.Drawing.Point(386, 220)
        Me.Label_ver_1UK_ab.Name = "Label_ver_1UK_ab"
        Me.Label_ver_1UK_ab.Size = New System.Drawing.Size(139, 16)
        Me.Label_ver_1UK_ab.TabIndex = 1
        Me.Label_ver_1UK_ab.Text = "Verminderter 1. Umkehrung"
        '
        'Label_Dur_2UK_ab
        '
        Me.Label_Dur_2UK_ab.AutoSize = True
        Me.Label_Dur_2UK_ab.Location = New System.Drawing.Point(386, 250)
        Me.Label_Dur_2UK_ab.Name = "Label_Dur_2UK_ab"
        Me.Label_Dur_2UK_ab.Size = New System.Drawing.Size(139, 16)
        Me.Label_Dur_2UK_ab.TabIndex = 1
        Me.Label_Dur_2UK_ab.Text = "Durdreiklang 2. Umkehrung"
        '
        'Label_Moll_2UK_ab
        '
        Me.Label_Moll_2UK_ab.AutoSize = True
        Me.Label_Moll_2UK_ab.Location = New System.Drawing.Point(386, 280)
        Me.Label_Moll_2UK_ab.Name = "Label_Moll_2UK_ab"
        Me.Label_Moll_2UK_ab.Size = New System.Drawing.Size(140, 16)
        Me.Label_Moll_2UK_ab.TabIndex = 1
        Me.Label_Moll_2UK_ab.Text = "Molldreiklang 2. Umkehrung"
        '
        'Label_ver_2UK_ab
        '
        Me.Label_ver_2UK_ab.AutoSize = True
        Me.Label_ver_2UK_ab.Location = New System.Drawing.Point(386, 310)
        Me.Label_ver_2UK_ab.Name = "Label_ver_2UK_ab"
        Me.Label_ver_2UK_ab.Size = New System.Drawing.Size(139, 16)
        Me.Label_ver_2UK_ab.TabIndex = 1
        Me.Label_ver_2UK_ab.Text = "Verminderter 2. Umkehrung"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Aufwärts"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(377, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Abwärts"
        '
        'Dreiklänge_auswerten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(760, 417)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label_Dur_GS_auf)
        Me.Controls.Add(Me.Label_Moll_GS_auf)
        Me.Controls.Add(Me.Label_ver_GS_auf)
        Me.Controls.Add(Me.Label_über_Auf)
        Me.Controls.Add(Me.Label_Dur_1UK_auf)
        Me.Controls.Add(Me.Label_Moll_1UK_auf)
        Me.Controls.Add(Me.Label_ver_1UK_auf)
        Me.Controls.Add(Me.Label_Dur_2UK_auf)
        Me.Controls.Add(Me.Label_Moll_2UK_auf)
        Me.Controls.Add(Me.Label_ver_2UK_auf)
        Me.Controls.Add(Me.Label_Dur_GS_ab)
        Me.Controls.Add(Me.Label_Moll_GS_ab)
        Me.Controls.Add(Me.Label_ver_GS_ab)
        Me.Controls.Add(Me.Label_über_ab)
        Me.Controls.Add(Me.Label_Dur_1UK_ab)
        Me.Controls.Add(Me.Label_Moll_1UK_ab)
        Me.Controls.Add(Me.Label_ver_1UK_ab)
        Me.Controls.Add(Me.Label_Dur_2UK_ab)
        Me.Controls.Add(Me.Label_Moll_2UK_ab)
        Me.Controls.Add(Me.Label_ver_2UK_ab)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximumSize = New System.Drawing.Size(776, 455)
        Me.MinimumSize = New System.Drawing.Size(776, 455)
        Me.Name = "Dreiklänge_auswerten"
        Me.Text = "Auswertung Dreiklänge"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label_Dur_GS_auf As System.Windows.Forms.Label
    Friend WithEvents Label_Moll_GS_auf As System.Windows.Forms.Label
    Friend WithEvents Label_ver_GS_auf As System.Windows.Forms.Label
    Friend WithEvents Label_über_Auf As System.Windows.Forms.Label
    Friend WithEvents Label_Dur_1UK_auf As System.Windows.Forms.Label
    Friend WithEvents Label_Moll_1UK_auf As System.Windows.Forms.Label
    Friend WithEvents Label_ver_1UK_auf As System.Windows.Forms.Label
    Friend WithEvents Label_Dur_2UK_auf As System.Windows.Forms.Label
    Friend WithEvents Label_Moll_2UK_auf As System.Windows.Forms.Label
    Friend WithEvents Label_ver_2UK_auf As System.Windows.Forms.Label
    Friend WithEvents Label_Dur_GS_ab As System.Windows.Forms.Label
    Friend WithEvents Label_Moll_GS_ab As System.Windows.Forms.Label
    Friend WithEvents Label_ver_GS_ab As System.Windows.Forms.Label
    Friend WithEvents Label_über_ab As System.Windows.Forms.Label
    Friend WithEvents Label_Dur_1UK_ab As System.Windows.Forms.Label
    Friend WithEvents Label_Moll_1UK_ab As System.Windows.Forms.Label
    Friend WithEvents Label_ver_1UK_ab As System.Windows.Forms.Label
    Friend WithEvents Label_Dur_2UK_ab As System.Windows.Forms.Label
    Friend WithEvents Label_Moll_2UK_ab As System.Windows.Forms.Label
    Friend WithEvents Label_ver_2UK_ab As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
