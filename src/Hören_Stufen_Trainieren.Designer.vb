<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hören_Stufen_Trainieren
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Hören_Stufen_Trainieren))
        Me.AxWindowsMediaPlayer2 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageDur = New System.Windows.Forms.TabPage()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.cmdKadenzDur = New System.Windows.Forms.Button()
        Me.cmdZieltonDur = New System.Windows.Forms.Button()
        Me.CmdAufgabeDur = New System.Windows.Forms.Button()
        Me.cmdEndeDur = New System.Windows.Forms.Button()
        Me.RadD7 = New System.Windows.Forms.RadioButton()
        Me.Radd1 = New System.Windows.Forms.RadioButton()
        Me.RadD7ta = New System.Windows.Forms.RadioButton()
        Me.RadD2 = New System.Windows.Forms.RadioButton()
        Me.RadD6 = New System.Windows.Forms.RadioButton()
        Me.RadD2ha = New System.Windows.Forms.RadioButton()
        Me.RadD5 = New System.Windows.Forms.RadioButton()
        Me.RadD3 = New System.Windows.Forms.RadioButton()
        Me.RadD4ha = New System.Windows.Forms.RadioButton()
        Me.RadD4 = New System.Windows.Forms.RadioButton()
        Me.TabPageMoll = New System.Windows.Forms.TabPage()
        Me.cmdEndeMoll = New System.Windows.Forms.Button()
        Me.cmdZieltonMoll = New System.Windows.Forms.Button()
        Me.cmdNeueTonartMoll = New System.Windows.Forms.Button()
        Me.cmdTonartMoll = New System.Windows.Forms.Button()
        Me.Radm1 = New System.Windows.Forms.RadioButton()
        Me.Radm2 = New System.Windows.Forms.RadioButton()
        Me.Radm3 = New System.Windows.Forms.RadioButton()
        Me.Radm4 = New System.Windows.Forms.RadioButton()
        Me.Radm4ha = New System.Windows.Forms.RadioButton()
        Me.Radm5 = New System.Windows.Forms.RadioButton()
        Me.Radm6 = New System.Windows.Forms.RadioButton()
        Me.Radm6ha = New System.Windows.Forms.RadioButton()
        Me.Radm7 = New System.Windows.Forms.RadioButton()
        Me.Radm7ha = New System.Windows.Forms.RadioButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OptionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AuswertungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPageDur.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageMoll.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AxWindowsMediaPlayer2
        '
        Me.AxWindowsMediaPlayer2.Enabled = True
        Me.AxWindowsMediaPlayer2.Location = New System.Drawing.Point(461, 225)
        Me.AxWindowsMediaPlayer2.Name = "AxWindowsMediaPlayer2"
        Me.AxWindowsMediaPlayer2.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer2.Size = New System.Drawing.Size(10, 10)
        Me.AxWindowsMediaPlayer2.TabIndex = 25
        Me.AxWindowsMediaPlayer2.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageDur)
        Me.TabControl1.Controls.Add(Me.TabPageMoll)
        Me.TabControl1.Location = New System.Drawing.Point(0, 26)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(479, 148)
        Me.TabControl1.TabIndex = 2
        '
        'TabPageDur
        '
        Me.TabPageDur.Controls.Add(Me.AxWindowsMediaPlayer2)
        Me.TabPageDur.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.TabPageDur.Controls.Add(Me.cmdKadenzDur)
        Me.TabPageDur.Controls.Add(Me.cmdZieltonDur)
        Me.TabPageDur.Controls.Add(Me.CmdAufgabeDur)
        Me.TabPageDur.Controls.Add(Me.cmdEndeDur)
        Me.TabPageDur.Controls.Add(Me.RadD7)
        Me.TabPageDur.Controls.Add(Me.Radd1)
        Me.TabPageDur.Controls.Add(Me.RadD7ta)
        Me.TabPageDur.Controls.Add(Me.RadD2)
        Me.TabPageDur.Controls.Add(Me.RadD6)
        Me.TabPageDur.Controls.Add(Me.RadD2ha)
        Me.TabPageDur.Controls.Add(Me.RadD5)
        Me.TabPageDur.Controls.Add(Me.RadD3)
        Me.TabPageDur.Controls.Add(Me.RadD4ha)
        Me.TabPageDur.Controls.Add(Me.RadD4)
        Me.TabPageDur.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDur.Name = "TabPageDur"
        Me.TabPageDur.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDur.Size = New System.Drawing.Size(471, 122)
        Me.TabPageDur.TabIndex = 0
        Me.TabPageDur.Text = "Dur"
        Me.TabPageDur.UseVisualStyleBackColor = True
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(235, 117)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(0, 0)
        Me.AxWindowsMediaPlayer1.TabIndex = 24
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'cmdKadenzDur
        '
        Me.cmdKadenzDur.Location = New System.Drawing.Point(352, 7)
        Me.cmdKadenzDur.Name = "cmdKadenzDur"
        Me.cmdKadenzDur.Size = New System.Drawing.Size(52, 50)
        Me.cmdKadenzDur.TabIndex = 23
        Me.cmdKadenzDur.UseVisualStyleBackColor = True
        '
        'cmdZieltonDur
        '
        Me.cmdZieltonDur.Location = New System.Drawing.Point(410, 6)
        Me.cmdZieltonDur.Name = "cmdZieltonDur"
        Me.cmdZieltonDur.Size = New System.Drawing.Size(52, 50)
        Me.cmdZieltonDur.TabIndex = 20
        Me.cmdZieltonDur.Text = "&Zielton"
        Me.cmdZieltonDur.UseVisualStyleBackColor = True
        '
        'CmdAufgabeDur
        '
        Me.CmdAufgabeDur.Location = New System.Drawing.Point(354, 63)
        Me.CmdAufgabeDur.Name = "CmdAufgabeDur"
        Me.CmdAufgabeDur.Size = New System.Drawing.Size(50, 50)
        Me.CmdAufgabeDur.TabIndex = 21
        Me.CmdAufgabeDur.UseVisualStyleBackColor = True
        '
        'cmdEndeDur
        '
        Me.cmdEndeDur.Location = New System.Drawing.Point(410, 63)
        Me.cmdEndeDur.Name = "cmdEndeDur"
        Me.cmdEndeDur.Size = New System.Drawing.Size(50, 50)
        Me.cmdEndeDur.TabIndex = 22
        Me.cmdEndeDur.Text = "&Ende"
        Me.cmdEndeDur.UseVisualStyleBackColor = True
        '
        'RadD7
        '
        Me.RadD7.AutoSize = True
        Me.RadD7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RadD7.Location = New System.Drawing.Point(177, 98)
        Me.RadD7.Name = "RadD7"
        Me.RadD7.Size = New System.Drawing.Size(57, 17)
        Me.RadD7.TabIndex = 19
        Me.RadD7.Tag = "-1"
        Me.RadD7.Text = "Leitton"
        Me.RadD7.UseVisualStyleBackColor = True
        '
        'Radd1
        '
        Me.Radd1.AutoSize = True
        Me.Radd1.Checked = True
        Me.Radd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Radd1.Location = New System.Drawing.Point(3, 6)
        Me.Radd1.Name = "Radd1"
        Me.Radd1.Size = New System.Drawing.Size(69, 17)
        Me.Radd1.TabIndex = 10
        Me.Radd1.TabStop = True
        Me.Radd1.Tag = "0"
        Me.Radd1.Text = "Grundton"
        Me.Radd1.UseVisualStyleBackColor = True
        '
        'RadD7ta
        '
        Me.RadD7ta.AutoSize = True
        Me.RadD7ta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RadD7ta.Location = New System.Drawing.Point(177, 75)
        Me.RadD7ta.Name = "RadD7ta"
        Me.RadD7ta.Size = New System.Drawing.Size(138, 17)
        Me.RadD7ta.TabIndex = 18
        Me.RadD7ta.Tag = "10"
        Me.RadD7ta.Text = "tiefalterierte siebte Stufe"
        Me.RadD7ta.UseVisualStyleBackColor = True
        '
        'RadD2
        '
        Me.RadD2.AutoSize = True
        Me.RadD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RadD2.Location = New System.Drawing.Point(3, 29)
        Me.RadD2.Name = "RadD2"
        Me.RadD2.Size = New System.Drawing.Size(83, 17)
        Me.RadD2.TabIndex = 11
        Me.RadD2.Tag = "2"
        Me.RadD2.Text = "zweite Stufe"
        Me.RadD2.UseVisualStyleBackColor = True
        '
        'RadD6
        '
        Me.RadD6.AutoSize = True
        Me.RadD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RadD6.Location = New System.Drawing.Point(177, 52)
        Me.RadD6.Name = "RadD6"
        Me.RadD6.Size = New System.Drawing.Size(90, 17)
        Me.RadD6.TabIndex = 17
        Me.RadD6.Tag = "9"
        Me.RadD6.Text = "sechste Stufe"
        Me.RadD6.UseVisualStyleBackColor = True
        '
        'RadD2ha
        '
        Me.RadD2ha.AutoSize = True
        Me.RadD2ha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RadD2ha.Location = New System.Drawing.Point(3, 52)
        Me.RadD2ha.Name = "RadD2ha"
        Me.RadD2ha.Size = New System.Drawing.Size(150, 17)
        Me.RadD2ha.TabIndex = 12
        Me.RadD2ha.Tag = "3"
        Me.RadD2ha.Text = "hochalterierte zweite Stufe"
        Me.RadD2ha.UseVisualStyleBackColor = True
        '
        'RadD5
        '
        Me.RadD5.AutoSize = True
        Me.RadD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RadD5.Location = New System.Drawing.Point(177, 29)
        Me.RadD5.Name = "RadD5"
        Me.RadD5.Size = New System.Drawing.Size(80, 17)
        Me.RadD5.TabIndex = 16
        Me.RadD5.Tag = "7"
        Me.RadD5.Text = "fünfte Stufe"
        Me.RadD5.UseVisualStyleBackColor = True
        '
        'RadD3
        '
        Me.RadD3.AutoSize = True
        Me.RadD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RadD3.Location = New System.Drawing.Point(3, 75)
        Me.RadD3.Name = "RadD3"
        Me.RadD3.Size = New System.Drawing.Size(76, 17)
        Me.RadD3.TabIndex = 13
        Me.RadD3.Tag = "4"
        Me.RadD3.Text = "dritte Stufe"
        Me.RadD3.UseVisualStyleBackColor = True
        '
        'RadD4ha
        '
        Me.RadD4ha.AutoSize = True
        Me.RadD4ha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RadD4ha.Location = New System.Drawing.Point(177, 6)
        Me.RadD4ha.Name = "RadD4ha"
        Me.RadD4ha.Size = New System.Drawing.Size(146, 17)
        Me.RadD4ha.TabIndex = 15
        Me.RadD4ha.Tag = "6"
        Me.RadD4ha.Text = "hochalterierte vierte Stufe"
        Me.RadD4ha.UseVisualStyleBackColor = True
        '
        'RadD4
        '
        Me.RadD4.AutoSize = True
        Me.RadD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RadD4.Location = New System.Drawing.Point(3, 98)
        Me.RadD4.Name = "RadD4"
        Me.RadD4.Size = New System.Drawing.Size(79, 17)
        Me.RadD4.TabIndex = 14
        Me.RadD4.Tag = "5"
        Me.RadD4.Text = "vierte Stufe"
        Me.RadD4.UseVisualStyleBackColor = True
        '
        'TabPageMoll
        '
        Me.TabPageMoll.Controls.Add(Me.cmdEndeMoll)
        Me.TabPageMoll.Controls.Add(Me.cmdZieltonMoll)
        Me.TabPageMoll.Controls.Add(Me.cmdNeueTonartMoll)
        Me.TabPageMoll.Controls.Add(Me.cmdTonartMoll)
        Me.TabPageMoll.Controls.Add(Me.Radm1)
        Me.TabPageMoll.Controls.Add(Me.Radm2)
        Me.TabPageMoll.Controls.Add(Me.Radm3)
        Me.TabPageMoll.Controls.Add(Me.Radm4)
        Me.TabPageMoll.Controls.Add(Me.Radm4ha)
        Me.TabPageMoll.Controls.Add(Me.Radm5)
        Me.TabPageMoll.Controls.Add(Me.Radm6)
        Me.TabPageMoll.Controls.Add(Me.Radm6ha)
        Me.TabPageMoll.Controls.Add(Me.Radm7)
        Me.TabPageMoll.Controls.Add(Me.Radm7ha)
        Me.TabPageMoll.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMoll.Name = "TabPageMoll"
        Me.TabPageMoll.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMoll.Size = New System.Drawing.Size(471, 122)
        Me.TabPageMoll.TabIndex = 1
        Me.TabPageMoll.Text = "Moll"
        Me.TabPageMoll.UseVisualStyleBackColor = True
        '
        'cmdEndeMoll
        '
        Me.cmdEndeMoll.Location = New System.Drawing.Point(410, 63)
        Me.cmdEndeMoll.Name = "cmdEndeMoll"
        Me.cmdEndeMoll.Size = New System.Drawing.Size(52, 50)
        Me.cmdEndeMoll.TabIndex = 14
        Me.cmdEndeMoll.Text = "&Ende"
        Me.cmdEndeMoll.UseVisualStyleBackColor = True
        '
        'cmdZieltonMoll
        '
        Me.cmdZieltonMoll.Location = New System.Drawing.Point(410, 7)
        Me.cmdZieltonMoll.Name = "cmdZieltonMoll"
        Me.cmdZieltonMoll.Size = New System.Drawing.Size(52, 50)
        Me.cmdZieltonMoll.TabIndex = 13
        Me.cmdZieltonMoll.UseVisualStyleBackColor = True
        '
        'cmdNeueTonartMoll
        '
        Me.cmdNeueTonartMoll.Location = New System.Drawing.Point(352, 63)
        Me.cmdNeueTonartMoll.Name = "cmdNeueTonartMoll"
        Me.cmdNeueTonartMoll.Size = New System.Drawing.Size(52, 50)
        Me.cmdNeueTonartMoll.TabIndex = 12
        Me.cmdNeueTonartMoll.UseVisualStyleBackColor = True
        '
        'cmdTonartMoll
        '
        Me.cmdTonartMoll.Location = New System.Drawing.Point(352, 7)
        Me.cmdTonartMoll.Name = "cmdTonartMoll"
        Me.cmdTonartMoll.Size = New System.Drawing.Size(52, 50)
        Me.cmdTonartMoll.TabIndex = 11
        Me.cmdTonartMoll.UseVisualStyleBackColor = True
        '
        'Radm1
        '
        Me.Radm1.AutoSize = True
        Me.Radm1.Checked = True
        Me.Radm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Radm1.Location = New System.Drawing.Point(3, 6)
        Me.Radm1.Name = "Radm1"
        Me.Radm1.Size = New System.Drawing.Size(69, 17)
        Me.Radm1.TabIndex = 1
        Me.Radm1.TabStop = True
        Me.Radm1.Tag = "0"
        Me.Radm1.Text = "Grundton"
        Me.Radm1.UseVisualStyleBackColor = True
        '
        'Radm2
        '
        Me.Radm2.AutoSize = True
        Me.Radm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Radm2.Location = New System.Drawing.Point(3, 26)
        Me.Radm2.Name = "Radm2"
        Me.Radm2.Size = New System.Drawing.Size(83, 17)
        Me.Radm2.TabIndex = 2
        Me.Radm2.Tag = "2"
        Me.Radm2.Text = "zweite Stufe"
        Me.Radm2.UseVisualStyleBackColor = True
        '
        'Radm3
        '
        Me.Radm3.AutoSize = True
        Me.Radm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Radm3.Location = New System.Drawing.Point(3, 46)
        Me.Radm3.Name = "Radm3"
        Me.Radm3.Size = New System.Drawing.Size(76, 17)
        Me.Radm3.TabIndex = 3
        Me.Radm3.Tag = "3"
        Me.Radm3.Text = "dritte Stufe"
        Me.Radm3.UseVisualStyleBackColor = True
        '
        'Radm4
        '
        Me.Radm4.AutoSize = True
        Me.Radm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Radm4.Location = New System.Drawing.Point(3, 66)
        Me.Radm4.Name = "Radm4"
        Me.Radm4.Size = New System.Drawing.Size(79, 17)
        Me.Radm4.TabIndex = 4
        Me.Radm4.Tag = "5"
        Me.Radm4.Text = "vierte Stufe"
        Me.Radm4.UseVisualStyleBackColor = True
        '
        'Radm4ha
        '
        Me.Radm4ha.AutoSize = True
        Me.Radm4ha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Radm4ha.Location = New System.Drawing.Point(3, 86)
        Me.Radm4ha.Name = "Radm4ha"
        Me.Radm4ha.Size = New System.Drawing.Size(117, 17)
        Me.Radm4ha.TabIndex = 5
        Me.Radm4ha.Tag = "6"
        Me.Radm4ha.Text = "hochalterierte Stufe"
        Me.Radm4ha.UseVisualStyleBackColor = True
        '
        'Radm5
        '
        Me.Radm5.AutoSize = True
        Me.Radm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Radm5.Location = New System.Drawing.Point(177, 6)
        Me.Radm5.Name = "Radm5"
        Me.Radm5.Size = New System.Drawing.Size(80, 17)
        Me.Radm5.TabIndex = 6
        Me.Radm5.Tag = "7"
        Me.Radm5.Text = "fünfte Stufe"
        Me.Radm5.UseVisualStyleBackColor = True
        '
        'Radm6
        '
        Me.Radm6.AutoSize = True
        Me.Radm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Radm6.Location = New System.Drawing.Point(177, 26)
        Me.Radm6.Name = "Radm6"
        Me.Radm6.Size = New System.Drawing.Size(90, 17)
        Me.Radm6.TabIndex = 7
        Me.Radm6.Tag = "8"
        Me.Radm6.Text = "sechste Stufe"
        Me.Radm6.UseVisualStyleBackColor = True
        '
        'Radm6ha
        '
        Me.Radm6ha.AutoSize = True
        Me.Radm6ha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Radm6ha.Location = New System.Drawing.Point(177, 46)
        Me.Radm6ha.Name = "Radm6ha"
        Me.Radm6ha.Size = New System.Drawing.Size(157, 17)
        Me.Radm6ha.TabIndex = 8
        Me.Radm6ha.Tag = "9"
        Me.Radm6ha.Text = "hochalterierte sechste Stufe"
        Me.Radm6ha.UseVisualStyleBackColor = True
        '
        'Radm7
        '
        Me.Radm7.AutoSize = True
        Me.Radm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Radm7.Location = New System.Drawing.Point(177, 66)
        Me.Radm7.Name = "Radm7"
        Me.Radm7.Size = New System.Drawing.Size(81, 17)
        Me.Radm7.TabIndex = 9
        Me.Radm7.Tag = "10"
        Me.Radm7.Text = "siebte Stufe"
        Me.Radm7.UseVisualStyleBackColor = True
        '
        'Radm7ha
        '
        Me.Radm7ha.AutoSize = True
        Me.Radm7ha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Radm7ha.Location = New System.Drawing.Point(177, 86)
        Me.Radm7ha.Name = "Radm7ha"
        Me.Radm7ha.Size = New System.Drawing.Size(57, 17)
        Me.Radm7ha.TabIndex = 10
        Me.Radm7ha.Tag = "-1"
        Me.Radm7ha.Text = "Leitton"
        Me.Radm7ha.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionenToolStripMenuItem, Me.AuswertungToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(478, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OptionenToolStripMenuItem
        '
        Me.OptionenToolStripMenuItem.Name = "OptionenToolStripMenuItem"
        Me.OptionenToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.OptionenToolStripMenuItem.Text = "&Optionen"
        '
        'AuswertungToolStripMenuItem
        '
        Me.AuswertungToolStripMenuItem.Name = "AuswertungToolStripMenuItem"
        Me.AuswertungToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.AuswertungToolStripMenuItem.Text = "&Auswertung"
        '
        'Timer1
        '
        Me.Timer1.Interval = 7000
        '
        'Hören_Stufen_Trainieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(478, 173)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MaximumSize = New System.Drawing.Size(494, 211)
        Me.MinimumSize = New System.Drawing.Size(494, 211)
        Me.Name = "Hören_Stufen_Trainieren"
        Me.Text = "Stufenhören Trainieren"
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageDur.ResumeLayout(False)
        Me.TabPageDur.PerformLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageMoll.ResumeLayout(False)
        Me.TabPageMoll.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AxWindowsMediaPlayer2 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageDur As System.Windows.Forms.TabPage
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents cmdKadenzDur As System.Windows.Forms.Button
    Friend WithEvents cmdZieltonDur As System.Windows.Forms.Button
    Friend WithEvents CmdAufgabeDur As System.Windows.Forms.Button
    Friend WithEvents cmdEndeDur As System.Windows.Forms.Button
    Friend WithEvents RadD7 As System.Windows.Forms.RadioButton
    Friend WithEvents Radd1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadD7ta As System.Windows.Forms.RadioButton
    Friend WithEvents RadD2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadD6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadD2ha As System.Windows.Forms.RadioButton
    Friend WithEvents RadD5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadD3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadD4ha As System.Windows.Forms.RadioButton
    Friend WithEvents RadD4 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPageMoll As System.Windows.Forms.TabPage
    Friend WithEvents cmdEndeMoll As System.Windows.Forms.Button
    Friend WithEvents cmdZieltonMoll As System.Windows.Forms.Button
    Friend WithEvents cmdNeueTonartMoll As System.Windows.Forms.Button
    Friend WithEvents cmdTonartMoll As System.Windows.Forms.Button
    Friend WithEvents Radm1 As System.Windows.Forms.RadioButton
    Friend WithEvents Radm2 As System.Windows.Forms.RadioButton
    Friend WithEvents Radm3 As System.Windows.Forms.RadioButton
    Friend WithEvents Radm4 As System.Windows.Forms.RadioButton
    Friend WithEvents Radm4ha As System.Windows.Forms.RadioButton
    Friend WithEvents Radm5 As System.Windows.Forms.RadioButton
    Friend WithEvents Radm6 As System.Windows.Forms.RadioButton
    Friend WithEvents Radm6ha As System.Windows.Forms.RadioButton
    Friend WithEvents Radm7 As System.Windows.Forms.RadioButton
    Friend WithEvents Radm7ha As System.Windows.Forms.RadioButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OptionenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AuswertungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
