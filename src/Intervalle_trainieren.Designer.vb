<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Intervalle_trainieren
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Intervalle_trainieren))
        Me.RadioButton_ksek_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_gsek_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_kt_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_gt_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_qua_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_tri_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_qui_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ksex_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_gsex_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ksep_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_gsep_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_okt_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ksek_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_gsek_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_kt_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_gt_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_qua_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_tri_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_qui_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ksex_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_gsex_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ksep_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_gsep_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_okt_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.cmdZielton = New System.Windows.Forms.Button()
        Me.cmdEnde = New System.Windows.Forms.Button()
        Me.cmdKadenzwaehlen = New System.Windows.Forms.Button()
        Me.cmdKadenzspielen = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OptionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AuswertungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadioButton_ksek_auf
        '
        Me.RadioButton_ksek_auf.AutoSize = True
        Me.RadioButton_ksek_auf.Checked = True
        Me.RadioButton_ksek_auf.Location = New System.Drawing.Point(13, 27)
        Me.RadioButton_ksek_auf.Name = "RadioButton_ksek_auf"
        Me.RadioButton_ksek_auf.Size = New System.Drawing.Size(142, 17)
        Me.RadioButton_ksek_auf.TabIndex = 0
        Me.RadioButton_ksek_auf.TabStop = True
        Me.RadioButton_ksek_auf.Tag = 1
        Me.RadioButton_ksek_auf.Text = "kleine Sekunde aufwärts"
        Me.RadioButton_ksek_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_gsek_auf
        '
        Me.RadioButton_gsek_auf.AutoSize = True
        Me.RadioButton_gsek_auf.Location = New System.Drawing.Point(13, 47)
        Me.RadioButton_gsek_auf.Name = "RadioButton_gsek_auf"
        Me.RadioButton_gsek_auf.Size = New System.Drawing.Size(141, 17)
        Me.RadioButton_gsek_auf.TabIndex = 0
        Me.RadioButton_gsek_auf.Tag = 2
        Me.RadioButton_gsek_auf.Text = "große Sekunde aufwärts"
        Me.RadioButton_gsek_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_kt_auf
        '
        Me.RadioButton_kt_auf.AutoSize = True
        Me.RadioButton_kt_auf.Location = New System.Drawing.Point(13, 67)
        Me.RadioButton_kt_auf.Name = "RadioButton_kt_auf"
        Me.RadioButton_kt_auf.Size = New System.Drawing.Size(120, 17)
        Me.RadioButton_kt_auf.TabIndex = 0
        Me.RadioButton_kt_auf.Tag = 3
        Me.RadioButton_kt_auf.Text = "kleine Terz aufwärts"
        Me.RadioButton_kt_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_gt_auf
        '
        Me.RadioButton_gt_auf.AutoSize = True
        Me.RadioButton_gt_auf.Location = New System.Drawing.Point(13, 87)
        Me.RadioButton_gt_auf.Name = "RadioButton_gt_auf"
        Me.RadioButton_gt_auf.Size = New System.Drawing.Size(119, 17)
        Me.RadioButton_gt_auf.TabIndex = 0
        Me.RadioButton_gt_auf.Tag = 4
        Me.RadioButton_gt_auf.Text = "große Terz aufwärts"
        Me.RadioButton_gt_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_qua_auf
        '
        Me.RadioButton_qua_auf.AutoSize = True
        Me.RadioButton_qua_auf.Location = New System.Drawing.Point(13, 107)
        Me.RadioButton_qua_auf.Name = "RadioButton_qua_auf"
        Me.RadioButton_qua_auf.Size = New System.Drawing.Size(100, 17)
        Me.RadioButton_qua_auf.TabIndex = 0
        Me.RadioButton_qua_auf.Tag = 5
        Me.RadioButton_qua_auf.Text = "Quarte aufwärts"
        Me.RadioButton_qua_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_tri_auf
        '
        Me.RadioButton_tri_auf.AutoSize = True
        Me.RadioButton_tri_auf.Location = New System.Drawing.Point(13, 127)
        Me.RadioButton_tri_auf.Name = "RadioButton_tri_auf"
        Me.RadioButton_tri_auf.Size = New System.Drawing.Size(106, 17)
        Me.RadioButton_tri_auf.TabIndex = 0
        Me.RadioButton_tri_auf.Tag = 6
        Me.RadioButton_tri_auf.Text = "Tritonus aufwärts"
        Me.RadioButton_tri_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_qui_auf
        '
        Me.RadioButton_qui_auf.AutoSize = True
        Me.RadioButton_qui_auf.Location = New System.Drawing.Point(13, 147)
        Me.RadioButton_qui_auf.Name = "RadioButton_qui_auf"
        Me.RadioButton_qui_auf.Size = New System.Drawing.Size(99, 17)
        Me.RadioButton_qui_auf.TabIndex = 0
        Me.RadioButton_qui_auf.Tag = 7
        Me.RadioButton_qui_auf.Text = "Quinte aufwärts"
        Me.RadioButton_qui_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_ksex_auf
        '
        Me.RadioButton_ksex_auf.AutoSize = True
        Me.RadioButton_ksex_auf.Location = New System.Drawing.Point(13, 167)
        Me.RadioButton_ksex_auf.Name = "RadioButton_ksex_auf"
        Me.RadioButton_ksex_auf.Size = New System.Drawing.Size(126, 17)
        Me.RadioButton_ksex_auf.TabIndex = 0
        Me.RadioButton_ksex_auf.Tag = 8
        Me.RadioButton_ksex_auf.Text = "kleine Sexte aufwärts"
        Me.RadioButton_ksex_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_gsex_auf
        '
        Me.RadioButton_gsex_auf.AutoSize = True
        Me.RadioButton_gsex_auf.Location = New System.Drawing.Point(13, 187)
        Me.RadioButton_gsex_auf.Name = "RadioButton_gsex_auf"
        Me.RadioButton_gsex_auf.Size = New System.Drawing.Size(125, 17)
        Me.RadioButton_gsex_auf.TabIndex = 0
        Me.RadioButton_gsex_auf.Tag = 9
        Me.RadioButton_gsex_auf.Text = "große Sexte aufwärts"
        Me.RadioButton_gsex_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_ksep_auf
        '
        Me.RadioButton_ksep_auf.AutoSize = True
        Me.RadioButton_ksep_auf.Location = New System.Drawing.Point(13, 207)
        Me.RadioButton_ksep_auf.Name = "RadioButton_ksep_auf"
        Me.RadioButton_ksep_auf.Size = New System.Drawing.Size(137, 17)
        Me.RadioButton_ksep_auf.TabIndex = 0
        Me.RadioButton_ksep_auf.Tag = 10
        Me.RadioButton_ksep_auf.Text = "kleine Septime aufwärts"
        Me.RadioButton_ksep_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_gsep_auf
        '
        Me.RadioButton_gsep_auf.AutoSize = True
        Me.RadioButton_gsep_auf.Location = New System.Drawing.Point(13, 227)
        Me.RadioButton_gsep_auf.Name = "RadioButton_gsep_auf"
        Me.RadioButton_gsep_auf.Size = New System.Drawing.Size(136, 17)
        Me.RadioButton_gsep_auf.TabIndex = 0
        Me.RadioButton_gsep_auf.Tag = 11
        Me.RadioButton_gsep_auf.Text = "große Septime aufwärts"
        Me.RadioButton_gsep_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_okt_auf
        '
        Me.RadioButton_okt_auf.AutoSize = True
        Me.RadioButton_okt_auf.Location = New System.Drawing.Point(13, 247)
        Me.RadioButton_okt_auf.Name = "RadioButton_okt_auf"
        Me.RadioButton_okt_auf.Size = New System.Drawing.Size(103, 17)
        Me.RadioButton_okt_auf.TabIndex = 0
        Me.RadioButton_okt_auf.Tag = 12
        Me.RadioButton_okt_auf.Text = "Oktave aufwärts"
        Me.RadioButton_okt_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_ksek_ab
        '
        Me.RadioButton_ksek_ab.AutoSize = True
        Me.RadioButton_ksek_ab.Location = New System.Drawing.Point(176, 27)
        Me.RadioButton_ksek_ab.Name = "RadioButton_ksek_ab"
        Me.RadioButton_ksek_ab.Size = New System.Drawing.Size(139, 17)
        Me.RadioButton_ksek_ab.TabIndex = 0
        Me.RadioButton_ksek_ab.Tag = -1
        Me.RadioButton_ksek_ab.Text = "kleine Sekunde abwärts"
        Me.RadioButton_ksek_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_gsek_ab
        '
        Me.RadioButton_gsek_ab.AutoSize = True
        Me.RadioButton_gsek_ab.Location = New System.Drawing.Point(176, 47)
        Me.RadioButton_gsek_ab.Name = "RadioButton_gsek_ab"
        Me.RadioButton_gsek_ab.Size = New System.Drawing.Size(138, 17)
        Me.RadioButton_gsek_ab.TabIndex = 0
        Me.RadioButton_gsek_ab.Tag = -2
        Me.RadioButton_gsek_ab.Text = "große Sekunde abwärts"
        Me.RadioButton_gsek_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_kt_ab
        '
        Me.RadioButton_kt_ab.AutoSize = True
        Me.RadioButton_kt_ab.Location = New System.Drawing.Point(176, 67)
        Me.RadioButton_kt_ab.Name = "RadioButton_kt_ab"
        Me.RadioButton_kt_ab.Size = New System.Drawing.Size(117, 17)
        Me.RadioButton_kt_ab.TabIndex = 0
        Me.RadioButton_kt_ab.Tag = -3
        Me.RadioButton_kt_ab.Text = "kleine Terz abwärts"
        Me.RadioButton_kt_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_gt_ab
        '
        Me.RadioButton_gt_ab.AutoSize = True
        Me.RadioButton_gt_ab.Location = New System.Drawing.Point(176, 87)
        Me.RadioButton_gt_ab.Name = "RadioButton_gt_ab"
        Me.RadioButton_gt_ab.Size = New System.Drawing.Size(116, 17)
        Me.RadioButton_gt_ab.TabIndex = 0
        Me.RadioButton_gt_ab.Tag = -4
        Me.RadioButton_gt_ab.Text = "große Terz abwärts"
        Me.RadioButton_gt_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_qua_ab
        '
        Me.RadioButton_qua_ab.AutoSize = True
        Me.RadioButton_qua_ab.Location = New System.Drawing.Point(176, 107)
        Me.RadioButton_qua_ab.Name = "RadioButton_qua_ab"
        Me.RadioButton_qua_ab.Size = New System.Drawing.Size(97, 17)
        Me.RadioButton_qua_ab.TabIndex = 0
        Me.RadioButton_qua_ab.Tag = -5
        Me.RadioButton_qua_ab.Text = "Quarte abwärts"
        Me.RadioButton_qua_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_tri_ab
        '
        Me.RadioButton_tri_ab.AutoSize = True
        Me.RadioButton_tri_ab.Location = New System.Drawing.Point(176, 127)
        Me.RadioButton_tri_ab.Name = "RadioButton_tri_ab"
        Me.RadioButton_tri_ab.Size = New System.Drawing.Size(103, 17)
        Me.RadioButton_tri_ab.TabIndex = 0
        Me.RadioButton_tri_ab.Tag = -6
        Me.RadioButton_tri_ab.Text = "Tritonus abwärts"
        Me.RadioButton_tri_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_qui_ab
        '
        Me.RadioButton_qui_ab.AutoSize = True
        Me.RadioButton_qui_ab.Location = New System.Drawing.Point(176, 147)
        Me.RadioButton_qui_ab.Name = "RadioButton_qui_ab"
        Me.RadioButton_qui_ab.Size = New System.Drawing.Size(96, 17)
        Me.RadioButton_qui_ab.TabIndex = 0
        Me.RadioButton_qui_ab.Tag = -7
        Me.RadioButton_qui_ab.Text = "Quinte abwärts"
        Me.RadioButton_qui_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_ksex_ab
        '
        Me.RadioButton_ksex_ab.AutoSize = True
        Me.RadioButton_ksex_ab.Location = New System.Drawing.Point(176, 167)
        Me.RadioButton_ksex_ab.Name = "RadioButton_ksex_ab"
        Me.RadioButton_ksex_ab.Size = New System.Drawing.Size(123, 17)
        Me.RadioButton_ksex_ab.TabIndex = 0
        Me.RadioButton_ksex_ab.Tag = -8
        Me.RadioButton_ksex_ab.Text = "kleine Sexte abwärts"
        Me.RadioButton_ksex_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_gsex_ab
        '
        Me.RadioButton_gsex_ab.AutoSize = True
        Me.RadioButton_gsex_ab.Location = New System.Drawing.Point(176, 187)
        Me.RadioButton_gsex_ab.Name = "RadioButton_gsex_ab"
        Me.RadioButton_gsex_ab.Size = New System.Drawing.Size(122, 17)
        Me.RadioButton_gsex_ab.TabIndex = 0
        Me.RadioButton_gsex_ab.Tag = -9
        Me.RadioButton_gsex_ab.Text = "große Sexte abwärts"
        Me.RadioButton_gsex_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_ksep_ab
        '
        Me.RadioButton_ksep_ab.AutoSize = True
        Me.RadioButton_ksep_ab.Location = New System.Drawing.Point(176, 207)
        Me.RadioButton_ksep_ab.Name = "RadioButton_ksep_ab"
        Me.RadioButton_ksep_ab.Size = New System.Drawing.Size(134, 17)
        Me.RadioButton_ksep_ab.TabIndex = 0
        Me.RadioButton_ksep_ab.Tag = -10
        Me.RadioButton_ksep_ab.Text = "kleine Septime abwärts"
        Me.RadioButton_ksep_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_gsep_ab
        '
        Me.RadioButton_gsep_ab.AutoSize = True
        Me.RadioButton_gsep_ab.Location = New System.Drawing.Point(176, 227)
        Me.RadioButton_gsep_ab.Name = "RadioButton_gsep_ab"
        Me.RadioButton_gsep_ab.Size = New System.Drawing.Size(133, 17)
        Me.RadioButton_gsep_ab.TabIndex = 0
        Me.RadioButton_gsep_ab.Tag = -11
        Me.RadioButton_gsep_ab.Text = "große Septime abwärts"
        Me.RadioButton_gsep_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_okt_ab
        '
        Me.RadioButton_okt_ab.AutoSize = True
        Me.RadioButton_okt_ab.Location = New System.Drawing.Point(176, 247)
        Me.RadioButton_okt_ab.Name = "RadioButton_okt_ab"
        Me.RadioButton_okt_ab.Size = New System.Drawing.Size(100, 17)
        Me.RadioButton_okt_ab.TabIndex = 0
        Me.RadioButton_okt_ab.Tag = -12
        Me.RadioButton_okt_ab.Text = "Oktave abwärts"
        Me.RadioButton_okt_ab.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(381, 319)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(0, 0)
        Me.AxWindowsMediaPlayer1.TabIndex = 1
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'cmdZielton
        '
        Me.cmdZielton.Location = New System.Drawing.Point(399, 27)
        Me.cmdZielton.Name = "cmdZielton"
        Me.cmdZielton.Size = New System.Drawing.Size(50, 50)
        Me.cmdZielton.TabIndex = 20
        Me.cmdZielton.Text = "Ton &2"
        Me.cmdZielton.UseVisualStyleBackColor = True
        '
        'cmdEnde
        '
        Me.cmdEnde.Location = New System.Drawing.Point(399, 83)
        Me.cmdEnde.Name = "cmdEnde"
        Me.cmdEnde.Size = New System.Drawing.Size(50, 50)
        Me.cmdEnde.TabIndex = 22
        Me.cmdEnde.Text = "&Ende"
        Me.cmdEnde.UseVisualStyleBackColor = True
        '
        'cmdKadenzwaehlen
        '
        Me.cmdKadenzwaehlen.Location = New System.Drawing.Point(341, 27)
        Me.cmdKadenzwaehlen.Name = "cmdKadenzwaehlen"
        Me.cmdKadenzwaehlen.Size = New System.Drawing.Size(50, 50)
        Me.cmdKadenzwaehlen.TabIndex = 23
        Me.cmdKadenzwaehlen.Text = "Ton &1"
        Me.cmdKadenzwaehlen.UseVisualStyleBackColor = True
        '
        'cmdKadenzspielen
        '
        Me.cmdKadenzspielen.Location = New System.Drawing.Point(341, 83)
        Me.cmdKadenzspielen.Name = "cmdKadenzspielen"
        Me.cmdKadenzspielen.Size = New System.Drawing.Size(50, 50)
        Me.cmdKadenzspielen.TabIndex = 21
        Me.cmdKadenzspielen.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionenToolStripMenuItem, Me.AuswertungToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(454, 24)
        Me.MenuStrip1.TabIndex = 24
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
        'Intervalle_trainieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(454, 285)
        Me.Controls.Add(Me.cmdZielton)
        Me.Controls.Add(Me.cmdEnde)
        Me.Controls.Add(Me.cmdKadenzwaehlen)
        Me.Controls.Add(Me.cmdKadenzspielen)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.RadioButton_ksek_auf)
        Me.Controls.Add(Me.RadioButton_gsek_auf)
        Me.Controls.Add(Me.RadioButton_kt_auf)
        Me.Controls.Add(Me.RadioButton_gt_auf)
        Me.Controls.Add(Me.RadioButton_qua_auf)
        Me.Controls.Add(Me.RadioButton_tri_auf)
        Me.Controls.Add(Me.RadioButton_qui_auf)
        Me.Controls.Add(Me.RadioButton_ksex_auf)
        Me.Controls.Add(Me.RadioButton_gsex_auf)
        Me.Controls.Add(Me.RadioButton_ksep_auf)
        Me.Controls.Add(Me.RadioButton_gsep_auf)
        Me.Controls.Add(Me.RadioButton_okt_auf)
        Me.Controls.Add(Me.RadioButton_ksek_ab)
        Me.Controls.Add(Me.RadioButton_gsek_ab)
        Me.Controls.Add(Me.RadioButton_kt_ab)
        Me.Controls.Add(Me.RadioButton_gt_ab)
        Me.Controls.Add(Me.RadioButton_qua_ab)
        Me.Controls.Add(Me.RadioButton_tri_ab)
        Me.Controls.Add(Me.RadioButton_qui_ab)
        Me.Controls.Add(Me.RadioButton_ksex_ab)
        Me.Controls.Add(Me.RadioButton_gsex_ab)
        Me.Controls.Add(Me.RadioButton_ksep_ab)
        Me.Controls.Add(Me.RadioButton_gsep_ab)
        Me.Controls.Add(Me.RadioButton_okt_ab)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(470, 323)
        Me.MinimumSize = New System.Drawing.Size(470, 323)
        Me.Name = "Intervalle_trainieren"
        Me.Text = "Intervalle trainieren"
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadioButton_ksek_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_gsek_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_kt_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_gt_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_qua_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_tri_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_qui_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ksex_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_gsex_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ksep_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_gsep_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_okt_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ksek_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_gsek_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_kt_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_gt_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_qua_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_tri_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_qui_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ksex_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_gsex_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ksep_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_gsep_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_okt_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents cmdZielton As System.Windows.Forms.Button
    Friend WithEvents cmdEnde As System.Windows.Forms.Button
    Friend WithEvents cmdKadenzwaehlen As System.Windows.Forms.Button
    Friend WithEvents cmdKadenzspielen As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OptionenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AuswertungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
