<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dreiklänge_trainieren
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dreiklänge_trainieren))
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.cmdZielton = New System.Windows.Forms.Button()
        Me.cmdEnde = New System.Windows.Forms.Button()
        Me.cmdKadenzwaehlen = New System.Windows.Forms.Button()
        Me.cmdAufgabe_Dreiklänge = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OptionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AuswertungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioButton_Dur_GS_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Moll_GS_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ver_GS_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_über_Auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Dur_1UK_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Moll_1UK_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ver_1UK_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Dur_2UK_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Moll_2UK_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ver_2UK_auf = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Dur_GS_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Moll_GS_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ver_GS_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_über_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Dur_1UK_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Moll_1UK_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ver_1UK_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Dur_2UK_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Moll_2UK_ab = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ver_2UK_ab = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.AxWindowsMediaPlayer2 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.AxWindowsMediaPlayer3 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.AxWindowsMediaPlayer4 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(350, 319)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(0, 0)
        Me.AxWindowsMediaPlayer1.TabIndex = 1
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'cmdZielton
        '
        Me.cmdZielton.Location = New System.Drawing.Point(573, 60)
        Me.cmdZielton.Name = "cmdZielton"
        Me.cmdZielton.Size = New System.Drawing.Size(50, 50)
        Me.cmdZielton.TabIndex = 20
        Me.cmdZielton.Text = "Ton &2"
        Me.cmdZielton.UseVisualStyleBackColor = True
        '
        'cmdEnde
        '
        Me.cmdEnde.Location = New System.Drawing.Point(574, 171)
        Me.cmdEnde.Name = "cmdEnde"
        Me.cmdEnde.Size = New System.Drawing.Size(50, 50)
        Me.cmdEnde.TabIndex = 22
        Me.cmdEnde.Text = "&Ende"
        Me.cmdEnde.UseVisualStyleBackColor = True
        '
        'cmdKadenzwaehlen
        '
        Me.cmdKadenzwaehlen.Location = New System.Drawing.Point(515, 60)
        Me.cmdKadenzwaehlen.Name = "cmdKadenzwaehlen"
        Me.cmdKadenzwaehlen.Size = New System.Drawing.Size(50, 50)
        Me.cmdKadenzwaehlen.TabIndex = 23
        Me.cmdKadenzwaehlen.Text = "Ton &1"
        Me.cmdKadenzwaehlen.UseVisualStyleBackColor = True
        '
        'cmdAufgabe_Dreiklänge
        '
        Me.cmdAufgabe_Dreiklänge.Location = New System.Drawing.Point(515, 171)
        Me.cmdAufgabe_Dreiklänge.Name = "cmdAufgabe_Dreiklänge"
        Me.cmdAufgabe_Dreiklänge.Size = New System.Drawing.Size(50, 50)
        Me.cmdAufgabe_Dreiklänge.TabIndex = 21
        Me.cmdAufgabe_Dreiklänge.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionenToolStripMenuItem, Me.AuswertungToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(636, 24)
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
        'RadioButton_Dur_GS_auf
        '
        Me.RadioButton_Dur_GS_auf.AutoSize = True
        Me.RadioButton_Dur_GS_auf.Location = New System.Drawing.Point(16, 60)
        Me.RadioButton_Dur_GS_auf.Name = "RadioButton_Dur_GS_auf"
        Me.RadioButton_Dur_GS_auf.Size = New System.Drawing.Size(153, 17)
        Me.RadioButton_Dur_GS_auf.TabIndex = 1
        Me.RadioButton_Dur_GS_auf.TabStop = True
        Me.RadioButton_Dur_GS_auf.Tag = 1
        Me.RadioButton_Dur_GS_auf.Text = "Durdreiklang Grundstellung"
        Me.RadioButton_Dur_GS_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_Moll_GS_auf
        '
        Me.RadioButton_Moll_GS_auf.AutoSize = True
        Me.RadioButton_Moll_GS_auf.Location = New System.Drawing.Point(16, 84)
        Me.RadioButton_Moll_GS_auf.Name = "RadioButton_Moll_GS_auf"
        Me.RadioButton_Moll_GS_auf.Size = New System.Drawing.Size(155, 17)
        Me.RadioButton_Moll_GS_auf.TabIndex = 2
        Me.RadioButton_Moll_GS_auf.TabStop = True
        Me.RadioButton_Moll_GS_auf.Tag = 2
        Me.RadioButton_Moll_GS_auf.Text = "Molldreiklang Grundstellung"
        Me.RadioButton_Moll_GS_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_ver_GS_auf
        '
        Me.RadioButton_ver_GS_auf.AutoSize = True
        Me.RadioButton_ver_GS_auf.Location = New System.Drawing.Point(16, 108)
        Me.RadioButton_ver_GS_auf.Name = "RadioButton_ver_GS_auf"
        Me.RadioButton_ver_GS_auf.Size = New System.Drawing.Size(152, 17)
        Me.RadioButton_ver_GS_auf.TabIndex = 3
        Me.RadioButton_ver_GS_auf.TabStop = True
        Me.RadioButton_ver_GS_auf.Tag = 3
        Me.RadioButton_ver_GS_auf.Text = "Verminderter Grundstellung"
        Me.RadioButton_ver_GS_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_über_Auf
        '
        Me.RadioButton_über_Auf.AutoSize = True
        Me.RadioButton_über_Auf.Location = New System.Drawing.Point(16, 132)
        Me.RadioButton_über_Auf.Name = "RadioButton_über_Auf"
        Me.RadioButton_über_Auf.Size = New System.Drawing.Size(133, 17)
        Me.RadioButton_über_Auf.TabIndex = 4
        Me.RadioButton_über_Auf.TabStop = True
        Me.RadioButton_über_Auf.Tag = 4
        Me.RadioButton_über_Auf.Text = "Übermäßiger Dreiklang"
        Me.RadioButton_über_Auf.UseVisualStyleBackColor = True
        '
        'RadioButton_Dur_1UK_auf
        '
        Me.RadioButton_Dur_1UK_auf.AutoSize = True
        Me.RadioButton_Dur_1UK_auf.Location = New System.Drawing.Point(16, 156)
        Me.RadioButton_Dur_1UK_auf.Name = "RadioButton_Dur_1UK_auf"
        Me.RadioButton_Dur_1UK_auf.Size = New System.Drawing.Size(155, 17)
        Me.RadioButton_Dur_1UK_auf.TabIndex = 5
        Me.RadioButton_Dur_1UK_auf.TabStop = True
        Me.RadioButton_Dur_1UK_auf.Tag = 5
        Me.RadioButton_Dur_1UK_auf.Text = "Durdreiklang 1. Umkehrung"
        Me.RadioButton_Dur_1UK_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_Moll_1UK_auf
        '
        Me.RadioButton_Moll_1UK_auf.AutoSize = True
        Me.RadioButton_Moll_1UK_auf.Location = New System.Drawing.Point(16, 180)
        Me.RadioButton_Moll_1UK_auf.Name = "RadioButton_Moll_1UK_auf"
        Me.RadioButton_Moll_1UK_auf.Size = New System.Drawing.Size(157, 17)
        Me.RadioButton_Moll_1UK_auf.TabIndex = 6
        Me.RadioButton_Moll_1UK_auf.TabStop = True
        Me.RadioButton_Moll_1UK_auf.Tag = 6
        Me.RadioButton_Moll_1UK_auf.Text = "Molldreiklang 1. Umkehrung"
        Me.RadioButton_Moll_1UK_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_ver_1UK_auf
        '
        Me.RadioButton_ver_1UK_auf.AutoSize = True
        Me.RadioButton_ver_1UK_auf.Location = New System.Drawing.Point(16, 204)
        Me.RadioButton_ver_1UK_auf.Name = "RadioButton_ver_1UK_auf"
        Me.RadioButton_ver_1UK_auf.Size = New System.Drawing.Size(154, 17)
        Me.RadioButton_ver_1UK_auf.TabIndex = 7
        Me.RadioButton_ver_1UK_auf.TabStop = True
        Me.RadioButton_ver_1UK_auf.Tag = 7
        Me.RadioButton_ver_1UK_auf.Text = "Verminderter 1. Umkehrung"
        Me.RadioButton_ver_1UK_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_Dur_2UK_auf
        '
        Me.RadioButton_Dur_2UK_auf.AutoSize = True
        Me.RadioButton_Dur_2UK_auf.Location = New System.Drawing.Point(16, 228)
        Me.RadioButton_Dur_2UK_auf.Name = "RadioButton_Dur_2UK_auf"
        Me.RadioButton_Dur_2UK_auf.Size = New System.Drawing.Size(155, 17)
        Me.RadioButton_Dur_2UK_auf.TabIndex = 8
        Me.RadioButton_Dur_2UK_auf.TabStop = True
        Me.RadioButton_Dur_2UK_auf.Tag = 8
        Me.RadioButton_Dur_2UK_auf.Text = "Durdreiklang 2. Umkehrung"
        Me.RadioButton_Dur_2UK_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_Moll_2UK_auf
        '
        Me.RadioButton_Moll_2UK_auf.AutoSize = True
        Me.RadioButton_Moll_2UK_auf.Location = New System.Drawing.Point(16, 252)
        Me.RadioButton_Moll_2UK_auf.Name = "RadioButton_Moll_2UK_auf"
        Me.RadioButton_Moll_2UK_auf.Size = New System.Drawing.Size(157, 17)
        Me.RadioButton_Moll_2UK_auf.TabIndex = 9
        Me.RadioButton_Moll_2UK_auf.TabStop = True
        Me.RadioButton_Moll_2UK_auf.Tag = 9
        Me.RadioButton_Moll_2UK_auf.Text = "Molldreiklang 2. Umkehrung"
        Me.RadioButton_Moll_2UK_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_ver_2UK_auf
        '
        Me.RadioButton_ver_2UK_auf.AutoSize = True
        Me.RadioButton_ver_2UK_auf.Location = New System.Drawing.Point(16, 276)
        Me.RadioButton_ver_2UK_auf.Name = "RadioButton_ver_2UK_auf"
        Me.RadioButton_ver_2UK_auf.Size = New System.Drawing.Size(154, 17)
        Me.RadioButton_ver_2UK_auf.TabIndex = 10
        Me.RadioButton_ver_2UK_auf.TabStop = True
        Me.RadioButton_ver_2UK_auf.Tag = 10
        Me.RadioButton_ver_2UK_auf.Text = "Verminderter 2. Umkehrung"
        Me.RadioButton_ver_2UK_auf.UseVisualStyleBackColor = True
        '
        'RadioButton_Dur_GS_ab
        '
        Me.RadioButton_Dur_GS_ab.AutoSize = True
        Me.RadioButton_Dur_GS_ab.Location = New System.Drawing.Point(285, 60)
        Me.RadioButton_Dur_GS_ab.Name = "RadioButton_Dur_GS_ab"
        Me.RadioButton_Dur_GS_ab.Size = New System.Drawing.Size(153, 17)
        Me.RadioButton_Dur_GS_ab.TabIndex = 11
        Me.RadioButton_Dur_GS_ab.TabStop = True
        Me.RadioButton_Dur_GS_ab.Tag = 11
        Me.RadioButton_Dur_GS_ab.Text = "Durdreiklang Grundstellung"
        Me.RadioButton_Dur_GS_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_Moll_GS_ab
        '
        Me.RadioButton_Moll_GS_ab.AutoSize = True
        Me.RadioButton_Moll_GS_ab.Location = New System.Drawing.Point(285, 84)
        Me.RadioButton_Moll_GS_ab.Name = "RadioButton_Moll_GS_ab"
        Me.RadioButton_Moll_GS_ab.Size = New System.Drawing.Size(155, 17)
        Me.RadioButton_Moll_GS_ab.TabIndex = 12
        Me.RadioButton_Moll_GS_ab.TabStop = True
        Me.RadioButton_Moll_GS_ab.Tag = 12
        Me.RadioButton_Moll_GS_ab.Text = "Molldreiklang Grundstellung"
        Me.RadioButton_Moll_GS_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_ver_GS_ab
        '
        Me.RadioButton_ver_GS_ab.AutoSize = True
        Me.RadioButton_ver_GS_ab.Location = New System.Drawing.Point(285, 108)
        Me.RadioButton_ver_GS_ab.Name = "RadioButton_ver_GS_ab"
        Me.RadioButton_ver_GS_ab.Size = New System.Drawing.Size(152, 17)
        Me.RadioButton_ver_GS_ab.TabIndex = 13
        Me.RadioButton_ver_GS_ab.TabStop = True
        Me.RadioButton_ver_GS_ab.Tag = 13
        Me.RadioButton_ver_GS_ab.Text = "Verminderter Grundstellung"
        Me.RadioButton_ver_GS_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_über_ab
        '
        Me.RadioButton_über_ab.AutoSize = True
        Me.RadioButton_über_ab.Location = New System.Drawing.Point(285, 132)
        Me.RadioButton_über_ab.Name = "RadioButton_über_ab"
        Me.RadioButton_über_ab.Size = New System.Drawing.Size(133, 17)
        Me.RadioButton_über_ab.TabIndex = 14
        Me.RadioButton_über_ab.TabStop = True
        Me.RadioButton_über_ab.Tag = 14
        Me.RadioButton_über_ab.Text = "Übermäßiger Dreiklang"
        Me.RadioButton_über_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_Dur_1UK_ab
        '
        Me.RadioButton_Dur_1UK_ab.AutoSize = True
        Me.RadioButton_Dur_1UK_ab.Location = New System.Drawing.Point(285, 156)
        Me.RadioButton_Dur_1UK_ab.Name = "RadioButton_Dur_1UK_ab"
        Me.RadioButton_Dur_1UK_ab.Size = New System.Drawing.Size(155, 17)
        Me.RadioButton_Dur_1UK_ab.TabIndex = 15
        Me.RadioButton_Dur_1UK_ab.TabStop = True
        Me.RadioButton_Dur_1UK_ab.Tag = 15
        Me.RadioButton_Dur_1UK_ab.Text = "Durdreiklang 1. Umkehrung"
        Me.RadioButton_Dur_1UK_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_Moll_1UK_ab
        '
        Me.RadioButton_Moll_1UK_ab.AutoSize = True
        Me.RadioButton_Moll_1UK_ab.Location = New System.Drawing.Point(285, 180)
        Me.RadioButton_Moll_1UK_ab.Name = "RadioButton_Moll_1UK_ab"
        Me.RadioButton_Moll_1UK_ab.Size = New System.Drawing.Size(157, 17)
        Me.RadioButton_Moll_1UK_ab.TabIndex = 16
        Me.RadioButton_Moll_1UK_ab.TabStop = True
        Me.RadioButton_Moll_1UK_ab.Tag = 16
        Me.RadioButton_Moll_1UK_ab.Text = "Molldreiklang 1. Umkehrung"
        Me.RadioButton_Moll_1UK_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_ver_1UK_ab
        '
        Me.RadioButton_ver_1UK_ab.AutoSize = True
        Me.RadioButton_ver_1UK_ab.Location = New System.Drawing.Point(285, 204)
        Me.RadioButton_ver_1UK_ab.Name = "RadioButton_ver_1UK_ab"
        Me.RadioButton_ver_1UK_ab.Size = New System.Drawing.Size(154, 17)
        Me.RadioButton_ver_1UK_ab.TabIndex = 17
        Me.RadioButton_ver_1UK_ab.TabStop = True
        Me.RadioButton_ver_1UK_ab.Tag = 17
        Me.RadioButton_ver_1UK_ab.Text = "Verminderter 1. Umkehrung"
        Me.RadioButton_ver_1UK_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_Dur_2UK_ab
        '
        Me.RadioButton_Dur_2UK_ab.AutoSize = True
        Me.RadioButton_Dur_2UK_ab.Location = New System.Drawing.Point(285, 228)
        Me.RadioButton_Dur_2UK_ab.Name = "RadioButton_Dur_2UK_ab"
        Me.RadioButton_Dur_2UK_ab.Size = New System.Drawing.Size(155, 17)
        Me.RadioButton_Dur_2UK_ab.TabIndex = 18
        Me.RadioButton_Dur_2UK_ab.TabStop = True
        Me.RadioButton_Dur_2UK_ab.Tag = 18
        Me.RadioButton_Dur_2UK_ab.Text = "Durdreiklang 2. Umkehrung"
        Me.RadioButton_Dur_2UK_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_Moll_2UK_ab
        '
        Me.RadioButton_Moll_2UK_ab.AutoSize = True
        Me.RadioButton_Moll_2UK_ab.Location = New System.Drawing.Point(285, 252)
        Me.RadioButton_Moll_2UK_ab.Name = "RadioButton_Moll_2UK_ab"
        Me.RadioButton_Moll_2UK_ab.Size = New System.Drawing.Size(157, 17)
        Me.RadioButton_Moll_2UK_ab.TabIndex = 19
        Me.RadioButton_Moll_2UK_ab.TabStop = True
        Me.RadioButton_Moll_2UK_ab.Tag = 19
        Me.RadioButton_Moll_2UK_ab.Text = "Molldreiklang 2. Umkehrung"
        Me.RadioButton_Moll_2UK_ab.UseVisualStyleBackColor = True
        '
        'RadioButton_ver_2UK_ab
        '
        Me.RadioButton_ver_2UK_ab.AutoSize = True
        Me.RadioButton_ver_2UK_ab.Location = New System.Drawing.Point(285, 276)
        Me.RadioButton_ver_2UK_ab.Name = "RadioButton_ver_2UK_ab"
        Me.RadioButton_ver_2UK_ab.Size = New System.Drawing.Size(154, 17)
        Me.RadioButton_ver_2UK_ab.TabIndex = 20
        Me.RadioButton_ver_2UK_ab.TabStop = True
        Me.RadioButton_ver_2UK_ab.Tag = 20
        Me.RadioButton_ver_2UK_ab.Text = "Verminderter 2. Umkehrung"
        Me.RadioButton_ver_2UK_ab.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 16)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Aufwärts"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(271, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 16)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Abwärts"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(515, 115)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 50)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Ton &3"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(574, 115)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 50)
        Me.Button2.TabIndex = 28
        Me.Button2.Text = "Alle &0"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'AxWindowsMediaPlayer2
        '
        Me.AxWindowsMediaPlayer2.Enabled = True
        Me.AxWindowsMediaPlayer2.Location = New System.Drawing.Point(496, 319)
        Me.AxWindowsMediaPlayer2.Name = "AxWindowsMediaPlayer2"
        Me.AxWindowsMediaPlayer2.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer2.Size = New System.Drawing.Size(75, 23)
        Me.AxWindowsMediaPlayer2.TabIndex = 29
        Me.AxWindowsMediaPlayer2.Visible = False
        '
        'AxWindowsMediaPlayer3
        '
        Me.AxWindowsMediaPlayer3.Enabled = True
        Me.AxWindowsMediaPlayer3.Location = New System.Drawing.Point(492, 252)
        Me.AxWindowsMediaPlayer3.Name = "AxWindowsMediaPlayer3"
        Me.AxWindowsMediaPlayer3.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer3.Size = New System.Drawing.Size(75, 23)
        Me.AxWindowsMediaPlayer3.TabIndex = 30
        Me.AxWindowsMediaPlayer3.Visible = False
        '
        'AxWindowsMediaPlayer4
        '
        Me.AxWindowsMediaPlayer4.Enabled = True
        Me.AxWindowsMediaPlayer4.Location = New System.Drawing.Point(549, 281)
        Me.AxWindowsMediaPlayer4.Name = "AxWindowsMediaPlayer4"
        Me.AxWindowsMediaPlayer4.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer4.Size = New System.Drawing.Size(75, 23)
        Me.AxWindowsMediaPlayer4.TabIndex = 31
        Me.AxWindowsMediaPlayer4.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Dreiklänge_trainieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(636, 382)
        Me.Controls.Add(Me.AxWindowsMediaPlayer4)
        Me.Controls.Add(Me.AxWindowsMediaPlayer3)
        Me.Controls.Add(Me.AxWindowsMediaPlayer2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RadioButton_Dur_GS_auf)
        Me.Controls.Add(Me.RadioButton_Moll_GS_auf)
        Me.Controls.Add(Me.RadioButton_ver_GS_auf)
        Me.Controls.Add(Me.RadioButton_über_Auf)
        Me.Controls.Add(Me.RadioButton_Dur_1UK_auf)
        Me.Controls.Add(Me.RadioButton_Moll_1UK_auf)
        Me.Controls.Add(Me.RadioButton_ver_1UK_auf)
        Me.Controls.Add(Me.RadioButton_Dur_2UK_auf)
        Me.Controls.Add(Me.RadioButton_Moll_2UK_auf)
        Me.Controls.Add(Me.RadioButton_ver_2UK_auf)
        Me.Controls.Add(Me.RadioButton_Dur_GS_ab)
        Me.Controls.Add(Me.RadioButton_Moll_GS_ab)
        Me.Controls.Add(Me.RadioButton_ver_GS_ab)
        Me.Controls.Add(Me.RadioButton_über_ab)
        Me.Controls.Add(Me.RadioButton_Dur_1UK_ab)
        Me.Controls.Add(Me.RadioButton_Moll_1UK_ab)
        Me.Controls.Add(Me.RadioButton_ver_1UK_ab)
        Me.Controls.Add(Me.RadioButton_Dur_2UK_ab)
        Me.Controls.Add(Me.RadioButton_Moll_2UK_ab)
        Me.Controls.Add(Me.RadioButton_ver_2UK_ab)
        Me.Controls.Add(Me.cmdZielton)
        Me.Controls.Add(Me.cmdEnde)
        Me.Controls.Add(Me.cmdKadenzwaehlen)
        Me.Controls.Add(Me.cmdAufgabe_Dreiklänge)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(652, 420)
        Me.MinimumSize = New System.Drawing.Size(652, 420)
        Me.Name = "Dreiklänge_trainieren"
        Me.Text = "Dreiklänge trainieren"
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents cmdZielton As System.Windows.Forms.Button
    Friend WithEvents cmdEnde As System.Windows.Forms.Button

    Friend WithEvents cmdKadenzwaehlen As System.Windows.Forms.Button
    Friend WithEvents cmdAufgabe_Dreiklänge As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OptionenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AuswertungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioButton_Dur_GS_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Moll_GS_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ver_GS_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_über_Auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Dur_1UK_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Moll_1UK_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ver_1UK_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Dur_2UK_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Moll_2UK_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ver_2UK_auf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Dur_GS_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Moll_GS_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ver_GS_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_über_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Dur_1UK_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Moll_1UK_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ver_1UK_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Dur_2UK_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Moll_2UK_ab As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ver_2UK_ab As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents AxWindowsMediaPlayer2 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxWindowsMediaPlayer3 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxWindowsMediaPlayer4 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
