<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stufen_hören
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Stufen_hören))
        Me.cmdGeschlechtswahl = New System.Windows.Forms.Button()
        Me.TrainingslagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AuswertungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdaufgabe = New System.Windows.Forms.Button()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.cmdZielton = New System.Windows.Forms.Button()
        Me.Cmdgut = New System.Windows.Forms.Button()
        Me.cmdschlecht = New System.Windows.Forms.Button()
        Me.lblAufgabe = New System.Windows.Forms.Label()
        Me.cmdEnde = New System.Windows.Forms.Button()
        Me.cmdKadenzwaehlen = New System.Windows.Forms.Button()
        Me.cmdKadenzspielen = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdGeschlechtswahl
        '
        Me.cmdGeschlechtswahl.Location = New System.Drawing.Point(360, 195)
        Me.cmdGeschlechtswahl.Name = "cmdGeschlechtswahl"
        Me.cmdGeschlechtswahl.Size = New System.Drawing.Size(50, 50)
        Me.cmdGeschlechtswahl.TabIndex = 31
        Me.cmdGeschlechtswahl.UseVisualStyleBackColor = True
        '
        'TrainingslagerToolStripMenuItem
        '
        Me.TrainingslagerToolStripMenuItem.Name = "TrainingslagerToolStripMenuItem"
        Me.TrainingslagerToolStripMenuItem.Size = New System.Drawing.Size(94, 20)
        Me.TrainingslagerToolStripMenuItem.Text = "&Trainingslager"
        '
        'AuswertungToolStripMenuItem
        '
        Me.AuswertungToolStripMenuItem.Name = "AuswertungToolStripMenuItem"
        Me.AuswertungToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.AuswertungToolStripMenuItem.Text = "&Auswertung"
        '
        'OptionenToolStripMenuItem
        '
        Me.OptionenToolStripMenuItem.Name = "OptionenToolStripMenuItem"
        Me.OptionenToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.OptionenToolStripMenuItem.Text = "&Optionen"
        '
        'cmdaufgabe
        '
        Me.cmdaufgabe.Location = New System.Drawing.Point(360, 139)
        Me.cmdaufgabe.Name = "cmdaufgabe"
        Me.cmdaufgabe.Size = New System.Drawing.Size(50, 50)
        Me.cmdaufgabe.TabIndex = 30
        Me.cmdaufgabe.UseVisualStyleBackColor = True
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(268, 239)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(0, 0)
        Me.AxWindowsMediaPlayer1.TabIndex = 28
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'cmdZielton
        '
        Me.cmdZielton.Location = New System.Drawing.Point(418, 26)
        Me.cmdZielton.Name = "cmdZielton"
        Me.cmdZielton.Size = New System.Drawing.Size(50, 50)
        Me.cmdZielton.TabIndex = 21
        Me.cmdZielton.UseVisualStyleBackColor = True
        '
        'Cmdgut
        '
        Me.Cmdgut.Location = New System.Drawing.Point(360, 83)
        Me.Cmdgut.Name = "Cmdgut"
        Me.Cmdgut.Size = New System.Drawing.Size(50, 50)
        Me.Cmdgut.TabIndex = 22
        Me.Cmdgut.Text = "&+"
        Me.Cmdgut.UseVisualStyleBackColor = True
        '
        'cmdschlecht
        '
        Me.cmdschlecht.Location = New System.Drawing.Point(418, 83)
        Me.cmdschlecht.Name = "cmdschlecht"
        Me.cmdschlecht.Size = New System.Drawing.Size(50, 50)
        Me.cmdschlecht.TabIndex = 24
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
        Me.lblAufgabe.Location = New System.Drawing.Point(4, 27)
        Me.lblAufgabe.MinimumSize = New System.Drawing.Size(340, 216)
        Me.lblAufgabe.Name = "lblAufgabe"
        Me.lblAufgabe.Size = New System.Drawing.Size(340, 216)
        Me.lblAufgabe.TabIndex = 23
        '
        'cmdEnde
        '
        Me.cmdEnde.Location = New System.Drawing.Point(418, 195)
        Me.cmdEnde.Name = "cmdEnde"
        Me.cmdEnde.Size = New System.Drawing.Size(50, 50)
        Me.cmdEnde.TabIndex = 26
        Me.cmdEnde.Text = "&Ende"
        Me.cmdEnde.UseVisualStyleBackColor = True
        '
        'cmdKadenzwaehlen
        '
        Me.cmdKadenzwaehlen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKadenzwaehlen.Location = New System.Drawing.Point(418, 139)
        Me.cmdKadenzwaehlen.Name = "cmdKadenzwaehlen"
        Me.cmdKadenzwaehlen.Size = New System.Drawing.Size(50, 50)
        Me.cmdKadenzwaehlen.TabIndex = 27
        Me.cmdKadenzwaehlen.Text = "&Lös- ung"
        Me.cmdKadenzwaehlen.UseVisualStyleBackColor = True
        '
        'cmdKadenzspielen
        '
        Me.cmdKadenzspielen.Location = New System.Drawing.Point(360, 27)
        Me.cmdKadenzspielen.Name = "cmdKadenzspielen"
        Me.cmdKadenzspielen.Size = New System.Drawing.Size(50, 50)
        Me.cmdKadenzspielen.TabIndex = 25
        Me.cmdKadenzspielen.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrainingslagerToolStripMenuItem, Me.AuswertungToolStripMenuItem, Me.OptionenToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(472, 24)
        Me.MenuStrip1.TabIndex = 29
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 7000
        '
        'Stufen_hören
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 253)
        Me.Controls.Add(Me.cmdGeschlechtswahl)
        Me.Controls.Add(Me.cmdaufgabe)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.cmdZielton)
        Me.Controls.Add(Me.Cmdgut)
        Me.Controls.Add(Me.cmdschlecht)
        Me.Controls.Add(Me.lblAufgabe)
        Me.Controls.Add(Me.cmdEnde)
        Me.Controls.Add(Me.cmdKadenzwaehlen)
        Me.Controls.Add(Me.cmdKadenzspielen)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MaximumSize = New System.Drawing.Size(488, 291)
        Me.MinimumSize = New System.Drawing.Size(488, 291)
        Me.Name = "Stufen_hören"
        Me.Text = "Stufen hören"
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdGeschlechtswahl As System.Windows.Forms.Button
    Friend WithEvents TrainingslagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AuswertungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdaufgabe As System.Windows.Forms.Button
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents cmdZielton As System.Windows.Forms.Button
    Friend WithEvents Cmdgut As System.Windows.Forms.Button
    Friend WithEvents cmdschlecht As System.Windows.Forms.Button
    Friend WithEvents lblAufgabe As System.Windows.Forms.Label
    Friend WithEvents cmdEnde As System.Windows.Forms.Button
    Friend WithEvents cmdKadenzwaehlen As System.Windows.Forms.Button
    Friend WithEvents cmdKadenzspielen As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
