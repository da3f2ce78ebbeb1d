<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tonalimaginieren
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tonalimaginieren))
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.cmdTerz = New System.Windows.Forms.Button()
        Me.Cmdgut = New System.Windows.Forms.Button()
        Me.cmdschlecht = New System.Windows.Forms.Button()
        Me.lblAufgabe = New System.Windows.Forms.Label()
        Me.cmdEnde = New System.Windows.Forms.Button()
        Me.cmdGrundton = New System.Windows.Forms.Button()
        Me.cmdAufgaben_Tonalimaginieren = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.AuswertungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AuswertungToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(466, 3)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(0, 0)
        Me.AxWindowsMediaPlayer1.TabIndex = 43
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'cmdTerz
        '
        Me.cmdTerz.Location = New System.Drawing.Point(426, 26)
        Me.cmdTerz.Name = "cmdTerz"
        Me.cmdTerz.Size = New System.Drawing.Size(50, 50)
        Me.cmdTerz.TabIndex = 36
        Me.cmdTerz.Text = "Ton &2"
        Me.cmdTerz.UseVisualStyleBackColor = True
        '
        'Cmdgut
        '
        Me.Cmdgut.Location = New System.Drawing.Point(368, 82)
        Me.Cmdgut.Name = "Cmdgut"
        Me.Cmdgut.Size = New System.Drawing.Size(50, 50)
        Me.Cmdgut.TabIndex = 37
        Me.Cmdgut.Text = "&+"
        Me.Cmdgut.UseVisualStyleBackColor = True
        '
        'cmdschlecht
        '
        Me.cmdschlecht.Location = New System.Drawing.Point(426, 82)
        Me.cmdschlecht.Name = "cmdschlecht"
        Me.cmdschlecht.Size = New System.Drawing.Size(50, 50)
        Me.cmdschlecht.TabIndex = 38
        Me.cmdschlecht.Text = "&-"
        Me.cmdschlecht.UseVisualStyleBackColor = True
        '
        'lblAufgabe
        '
        Me.lblAufgabe.AutoSize = True
        Me.lblAufgabe.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblAufgabe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAufgabe.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblAufgabe.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAufgabe.Location = New System.Drawing.Point(12, 29)
        Me.lblAufgabe.MinimumSize = New System.Drawing.Size(340, 158)
        Me.lblAufgabe.Name = "lblAufgabe"
        Me.lblAufgabe.Size = New System.Drawing.Size(340, 158)
        Me.lblAufgabe.TabIndex = 39
        '
        'cmdEnde
        '
        Me.cmdEnde.Location = New System.Drawing.Point(426, 138)
        Me.cmdEnde.Name = "cmdEnde"
        Me.cmdEnde.Size = New System.Drawing.Size(50, 50)
        Me.cmdEnde.TabIndex = 41
        Me.cmdEnde.Text = "&Ende"
        Me.cmdEnde.UseVisualStyleBackColor = True
        '
        'cmdGrundton
        '
        Me.cmdGrundton.Location = New System.Drawing.Point(368, 26)
        Me.cmdGrundton.Name = "cmdGrundton"
        Me.cmdGrundton.Size = New System.Drawing.Size(50, 50)
        Me.cmdGrundton.TabIndex = 42
        Me.cmdGrundton.Text = "Ton &1"
        Me.cmdGrundton.UseVisualStyleBackColor = True
        '
        'cmdAufgaben_Tonalimaginieren
        '
        Me.cmdAufgaben_Tonalimaginieren.Location = New System.Drawing.Point(368, 138)
        Me.cmdAufgaben_Tonalimaginieren.Name = "cmdAufgaben_Tonalimaginieren"
        Me.cmdAufgaben_Tonalimaginieren.Size = New System.Drawing.Size(50, 50)
        Me.cmdAufgaben_Tonalimaginieren.TabIndex = 40
        Me.cmdAufgaben_Tonalimaginieren.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AuswertungToolStripMenuItem, Me.AuswertungToolStripMenuItem1, Me.OptionenToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(485, 24)
        Me.MenuStrip1.TabIndex = 35
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AuswertungToolStripMenuItem
        '
        Me.AuswertungToolStripMenuItem.Name = "AuswertungToolStripMenuItem"
        Me.AuswertungToolStripMenuItem.Size = New System.Drawing.Size(94, 20)
        Me.AuswertungToolStripMenuItem.Text = "&Trainingslager"
        '
        'AuswertungToolStripMenuItem1
        '
        Me.AuswertungToolStripMenuItem1.Name = "AuswertungToolStripMenuItem1"
        Me.AuswertungToolStripMenuItem1.Size = New System.Drawing.Size(83, 20)
        Me.AuswertungToolStripMenuItem1.Text = "Au&swertung"
        '
        'OptionenToolStripMenuItem
        '
        Me.OptionenToolStripMenuItem.Name = "OptionenToolStripMenuItem"
        Me.OptionenToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.OptionenToolStripMenuItem.Text = "&Optionen"
        '
        'Tonalimaginieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(485, 195)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.cmdTerz)
        Me.Controls.Add(Me.Cmdgut)
        Me.Controls.Add(Me.cmdschlecht)
        Me.Controls.Add(Me.lblAufgabe)
        Me.Controls.Add(Me.cmdEnde)
        Me.Controls.Add(Me.cmdGrundton)
        Me.Controls.Add(Me.cmdAufgaben_Tonalimaginieren)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MaximumSize = New System.Drawing.Size(501, 233)
        Me.MinimumSize = New System.Drawing.Size(501, 233)
        Me.Name = "Tonalimaginieren"
        Me.Text = "Tonal Imaginieren"
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents cmdTerz As System.Windows.Forms.Button
    Friend WithEvents Cmdgut As System.Windows.Forms.Button
    Friend WithEvents cmdschlecht As System.Windows.Forms.Button
    Friend WithEvents lblAufgabe As System.Windows.Forms.Label
    Friend WithEvents cmdEnde As System.Windows.Forms.Button
    Friend WithEvents cmdGrundton As System.Windows.Forms.Button
    Friend WithEvents cmdAufgaben_Tonalimaginieren As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AuswertungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AuswertungToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
