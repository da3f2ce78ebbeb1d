<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stufen_hören_Auswerten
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblDurStufen = New System.Windows.Forms.Label()
        Me.Label_d1 = New System.Windows.Forms.Label()
        Me.Label_d2 = New System.Windows.Forms.Label()
        Me.Label_d2ha = New System.Windows.Forms.Label()
        Me.Label_d3 = New System.Windows.Forms.Label()
        Me.Label_d4 = New System.Windows.Forms.Label()
        Me.Label_d4ha = New System.Windows.Forms.Label()
        Me.Label_d5 = New System.Windows.Forms.Label()
        Me.Label_d6 = New System.Windows.Forms.Label()
        Me.Label_d7ta = New System.Windows.Forms.Label()
        Me.Label_d7 = New System.Windows.Forms.Label()
        Me.Label_m1 = New System.Windows.Forms.Label()
        Me.Label_m2 = New System.Windows.Forms.Label()
        Me.Label_m3 = New System.Windows.Forms.Label()
        Me.Label_m4 = New System.Windows.Forms.Label()
        Me.Label_m4ha = New System.Windows.Forms.Label()
        Me.Label_m5 = New System.Windows.Forms.Label()
        Me.Label_m6 = New System.Windows.Forms.Label()
        Me.Label_m6ha = New System.Windows.Forms.Label()
        Me.Label_m7 = New System.Windows.Forms.Label()
        Me.Label_m7ha = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(386, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 16)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Die Stufen in Moll"
        '
        'LblDurStufen
        '
        Me.LblDurStufen.AutoSize = True
        Me.LblDurStufen.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurStufen.Location = New System.Drawing.Point(10, 9)
        Me.LblDurStufen.Name = "LblDurStufen"
        Me.LblDurStufen.Size = New System.Drawing.Size(99, 16)
        Me.LblDurStufen.TabIndex = 25
        Me.LblDurStufen.Text = "Die Stufen in Dur"
        '
        'Label_d1
        '
        Me.Label_d1.AutoSize = True
        Me.Label_d1.Location = New System.Drawing.Point(20, 31)
        Me.Label_d1.Name = "Label_d1"
        Me.Label_d1.Size = New System.Drawing.Size(51, 13)
        Me.Label_d1.TabIndex = 18
        Me.Label_d1.Text = "Grundton"
        '
        'Label_d2
        '
        Me.Label_d2.AutoSize = True
        Me.Label_d2.Location = New System.Drawing.Point(20, 61)
        Me.Label_d2.Name = "Label_d2"
        Me.Label_d2.Size = New System.Drawing.Size(65, 13)
        Me.Label_d2.TabIndex = 19
        Me.Label_d2.Text = "zweite Stufe"
        '
        'Label_d2ha
        '
        Me.Label_d2ha.AutoSize = True
        Me.Label_d2ha.Location = New System.Drawing.Point(20, 91)
        Me.Label_d2ha.Name = "Label_d2ha"
        Me.Label_d2ha.Size = New System.Drawing.Size(132, 13)
        Me.Label_d2ha.TabIndex = 16
        Me.Label_d2ha.Text = "hochalterierte zweite Stufe"
        '
        'Label_d3
        '
        Me.Label_d3.AutoSize = True
        Me.Label_d3.Location = New System.Drawing.Point(20, 121)
        Me.Label_d3.Name = "Label_d3"
        Me.Label_d3.Size = New System.Drawing.Size(58, 13)
        Me.Label_d3.TabIndex = 17
        Me.Label_d3.Text = "dritte Stufe"
        '
        'Label_d4
        '
        Me.Label_d4.AutoSize = True
        Me.Label_d4.Location = New System.Drawing.Point(20, 151)
        Me.Label_d4.Name = "Label_d4"
        Me.Label_d4.Size = New System.Drawing.Size(61, 13)
        Me.Label_d4.TabIndex = 20
        Me.Label_d4.Text = "vierte Stufe"
        '
        'Label_d4ha
        '
        Me.Label_d4ha.AutoSize = True
        Me.Label_d4ha.Location = New System.Drawing.Point(20, 181)
        Me.Label_d4ha.Name = "Label_d4ha"
        Me.Label_d4ha.Size = New System.Drawing.Size(128, 13)
        Me.Label_d4ha.TabIndex = 23
        Me.Label_d4ha.Text = "hochalterierte vierte Stufe"
        '
        'Label_d5
        '
        Me.Label_d5.AutoSize = True
        Me.Label_d5.Location = New System.Drawing.Point(20, 211)
        Me.Label_d5.Name = "Label_d5"
        Me.Label_d5.Size = New System.Drawing.Size(62, 13)
        Me.Label_d5.TabIndex = 24
        Me.Label_d5.Text = "fünfte Stufe"
        '
        'Label_d6
        '
        Me.Label_d6.AutoSize = True
        Me.Label_d6.Location = New System.Drawing.Point(20, 241)
        Me.Label_d6.Name = "Label_d6"
        Me.Label_d6.Size = New System.Drawing.Size(72, 13)
        Me.Label_d6.TabIndex = 21
        Me.Label_d6.Text = "sechste Stufe"
        '
        'Label_d7ta
        '
        Me.Label_d7ta.AutoSize = True
        Me.Label_d7ta.Location = New System.Drawing.Point(20, 271)
        Me.Label_d7ta.Name = "Label_d7ta"
        Me.Label_d7ta.Size = New System.Drawing.Size(120, 13)
        Me.Label_d7ta.TabIndex = 22
        Me.Label_d7ta.Text = "tiefalterierte siebte Stufe"
        '
        'Label_d7
        '
        Me.Label_d7.AutoSize = True
        Me.Label_d7.Location = New System.Drawing.Point(20, 301)
        Me.Label_d7.Name = "Label_d7"
        Me.Label_d7.Size = New System.Drawing.Size(39, 13)
        Me.Label_d7.TabIndex = 15
        Me.Label_d7.Text = "Leitton"
        '
        'Label_m1
        '
        Me.Label_m1.AutoSize = True
        Me.Label_m1.Location = New System.Drawing.Point(396, 31)
        Me.Label_m1.Name = "Label_m1"
        Me.Label_m1.Size = New System.Drawing.Size(51, 13)
        Me.Label_m1.TabIndex = 8
        Me.Label_m1.Text = "Grundton"
        '
        'Label_m2
        '
        Me.Label_m2.AutoSize = True
        Me.Label_m2.Location = New System.Drawing.Point(396, 61)
        Me.Label_m2.Name = "Label_m2"
        Me.Label_m2.Size = New System.Drawing.Size(65, 13)
        Me.Label_m2.TabIndex = 9
        Me.Label_m2.Text = "zweite Stufe"
        '
        'Label_m3
        '
        Me.Label_m3.AutoSize = True
        Me.Label_m3.Location = New System.Drawing.Point(396, 91)
        Me.Label_m3.Name = "Label_m3"
        Me.Label_m3.Size = New System.Drawing.Size(58, 13)
        Me.Label_m3.TabIndex = 7
        Me.Label_m3.Text = "dritte Stufe"
        '
        'Label_m4
        '
        Me.Label_m4.AutoSize = True
        Me.Label_m4.Location = New System.Drawing.Point(396, 121)
        Me.Label_m4.Name = "Label_m4"
        Me.Label_m4.Size = New System.Drawing.Size(61, 13)
        Me.Label_m4.TabIndex = 5
        Me.Label_m4.Text = "vierte Stufe"
        '
        'Label_m4ha
        '
        Me.Label_m4ha.AutoSize = True
        Me.Label_m4ha.Location = New System.Drawing.Point(396, 151)
        Me.Label_m4ha.Name = "Label_m4ha"
        Me.Label_m4ha.Size = New System.Drawing.Size(128, 13)
        Me.Label_m4ha.TabIndex = 6
        Me.Label_m4ha.Text = "hochalterierte vierte Stufe"
        '
        'Label_m5
        '
        Me.Label_m5.AutoSize = True
        Me.Label_m5.Location = New System.Drawing.Point(396, 181)
        Me.Label_m5.Name = "Label_m5"
        Me.Label_m5.Size = New System.Drawing.Size(62, 13)
        Me.Label_m5.TabIndex = 13
        Me.Label_m5.Text = "fünfte Stufe"
        '
        'Label_m6
        '
        Me.Label_m6.AutoSize = True
        Me.Label_m6.Location = New System.Drawing.Point(396, 211)
        Me.Label_m6.Name = "Label_m6"
        Me.Label_m6.Size = New System.Drawing.Size(72, 13)
        Me.Label_m6.TabIndex = 14
        Me.Label_m6.Text = "sechste Stufe"
        '
        'Label_m6ha
        '
        Me.Label_m6ha.AutoSize = True
        Me.Label_m6ha.Location = New System.Drawing.Point(396, 241)
        Me.Label_m6ha.Name = "Label_m6ha"
        Me.Label_m6ha.Size = New System.Drawing.Size(139, 13)
        Me.Label_m6ha.TabIndex = 12
        Me.Label_m6ha.Text = "hochalterierte sechste Stufe"
        '
        'Label_m7
        '
        Me.Label_m7.AutoSize = True
        Me.Label_m7.Location = New System.Drawing.Point(396, 271)
        Me.Label_m7.Name = "Label_m7"
        Me.Label_m7.Size = New System.Drawing.Size(63, 13)
        Me.Label_m7.TabIndex = 10
        Me.Label_m7.Text = "siebte Stufe"
        '
        'Label_m7ha
        '
        Me.Label_m7ha.AutoSize = True
        Me.Label_m7ha.Location = New System.Drawing.Point(396, 301)
        Me.Label_m7ha.Name = "Label_m7ha"
        Me.Label_m7ha.Size = New System.Drawing.Size(39, 13)
        Me.Label_m7ha.TabIndex = 11
        Me.Label_m7ha.Text = "Leitton"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(343, 351)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 28)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "&Schließen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Stufen_hören_Auswerten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(760, 417)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblDurStufen)
        Me.Controls.Add(Me.Label_d1)
        Me.Controls.Add(Me.Label_d2)
        Me.Controls.Add(Me.Label_d2ha)
        Me.Controls.Add(Me.Label_d3)
        Me.Controls.Add(Me.Label_d4)
        Me.Controls.Add(Me.Label_d4ha)
        Me.Controls.Add(Me.Label_d5)
        Me.Controls.Add(Me.Label_d6)
        Me.Controls.Add(Me.Label_d7ta)
        Me.Controls.Add(Me.Label_d7)
        Me.Controls.Add(Me.Label_m1)
        Me.Controls.Add(Me.Label_m2)
        Me.Controls.Add(Me.Label_m3)
        Me.Controls.Add(Me.Label_m4)
        Me.Controls.Add(Me.Label_m4ha)
        Me.Controls.Add(Me.Label_m5)
        Me.Controls.Add(Me.Label_m6)
        Me.Controls.Add(Me.Label_m6ha)
        Me.Controls.Add(Me.Label_m7)
        Me.Controls.Add(Me.Label_m7ha)
        Me.Controls.Add(Me.Button1)
        Me.MaximumSize = New System.Drawing.Size(776, 455)
        Me.MinimumSize = New System.Drawing.Size(776, 455)
        Me.Name = "Stufen_hören_Auswerten"
        Me.Text = "Stufen hören Auswerten"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblDurStufen As System.Windows.Forms.Label
    Friend WithEvents Label_d1 As System.Windows.Forms.Label
    Friend WithEvents Label_d2 As System.Windows.Forms.Label
    Friend WithEvents Label_d2ha As System.Windows.Forms.Label
    Friend WithEvents Label_d3 As System.Windows.Forms.Label
    Friend WithEvents Label_d4 As System.Windows.Forms.Label
    Friend WithEvents Label_d4ha As System.Windows.Forms.Label
    Friend WithEvents Label_d5 As System.Windows.Forms.Label
    Friend WithEvents Label_d6 As System.Windows.Forms.Label
    Friend WithEvents Label_d7ta As System.Windows.Forms.Label
    Friend WithEvents Label_d7 As System.Windows.Forms.Label
    Friend WithEvents Label_m1 As System.Windows.Forms.Label
    Friend WithEvents Label_m2 As System.Windows.Forms.Label
    Friend WithEvents Label_m3 As System.Windows.Forms.Label
    Friend WithEvents Label_m4 As System.Windows.Forms.Label
    Friend WithEvents Label_m4ha As System.Windows.Forms.Label
    Friend WithEvents Label_m5 As System.Windows.Forms.Label
    Friend WithEvents Label_m6 As System.Windows.Forms.Label
    Friend WithEvents Label_m6ha As System.Windows.Forms.Label
    Friend WithEvents Label_m7 As System.Windows.Forms.Label
    Friend WithEvents Label_m7ha As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
