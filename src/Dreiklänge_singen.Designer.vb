<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dreiklänge_singen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dreiklänge_singen))
        Me.AuswertungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AuswertungToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.cmdTerz = New System.Windows.Forms.Button()
        Me.Cmdgut = New System.Windows.Forms.Button()
        Me.cmdschlecht = New System.Windows.Forms.Button()
        Me.lblAufgabe = New System.Windows.Forms.Label()
        Me.cmdEnde = New System.Windows.Forms.Button()
        Me.cmdGrundton = New System.Windows.Forms.Button()
        Me.cmdAufgaben_Dreiklänge = New System.Windows.Forms.Button()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.CmdQuinte = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AuswertungToolStripMenuItem, Me.AuswertungToolStripMenuItem1, Me.OptionenToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(484, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'cmdTerz
        '
        Me.cmdTerz.Location = New System.Drawing.Point(426, 30)
        Me.cmdTerz.Name = "cmdTerz"
        Me.cmdTerz.Size = New System.Drawing.Size(50, 50)
        Me.cmdTerz.TabIndex = 13
        Me.cmdTerz.Text = "Ton &2"
        Me.cmdTerz.UseVisualStyleBackColor = True
        '
        'Cmdgut
        '
        Me.Cmdgut.Location = New System.Drawing.Point(368, 144)
        Me.Cmdgut.Name = "Cmdgut"
        Me.Cmdgut.Size = New System.Drawing.Size(50, 50)
        Me.Cmdgut.TabIndex = 14
        Me.Cmdgut.Text = "&+"
        Me.Cmdgut.UseVisualStyleBackColor = True
        '
        'cmdschlecht
        '
        Me.cmdschlecht.Location = New System.Drawing.Point(426, 144)
        Me.cmdschlecht.Name = "cmdschlecht"
        Me.cmdschlecht.Size = New System.Drawing.Size(50, 50)
        Me.cmdschlecht.TabIndex = 15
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
        Me.lblAufgabe.Location = New System.Drawing.Point(12, 33)
        Me.lblAufgabe.MinimumSize = New System.Drawing.Size(340, 215)
        Me.lblAufgabe.Name = "lblAufgabe"
        Me.lblAufgabe.Size = New System.Drawing.Size(340, 215)
        Me.lblAufgabe.TabIndex = 16
        '
        'cmdEnde
        '
        Me.cmdEnde.Location = New System.Drawing.Point(426, 200)
        Me.cmdEnde.Name = "cmdEnde"
        Me.cmdEnde.Size = New System.Drawing.Size(50, 50)
        Me.cmdEnde.TabIndex = 18
        Me.cmdEnde.Text = "&Ende"
        Me.cmdEnde.UseVisualStyleBackColor = True
        '
        'cmdGrundton
        '
        Me.cmdGrundton.Location = New System.Drawing.Point(368, 30)
        Me.cmdGrundton.Name = "cmdGrundton"
        Me.cmdGrundton.Size = New System.Drawing.Size(50, 50)
        Me.cmdGrundton.TabIndex = 19
        Me.cmdGrundton.Text = "Ton &1"
        Me.cmdGrundton.UseVisualStyleBackColor = True
        '
        'cmdAufgaben_Dreiklänge
        '
        Me.cmdAufgaben_Dreiklänge.Location = New System.Drawing.Point(368, 200)
        Me.cmdAufgaben_Dreiklänge.Name = "cmdAufgaben_Dreiklänge"
        Me.cmdAufgaben_Dreiklänge.Size = New System.Drawing.Size(50, 50)
        Me.cmdAufgaben_Dreiklänge.TabIndex = 17
        Me.cmdAufgaben_Dreiklänge.Text = "Auf- &gabe"
        Me.cmdAufgaben_Dreiklänge.UseVisualStyleBackColor = True
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(466, 7)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(0, 0)
        Me.AxWindowsMediaPlayer1.TabIndex = 20
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'CmdQuinte
        '
        Me.CmdQuinte.Location = New System.Drawing.Point(368, 86)
        Me.CmdQuinte.Name = "CmdQuinte"
        Me.CmdQuinte.Size = New System.Drawing.Size(50, 50)
        Me.CmdQuinte.TabIndex = 21
        Me.CmdQuinte.Text = "Ton &3"
        Me.CmdQuinte.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(426, 86)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 50)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Alle &0"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 900
        '
        'Timer2
        '
        Me.Timer2.Interval = 900
        '
        'Dreiklänge_singen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 259)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CmdQuinte)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.cmdTerz)
        Me.Controls.Add(Me.Cmdgut)
        Me.Controls.Add(Me.cmdschlecht)
        Me.Controls.Add(Me.lblAufgabe)
        Me.Controls.Add(Me.cmdEnde)
        Me.Controls.Add(Me.cmdGrundton)
        Me.Controls.Add(Me.cmdAufgaben_Dreiklänge)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(500, 297)
        Me.MinimumSize = New System.Drawing.Size(500, 297)
        Me.Name = "Dreiklänge_singen"
        Me.Text = "Dreiklänge singen"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AuswertungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AuswertungToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents cmdTerz As System.Windows.Forms.Button
    Friend WithEvents Cmdgut As System.Windows.Forms.Button
    Friend WithEvents cmdschlecht As System.Windows.Forms.Button
    Friend WithEvents lblAufgabe As System.Windows.Forms.Label
    Friend WithEvents cmdEnde As System.Windows.Forms.Button
    Friend WithEvents cmdGrundton As System.Windows.Forms.Button
    Friend WithEvents cmdAufgaben_Dreiklänge As System.Windows.Forms.Button
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents CmdQuinte As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
