<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vierklänge_trainieren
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OptionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AuswertungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.RadioButton38 = New System.Windows.Forms.RadioButton()
        Me.RadioButton39 = New System.Windows.Forms.RadioButton()
        Me.RadioButton40 = New System.Windows.Forms.RadioButton()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.RadioButton43 = New System.Windows.Forms.RadioButton()
        Me.RadioButton44 = New System.Windows.Forms.RadioButton()
        Me.RadioButton45 = New System.Windows.Forms.RadioButton()
        Me.RadioButton46 = New System.Windows.Forms.RadioButton()
        Me.RadioButton47 = New System.Windows.Forms.RadioButton()
        Me.RadioButton48 = New System.Windows.Forms.RadioButton()
        Me.RadioButton49 = New System.Windows.Forms.RadioButton()
        Me.RadioButton50 = New System.Windows.Forms.RadioButton()
        Me.RadioButton51 = New System.Windows.Forms.RadioButton()
        Me.RadioButton52 = New System.Windows.Forms.RadioButton()
        Me.RadioButton53 = New System.Windows.Forms.RadioButton()
        Me.RadioButton54 = New System.Windows.Forms.RadioButton()
        Me.RadioButton55 = New System.Windows.Forms.RadioButton()
        Me.RadioButton56 = New System.Windows.Forms.RadioButton()
        Me.RadioButton57 = New System.Windows.Forms.RadioButton()
        Me.RadioButton58 = New System.Windows.Forms.RadioButton()
        Me.RadioButton59 = New System.Windows.Forms.RadioButton()
        Me.RadioButton60 = New System.Windows.Forms.RadioButton()
        Me.RadioButton61 = New System.Windows.Forms.RadioButton()
        Me.RadioButton62 = New System.Windows.Forms.RadioButton()
        Me.RadioButton63 = New System.Windows.Forms.RadioButton()
        Me.RadioButton64 = New System.Windows.Forms.RadioButton()
        Me.RadioButton65 = New System.Windows.Forms.RadioButton()
        Me.RadioButton66 = New System.Windows.Forms.RadioButton()
        Me.RadioButton67 = New System.Windows.Forms.RadioButton()
        Me.RadioButton68 = New System.Windows.Forms.RadioButton()
        Me.RadioButton69 = New System.Windows.Forms.RadioButton()
        Me.RadioButton70 = New System.Windows.Forms.RadioButton()
        Me.RadioButton71 = New System.Windows.Forms.RadioButton()
        Me.RadioButton72 = New System.Windows.Forms.RadioButton()
        Me.RadioButton73 = New System.Windows.Forms.RadioButton()
        Me.RadioButton74 = New System.Windows.Forms.RadioButton()
        Me.RadioButton75 = New System.Windows.Forms.RadioButton()
        Me.RadioButton76 = New System.Windows.Forms.RadioButton()
        Me.RadioButton77 = New System.Windows.Forms.RadioButton()
        Me.RadioButton78 = New System.Windows.Forms.RadioButton()
        Me.RadioButton79 = New System.Windows.Forms.RadioButton()
        Me.RadioButton80 = New System.Windows.Forms.RadioButton()
        Me.cmd1 = New System.Windows.Forms.Button()
        Me.cmd2 = New System.Windows.Forms.Button()
        Me.cmd3 = New System.Windows.Forms.Button()
        Me.Cmd5 = New System.Windows.Forms.Button()
        Me.cmd0 = New System.Windows.Forms.Button()
        Me.cmdAufgabe_Dreiklänge = New System.Windows.Forms.Button()
        Me.cmdEnde = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.AxWindowsMediaPlayer2 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.AxWindowsMediaPlayer3 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.AxWindowsMediaPlayer4 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.AxWindowsMediaPlayer5 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionenToolStripMenuItem, Me.AuswertungToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(700, 24)
        Me.MenuStrip1.TabIndex = 0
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(0, 27)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(700, 336)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.RadioButton1)
        Me.TabPage1.Controls.Add(Me.RadioButton2)
        Me.TabPage1.Controls.Add(Me.RadioButton3)
        Me.TabPage1.Controls.Add(Me.RadioButton4)
        Me.TabPage1.Controls.Add(Me.RadioButton5)
        Me.TabPage1.Controls.Add(Me.RadioButton6)
        Me.TabPage1.Controls.Add(Me.RadioButton7)
        Me.TabPage1.Controls.Add(Me.RadioButton8)
        Me.TabPage1.Controls.Add(Me.RadioButton9)
        Me.TabPage1.Controls.Add(Me.RadioButton10)
        Me.TabPage1.Controls.Add(Me.RadioButton11)
        Me.TabPage1.Controls.Add(Me.RadioButton12)
        Me.TabPage1.Controls.Add(Me.RadioButton13)
        Me.TabPage1.Controls.Add(Me.RadioButton14)
        Me.TabPage1.Controls.Add(Me.RadioButton15)
        Me.TabPage1.Controls.Add(Me.RadioButton16)
        Me.TabPage1.Controls.Add(Me.RadioButton17)
        Me.TabPage1.Controls.Add(Me.RadioButton18)
        Me.TabPage1.Controls.Add(Me.RadioButton19)
        Me.TabPage1.Controls.Add(Me.RadioButton20)
        Me.TabPage1.Controls.Add(Me.RadioButton21)
        Me.TabPage1.Controls.Add(Me.RadioButton22)
        Me.TabPage1.Controls.Add(Me.RadioButton23)
        Me.TabPage1.Controls.Add(Me.RadioButton24)
        Me.TabPage1.Controls.Add(Me.cmd1)
        Me.TabPage1.Controls.Add(Me.cmd2)
        Me.TabPage1.Controls.Add(Me.cmd3)
        Me.TabPage1.Controls.Add(Me.Cmd5)
        Me.TabPage1.Controls.Add(Me.cmd0)
        Me.TabPage1.Controls.Add(Me.cmdAufgabe_Dreiklänge)
        Me.TabPage1.Controls.Add(Me.cmdEnde)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(692, 310)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Septakkorde aufwärts"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.RadioButton25)
        Me.TabPage2.Controls.Add(Me.RadioButton26)
        Me.TabPage2.Controls.Add(Me.RadioButton27)
        Me.TabPage2.Controls.Add(Me.RadioButton28)
        Me.TabPage2.Controls.Add(Me.RadioButton29)
        Me.TabPage2.Controls.Add(Me.RadioButton30)
        Me.TabPage2.Controls.Add(Me.RadioButton31)
        Me.TabPage2.Controls.Add(Me.RadioButton32)
        Me.TabPage2.Controls.Add(Me.RadioButton33)
        Me.TabPage2.Controls.Add(Me.RadioButton34)
        Me.TabPage2.Controls.Add(Me.RadioButton35)
        Me.TabPage2.Controls.Add(Me.RadioButton36)
        Me.TabPage2.Controls.Add(Me.RadioButton37)
        Me.TabPage2.Controls.Add(Me.RadioButton38)
        Me.TabPage2.Controls.Add(Me.RadioButton39)
        Me.TabPage2.Controls.Add(Me.RadioButton40)
        Me.TabPage2.Controls.Add(Me.RadioButton41)
        Me.TabPage2.Controls.Add(Me.RadioButton42)
        Me.TabPage2.Controls.Add(Me.RadioButton43)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(692, 310)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "weitere Vierklänge aufwärts"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.RadioButton44)
        Me.TabPage3.Controls.Add(Me.RadioButton45)
        Me.TabPage3.Controls.Add(Me.RadioButton46)
        Me.TabPage3.Controls.Add(Me.RadioButton47)
        Me.TabPage3.Controls.Add(Me.RadioButton48)
        Me.TabPage3.Controls.Add(Me.RadioButton49)
        Me.TabPage3.Controls.Add(Me.RadioButton50)
        Me.TabPage3.Controls.Add(Me.RadioButton51)
        Me.TabPage3.Controls.Add(Me.RadioButton52)
        Me.TabPage3.Controls.Add(Me.RadioButton53)
        Me.TabPage3.Controls.Add(Me.RadioButton54)
        Me.TabPage3.Controls.Add(Me.RadioButton55)
        Me.TabPage3.Controls.Add(Me.RadioButton56)
        Me.TabPage3.Controls.Add(Me.RadioButton57)
        Me.TabPage3.Controls.Add(Me.RadioButton58)
        Me.TabPage3.Controls.Add(Me.RadioButton59)
        Me.TabPage3.Controls.Add(Me.RadioButton60)
        Me.TabPage3.Controls.Add(Me.RadioButton61)
        Me.TabPage3.Controls.Add(Me.RadioButton62)
        Me.TabPage3.Controls.Add(Me.RadioButton63)
        Me.TabPage3.Controls.Add(Me.Button13)
        Me.TabPage3.Controls.Add(Me.Button11)
        Me.TabPage3.Controls.Add(Me.Button10)
        Me.TabPage3.Controls.Add(Me.Button8)
        Me.TabPage3.Controls.Add(Me.Button9)
        Me.TabPage3.Controls.Add(Me.Button14)
        Me.TabPage3.Controls.Add(Me.Button12)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(692, 310)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Septakkorde abwärts"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.RadioButton64)
        Me.TabPage4.Controls.Add(Me.RadioButton65)
        Me.TabPage4.Controls.Add(Me.RadioButton66)
        Me.TabPage4.Controls.Add(Me.RadioButton67)
        Me.TabPage4.Controls.Add(Me.RadioButton68)
        Me.TabPage4.Controls.Add(Me.RadioButton69)
        Me.TabPage4.Controls.Add(Me.RadioButton70)
        Me.TabPage4.Controls.Add(Me.RadioButton71)
        Me.TabPage4.Controls.Add(Me.RadioButton72)
        Me.TabPage4.Controls.Add(Me.RadioButton73)
        Me.TabPage4.Controls.Add(Me.RadioButton74)
        Me.TabPage4.Controls.Add(Me.RadioButton75)
        Me.TabPage4.Controls.Add(Me.RadioButton76)
        Me.TabPage4.Controls.Add(Me.RadioButton77)
        Me.TabPage4.Controls.Add(Me.RadioButton78)
        Me.TabPage4.Controls.Add(Me.RadioButton79)
        Me.TabPage4.Controls.Add(Me.RadioButton80)
        Me.TabPage4.Controls.Add(Me.Button20)
        Me.TabPage4.Controls.Add(Me.Button18)
        Me.TabPage4.Controls.Add(Me.Button17)
        Me.TabPage4.Controls.Add(Me.Button15)
        Me.TabPage4.Controls.Add(Me.Button16)
        Me.TabPage4.Controls.Add(Me.Button21)
        Me.TabPage4.Controls.Add(Me.Button19)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(692, 310)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "weitere Vierklänge abwärts"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.Tag = "1"
        Me.RadioButton1.Text = "großer Durseptakkord Grundstellung"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 29)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Tag = "2"
        Me.RadioButton2.Text = "großer Durseptakkord 1. Umkehrung"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(6, 52)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.Tag = "3"
        Me.RadioButton3.Text = "großer Durseptakkord 2. Umkehrung"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(6, 75)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabIndex = 4
        Me.RadioButton4.Tag = "4"
        Me.RadioButton4.Text = "großer Durseptakkord 3. Umkehrung"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(6, 98)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.TabIndex = 5
        Me.RadioButton5.Tag = "5"
        Me.RadioButton5.Text = "Dominantseptakkord Grundstellung"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(6, 121)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.TabIndex = 6
        Me.RadioButton6.Tag = "6"
        Me.RadioButton6.Text = "Dominantseptakkord 1. Umkehrung"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(6, 144)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.TabIndex = 7
        Me.RadioButton7.Tag = "7"
        Me.RadioButton7.Text = "Dominantseptakkord 2. Umkehrung"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(6, 167)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.TabIndex = 8
        Me.RadioButton8.Tag = "8"
        Me.RadioButton8.Text = "Dominantseptakkord 3. Umkehrung"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(6, 190)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.TabIndex = 9
        Me.RadioButton9.Tag = "9"
        Me.RadioButton9.Text = "kleiner Mollseptakkord Grundstellung"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(6, 213)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.TabIndex = 10
        Me.RadioButton10.Tag = "10"
        Me.RadioButton10.Text = "kleiner Mollseptakkord 1. Umkehrung"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(6, 236)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.TabIndex = 11
        Me.RadioButton11.Tag = "11"
        Me.RadioButton11.Text = "kleiner Mollseptakkord 2. Umkehrung"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(6, 259)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.TabIndex = 12
        Me.RadioButton12.Tag = "12"
        Me.RadioButton12.Text = "kleiner Mollseptakkord 3. Umkehrung"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(286, 6)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.TabIndex = 13
        Me.RadioButton13.Tag = "13"
        Me.RadioButton13.Text = "Mollseptakkord mit großer Septime Grundstellung"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(286, 29)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.TabIndex = 14
        Me.RadioButton14.Tag = "14"
        Me.RadioButton14.Text = "Mollseptakkord mit großer Septime 1. Umkehrung"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(286, 52)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.TabIndex = 15
        Me.RadioButton15.Tag = "15"
        Me.RadioButton15.Text = "Mollseptakkord mit großer Septime 2. Umkehrung"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(286, 75)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.TabIndex = 16
        Me.RadioButton16.Tag = "16"
        Me.RadioButton16.Text = "Mollseptakkord mit großer Septime 3. Umkehrung"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(286, 98)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.TabIndex = 17
        Me.RadioButton17.Tag = "17"
        Me.RadioButton17.Text = "halbverminderter Septakkord Grundstellung"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(286, 121)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.TabIndex = 18
        Me.RadioButton18.Tag = "18"
        Me.RadioButton18.Text = "halbverminderter Septakkord 1. Umkehrung"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(286, 144)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.TabIndex = 19
        Me.RadioButton19.Tag = "19"
        Me.RadioButton19.Text = "halbverminderter Septakkord 2. Umkehrung"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(286, 167)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.TabIndex = 20
        Me.RadioButton20.Tag = "20"
        Me.RadioButton20.Text = "halbverminderter Septakkord 3. Umkehrung"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(286, 190)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.TabIndex = 21
        Me.RadioButton21.Tag = "21"
        Me.RadioButton21.Text = "großer übermäßiger Septakkord Grundstellung"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(286, 213)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.TabIndex = 22
        Me.RadioButton22.Tag = "22"
        Me.RadioButton22.Text = "großer übermäßiger Septakkord 1. Umkehrung"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(286, 236)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.TabIndex = 23
        Me.RadioButton23.Tag = "23"
        Me.RadioButton23.Text = "großer übermäßiger Septakkord 2. Umkehrung"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(286, 259)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.TabIndex = 24
        Me.RadioButton24.Tag = "24"
        Me.RadioButton24.Text = "großer übermäßiger Septakkord 3. Umkehrung"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.TabIndex = 25
        Me.RadioButton25.Tag = "25"
        Me.RadioButton25.Text = "verminderter Septakkord Grundstellung"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(6, 29)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.TabIndex = 26
        Me.RadioButton26.Tag = "26"
        Me.RadioButton26.Text = "Dursextakkord Grundstellung"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(6, 52)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.TabIndex = 27
        Me.RadioButton27.Tag = "27"
        Me.RadioButton27.Text = "Dursextakkord 1. Umkehrung"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Location = New System.Drawing.Point(6, 75)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.TabIndex = 28
        Me.RadioButton28.Tag = "28"
        Me.RadioButton28.Text = "Dursextakkord 2. Umkehrung"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(6, 98)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.TabIndex = 29
        Me.RadioButton29.Tag = "29"
        Me.RadioButton29.Text = "Dursextakkord 3. Umkehrung"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(6, 121)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.TabIndex = 30
        Me.RadioButton30.Tag = "30"
        Me.RadioButton30.Text = "Mollsextakkord Grundstellung"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Location = New System.Drawing.Point(6, 144)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.TabIndex = 31
        Me.RadioButton31.Tag = "31"
        Me.RadioButton31.Text = "Mollsextakkord 1. Umkehrung"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Location = New System.Drawing.Point(6, 167)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.TabIndex = 32
        Me.RadioButton32.Tag = "32"
        Me.RadioButton32.Text = "Mollsextakkord 2. Umkehrung"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Location = New System.Drawing.Point(6, 190)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.TabIndex = 33
        Me.RadioButton33.Tag = "33"
        Me.RadioButton33.Text = "Mollsextakkord 3. Umkehrung"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Location = New System.Drawing.Point(6, 213)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.TabIndex = 34
        Me.RadioButton34.Tag = "34"
        Me.RadioButton34.Text = "Septakkord mit Quartvorhalt Grundstellung"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Location = New System.Drawing.Point(286, 6)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.TabIndex = 35
        Me.RadioButton35.Tag = "35"
        Me.RadioButton35.Text = "Septakkord mit Quartvorhalt 1. Umkehrung"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.Location = New System.Drawing.Point(286, 29)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.TabIndex = 36
        Me.RadioButton36.Tag = "36"
        Me.RadioButton36.Text = "Septakkord mit Quartvorhalt 2. Umkehrung"
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.Location = New System.Drawing.Point(286, 52)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.TabIndex = 37
        Me.RadioButton37.Tag = "37"
        Me.RadioButton37.Text = "Septakkord mit Quartvorhalt 3. Umkehrung"
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Location = New System.Drawing.Point(286, 75)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.TabIndex = 38
        Me.RadioButton38.Tag = "38"
        Me.RadioButton38.Text = "kleiner übermäßiger Septakkord Grundstellung"
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'RadioButton39
        '
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.Location = New System.Drawing.Point(286, 98)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.TabIndex = 39
        Me.RadioButton39.Tag = "39"
        Me.RadioButton39.Text = "kleiner übermäßiger Septakkord 1. Umkehrung"
        Me.RadioButton39.UseVisualStyleBackColor = True
        '
        'RadioButton40
        '
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.Location = New System.Drawing.Point(286, 121)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.TabIndex = 40
        Me.RadioButton40.Tag = "40"
        Me.RadioButton40.Text = "kleiner übermäßiger Septakkord 2. Umkehrung"
        Me.RadioButton40.UseVisualStyleBackColor = True
        '
        'RadioButton41
        '
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.Location = New System.Drawing.Point(286, 144)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.TabIndex = 41
        Me.RadioButton41.Tag = "41"
        Me.RadioButton41.Text = "kleiner übermäßiger Septakkord 3. Umkehrung"
        Me.RadioButton41.UseVisualStyleBackColor = True
        '
        'RadioButton42
        '
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.Location = New System.Drawing.Point(286, 167)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.TabIndex = 42
        Me.RadioButton42.Tag = "42"
        Me.RadioButton42.Text = "hartverminderter Septakkord Grundstellung"
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'RadioButton43
        '
        Me.RadioButton43.AutoSize = True
        Me.RadioButton43.Location = New System.Drawing.Point(286, 190)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.TabIndex = 43
        Me.RadioButton43.Tag = "43"
        Me.RadioButton43.Text = "hartverminderter Septakkord 1. Umkehrung"
        Me.RadioButton43.UseVisualStyleBackColor = True
        '
        'RadioButton44
        '
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.TabIndex = 44
        Me.RadioButton44.Tag = "44"
        Me.RadioButton44.Text = "großer Durseptakkord Grundstellung"
        Me.RadioButton44.UseVisualStyleBackColor = True
        '
        'RadioButton45
        '
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.Location = New System.Drawing.Point(6, 29)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.TabIndex = 45
        Me.RadioButton45.Tag = "45"
        Me.RadioButton45.Text = "großer Durseptakkord 1. Umkehrung"
        Me.RadioButton45.UseVisualStyleBackColor = True
        '
        'RadioButton46
        '
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.Location = New System.Drawing.Point(6, 52)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.TabIndex = 46
        Me.RadioButton46.Tag = "46"
        Me.RadioButton46.Text = "großer Durseptakkord 2. Umkehrung"
        Me.RadioButton46.UseVisualStyleBackColor = True
        '
        'RadioButton47
        '
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.Location = New System.Drawing.Point(6, 75)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.TabIndex = 47
        Me.RadioButton47.Tag = "47"
        Me.RadioButton47.Text = "großer Durseptakkord 3. Umkehrung"
        Me.RadioButton47.UseVisualStyleBackColor = True
        '
        'RadioButton48
        '
        Me.RadioButton48.AutoSize = True
        Me.RadioButton48.Location = New System.Drawing.Point(6, 98)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.TabIndex = 48
        Me.RadioButton48.Tag = "48"
        Me.RadioButton48.Text = "Dominantseptakkord Grundstellung"
        Me.RadioButton48.UseVisualStyleBackColor = True
        '
        'RadioButton49
        '
        Me.RadioButton49.AutoSize = True
        Me.RadioButton49.Location = New System.Drawing.Point(6, 121)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.TabIndex = 49
        Me.RadioButton49.Tag = "49"
        Me.RadioButton49.Text = "Dominantseptakkord 1. Umkehrung"
        Me.RadioButton49.UseVisualStyleBackColor = True
        '
        'RadioButton50
        '
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.Location = New System.Drawing.Point(6, 144)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.TabIndex = 50
        Me.RadioButton50.Tag = "50"
        Me.RadioButton50.Text = "Dominantseptakkord 2. Umkehrung"
        Me.RadioButton50.UseVisualStyleBackColor = True
        '
        'RadioButton51
        '
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.Location = New System.Drawing.Point(6, 167)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.TabIndex = 51
        Me.RadioButton51.Tag = "51"
        Me.RadioButton51.Text = "Dominantseptakkord 3. Umkehrung"
        Me.RadioButton51.UseVisualStyleBackColor = True
        '
        'RadioButton52
        '
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.Location = New System.Drawing.Point(6, 190)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.TabIndex = 52
        Me.RadioButton52.Tag = "52"
        Me.RadioButton52.Text = "kleiner Mollseptakkord Grundstellung"
        Me.RadioButton52.UseVisualStyleBackColor = True
        '
        'RadioButton53
        '
        Me.RadioButton53.AutoSize = True
        Me.RadioButton53.Location = New System.Drawing.Point(6, 213)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.TabIndex = 53
        Me.RadioButton53.Tag = "53"
        Me.RadioButton53.Text = "kleiner Mollseptakkord 1. Umkehrung"
        Me.RadioButton53.UseVisualStyleBackColor = True
        '
        'RadioButton54
        '
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.Location = New System.Drawing.Point(286, 6)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.TabIndex = 54
        Me.RadioButton54.Tag = "54"
        Me.RadioButton54.Text = "kleiner Mollseptakkord 2. Umkehrung"
        Me.RadioButton54.UseVisualStyleBackColor = True
        '
        'RadioButton55
        '
        Me.RadioButton55.AutoSize = True
        Me.RadioButton55.Location = New System.Drawing.Point(286, 29)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.TabIndex = 55
        Me.RadioButton55.Tag = "55"
        Me.RadioButton55.Text = "kleiner Mollseptakkord 3. Umkehrung"
        Me.RadioButton55.UseVisualStyleBackColor = True
        '
        'RadioButton56
        '
        Me.RadioButton56.AutoSize = True
        Me.RadioButton56.Location = New System.Drawing.Point(286, 52)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.TabIndex = 56
        Me.RadioButton56.Tag = "56"
        Me.RadioButton56.Text = "Mollseptakkord mit großer Septime Grundstellung"
        Me.RadioButton56.UseVisualStyleBackColor = True
        '
        'RadioButton57
        '
        Me.RadioButton57.AutoSize = True
        Me.RadioButton57.Location = New System.Drawing.Point(286, 75)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.TabIndex = 57
        Me.RadioButton57.Tag = "57"
        Me.RadioButton57.Text = "Mollseptakkord mit großer Septime 1. Umkehrung"
        Me.RadioButton57.UseVisualStyleBackColor = True
        '
        'RadioButton58
        '
        Me.RadioButton58.AutoSize = True
        Me.RadioButton58.Location = New System.Drawing.Point(286, 98)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.TabIndex = 58
        Me.RadioButton58.Tag = "58"
        Me.RadioButton58.Text = "Mollseptakkord mit großer Septime 2. Umkehrung"
        Me.RadioButton58.UseVisualStyleBackColor = True
        '
        'RadioButton59
        '
        Me.RadioButton59.AutoSize = True
        Me.RadioButton59.Location = New System.Drawing.Point(286, 121)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.TabIndex = 59
        Me.RadioButton59.Tag = "59"
        Me.RadioButton59.Text = "Mollseptakkord mit großer Septime 3. Umkehrung"
        Me.RadioButton59.UseVisualStyleBackColor = True
        '
        'RadioButton60
        '
        Me.RadioButton60.AutoSize = True
        Me.RadioButton60.Location = New System.Drawing.Point(286, 144)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.TabIndex = 60
        Me.RadioButton60.Tag = "60"
        Me.RadioButton60.Text = "halbverminderter Septakkord Grundstellung"
        Me.RadioButton60.UseVisualStyleBackColor = True
        '
        'RadioButton61
        '
        Me.RadioButton61.AutoSize = True
        Me.RadioButton61.Location = New System.Drawing.Point(286, 167)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.TabIndex = 61
        Me.RadioButton61.Tag = "61"
        Me.RadioButton61.Text = "halbverminderter Septakkord 1. Umkehrung"
        Me.RadioButton61.UseVisualStyleBackColor = True
        '
        'RadioButton62
        '
        Me.RadioButton62.AutoSize = True
        Me.RadioButton62.Location = New System.Drawing.Point(286, 190)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.TabIndex = 62
        Me.RadioButton62.Tag = "62"
        Me.RadioButton62.Text = "halbverminderter Septakkord 2. Umkehrung"
        Me.RadioButton62.UseVisualStyleBackColor = True
        '
        'RadioButton63
        '
        Me.RadioButton63.AutoSize = True
        Me.RadioButton63.Location = New System.Drawing.Point(286, 213)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.TabIndex = 63
        Me.RadioButton63.Tag = "63"
        Me.RadioButton63.Text = "halbverminderter Septakkord 3. Umkehrung"
        Me.RadioButton63.UseVisualStyleBackColor = True
        '
        'RadioButton64
        '
        Me.RadioButton64.AutoSize = True
        Me.RadioButton64.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.TabIndex = 64
        Me.RadioButton64.Tag = "64"
        Me.RadioButton64.Text = "verminderter Septakkord Grundstellung"
        Me.RadioButton64.UseVisualStyleBackColor = True
        '
        'RadioButton65
        '
        Me.RadioButton65.AutoSize = True
        Me.RadioButton65.Location = New System.Drawing.Point(6, 29)
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.TabIndex = 65
        Me.RadioButton65.Tag = "65"
        Me.RadioButton65.Text = "Dursextakkord Grundstellung"
        Me.RadioButton65.UseVisualStyleBackColor = True
        '
        'RadioButton66
        '
        Me.RadioButton66.AutoSize = True
        Me.RadioButton66.Location = New System.Drawing.Point(6, 52)
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.TabIndex = 66
        Me.RadioButton66.Tag = "66"
        Me.RadioButton66.Text = "Dursextakkord 1. Umkehrung"
        Me.RadioButton66.UseVisualStyleBackColor = True
        '
        'RadioButton67
        '
        Me.RadioButton67.AutoSize = True
        Me.RadioButton67.Location = New System.Drawing.Point(6, 75)
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.TabIndex = 67
        Me.RadioButton67.Tag = "67"
        Me.RadioButton67.Text = "Dursextakkord 2. Umkehrung"
        Me.RadioButton67.UseVisualStyleBackColor = True
        '
        'RadioButton68
        '
        Me.RadioButton68.AutoSize = True
        Me.RadioButton68.Location = New System.Drawing.Point(6, 98)
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.TabIndex = 68
        Me.RadioButton68.Tag = "68"
        Me.RadioButton68.Text = "Dursextakkord 3. Umkehrung"
        Me.RadioButton68.UseVisualStyleBackColor = True
        '
        'RadioButton69
        '
        Me.RadioButton69.AutoSize = True
        Me.RadioButton69.Location = New System.Drawing.Point(6, 121)
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.TabIndex = 69
        Me.RadioButton69.Tag = "69"
        Me.RadioButton69.Text = "Mollsextakkord Grundstellung"
        Me.RadioButton69.UseVisualStyleBackColor = True
        '
        'RadioButton70
        '
        Me.RadioButton70.AutoSize = True
        Me.RadioButton70.Location = New System.Drawing.Point(6, 144)
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.TabIndex = 70
        Me.RadioButton70.Tag = "70"
        Me.RadioButton70.Text = "Mollsextakkord 1. Umkehrung"
        Me.RadioButton70.UseVisualStyleBackColor = True
        '
        'RadioButton71
        '
        Me.RadioButton71.AutoSize = True
        Me.RadioButton71.Location = New System.Drawing.Point(6, 167)
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.TabIndex = 71
        Me.RadioButton71.Tag = "71"
        Me.RadioButton71.Text = "Mollsextakkord 2. Umkehrung"
        Me.RadioButton71.UseVisualStyleBackColor = True
        '
        'RadioButton72
        '
        Me.RadioButton72.AutoSize = True
        Me.RadioButton72.Location = New System.Drawing.Point(6, 190)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.TabIndex = 72
        Me.RadioButton72.Tag = "72"
        Me.RadioButton72.Text = "Mollsextakkord 3. Umkehrung"
        Me.RadioButton72.UseVisualStyleBackColor = True
        '
        'RadioButton73
        '
        Me.RadioButton73.AutoSize = True
        Me.RadioButton73.Location = New System.Drawing.Point(286, 6)
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.TabIndex = 73
        Me.RadioButton73.Tag = "73"
        Me.RadioButton73.Text = "Septakkord mit Quartvorhalt Grundstellung"
        Me.RadioButton73.UseVisualStyleBackColor = True
        '
        'RadioButton74
        '
        Me.RadioButton74.AutoSize = True
        Me.RadioButton74.Location = New System.Drawing.Point(286, 29)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.TabIndex = 74
        Me.RadioButton74.Tag = "74"
        Me.RadioButton74.Text = "Septakkord mit Quartvorhalt 1. Umkehrung"
        Me.RadioButton74.UseVisualStyleBackColor = True
        '
        'RadioButton75
        '
        Me.RadioButton75.AutoSize = True
        Me.RadioButton75.Location = New System.Drawing.Point(286, 52)
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.TabIndex = 75
        Me.RadioButton75.Tag = "75"
        Me.RadioButton75.Text = "Septakkord mit Quartvorhalt 2. Umkehrung"
        Me.RadioButton75.UseVisualStyleBackColor = True
        '
        'RadioButton76
        '
        Me.RadioButton76.AutoSize = True
        Me.RadioButton76.Location = New System.Drawing.Point(286, 75)
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.TabIndex = 76
        Me.RadioButton76.Tag = "76"
        Me.RadioButton76.Text = "Septakkord mit Quartvorhalt 3. Umkehrung"
        Me.RadioButton76.UseVisualStyleBackColor = True
        '
        'RadioButton77
        '
        Me.RadioButton77.AutoSize = True
        Me.RadioButton77.Location = New System.Drawing.Point(286, 98)
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.TabIndex = 77
        Me.RadioButton77.Tag = "77"
        Me.RadioButton77.Text = "kleiner übermäßiger Septakkord Grundstellung"
        Me.RadioButton77.UseVisualStyleBackColor = True
        '
        'RadioButton78
        '
        Me.RadioButton78.AutoSize = True
        Me.RadioButton78.Location = New System.Drawing.Point(286, 121)
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.TabIndex = 78
        Me.RadioButton78.Tag = "78"
        Me.RadioButton78.Text = "kleiner übermäßiger Septakkord 1. Umkehrung"
        Me.RadioButton78.UseVisualStyleBackColor = True
        '
        'RadioButton79
        '
        Me.RadioButton79.AutoSize = True
        Me.RadioButton79.Location = New System.Drawing.Point(286, 144)
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.TabIndex = 79
        Me.RadioButton79.Tag = "79"
        Me.RadioButton79.Text = "kleiner übermäßiger Septakkord 2. Umkehrung"
        Me.RadioButton79.UseVisualStyleBackColor = True
        '
        'RadioButton80
        '
        Me.RadioButton80.AutoSize = True
        Me.RadioButton80.Location = New System.Drawing.Point(286, 167)
        Me.RadioButton80.Name = "RadioButton80"
        Me.RadioButton80.TabIndex = 80
        Me.RadioButton80.Tag = "80"
        Me.RadioButton80.Text = "kleiner übermäßiger Septakkord 3. Umkehrung"
        Me.RadioButton80.UseVisualStyleBackColor = True
        '
        'cmd1
        '
        Me.cmd1.Location = New System.Drawing.Point(575, 6)
        Me.cmd1.Name = "cmd1"
        Me.cmd1.Size = New System.Drawing.Size(50, 50)
        Me.cmd1.TabIndex = 100
        Me.cmd1.Text = "Ton &1"
        Me.cmd1.UseVisualStyleBackColor = True
        '
        'cmd2
        '
        Me.cmd2.Location = New System.Drawing.Point(631, 6)
        Me.cmd2.Name = "cmd2"
        Me.cmd2.Size = New System.Drawing.Size(50, 50)
        Me.cmd2.TabIndex = 100
        Me.cmd2.Text = "Ton &2"
        Me.cmd2.UseVisualStyleBackColor = True
        '
        'cmd3
        '
        Me.cmd3.Location = New System.Drawing.Point(575, 62)
        Me.cmd3.Name = "cmd3"
        Me.cmd3.Size = New System.Drawing.Size(50, 50)
        Me.cmd3.TabIndex = 100
        Me.cmd3.Text = "Ton &3"
        Me.cmd3.UseVisualStyleBackColor = True
        '
        'Cmd5
        '
        Me.Cmd5.Location = New System.Drawing.Point(631, 62)
        Me.Cmd5.Name = "Cmd5"
        Me.Cmd5.Size = New System.Drawing.Size(50, 50)
        Me.Cmd5.TabIndex = 100
        Me.Cmd5.Text = "Ton &4"
        Me.Cmd5.UseVisualStyleBackColor = True
        '
        'cmd0
        '
        Me.cmd0.Location = New System.Drawing.Point(575, 118)
        Me.cmd0.Name = "cmd0"
        Me.cmd0.Size = New System.Drawing.Size(50, 50)
        Me.cmd0.TabIndex = 100
        Me.cmd0.Text = "Alle &0"
        Me.cmd0.UseVisualStyleBackColor = True
        '
        'cmdAufgabe_Dreiklänge
        '
        Me.cmdAufgabe_Dreiklänge.Location = New System.Drawing.Point(575, 174)
        Me.cmdAufgabe_Dreiklänge.Name = "cmdAufgabe_Dreiklänge"
        Me.cmdAufgabe_Dreiklänge.Size = New System.Drawing.Size(50, 50)
        Me.cmdAufgabe_Dreiklänge.TabIndex = 100
        Me.cmdAufgabe_Dreiklänge.Text = "Auf- &gabe"
        Me.cmdAufgabe_Dreiklänge.UseVisualStyleBackColor = True
        '
        'cmdEnde
        '
        Me.cmdEnde.Location = New System.Drawing.Point(631, 174)
        Me.cmdEnde.Name = "cmdEnde"
        Me.cmdEnde.Size = New System.Drawing.Size(50, 50)
        Me.cmdEnde.TabIndex = 100
        Me.cmdEnde.Text = "&Ende"
        Me.cmdEnde.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(575, 6)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(50, 50)
        Me.Button6.TabIndex = 100
        Me.Button6.Text = "Ton &1"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(631, 6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(50, 50)
        Me.Button4.TabIndex = 100
        Me.Button4.Text = "Ton &2"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(575, 62)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(50, 50)
        Me.Button3.TabIndex = 100
        Me.Button3.Text = "Ton &3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(631, 62)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 50)
        Me.Button1.TabIndex = 100
        Me.Button1.Text = "Ton &4"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(575, 118)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 50)
        Me.Button2.TabIndex = 100
        Me.Button2.Text = "Alle &0"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(575, 174)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(50, 50)
        Me.Button7.TabIndex = 100
        Me.Button7.Text = "Auf- &gabe"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(631, 174)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(50, 50)
        Me.Button5.TabIndex = 100
        Me.Button5.Text = "&Ende"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(575, 6)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(50, 50)
        Me.Button13.TabIndex = 100
        Me.Button13.Text = "Ton &1"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(631, 6)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(50, 50)
        Me.Button11.TabIndex = 100
        Me.Button11.Text = "Ton &2"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(575, 62)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(50, 50)
        Me.Button10.TabIndex = 100
        Me.Button10.Text = "Ton &3"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(631, 62)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(50, 50)
        Me.Button8.TabIndex = 100
        Me.Button8.Text = "Ton &4"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(575, 118)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(50, 50)
        Me.Button9.TabIndex = 100
        Me.Button9.Text = "Alle &0"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(575, 174)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(50, 50)
        Me.Button14.TabIndex = 100
        Me.Button14.Text = "Auf- &gabe"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(631, 174)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(50, 50)
        Me.Button12.TabIndex = 100
        Me.Button12.Text = "&Ende"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(575, 6)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(50, 50)
        Me.Button20.TabIndex = 100
        Me.Button20.Text = "Ton &1"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(631, 6)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(50, 50)
        Me.Button18.TabIndex = 100
        Me.Button18.Text = "Ton &2"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(575, 62)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(50, 50)
        Me.Button17.TabIndex = 100
        Me.Button17.Text = "Ton &3"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(631, 62)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(50, 50)
        Me.Button15.TabIndex = 100
        Me.Button15.Text = "Ton &4"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(575, 118)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(50, 50)
        Me.Button16.TabIndex = 100
        Me.Button16.Text = "Alle &0"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(575, 174)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(50, 50)
        Me.Button21.TabIndex = 100
        Me.Button21.Text = "Auf- &gabe"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(631, 174)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(50, 50)
        Me.Button19.TabIndex = 100
        Me.Button19.Text = "&Ende"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(0, 0)
        Me.AxWindowsMediaPlayer1.TabIndex = 201
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'AxWindowsMediaPlayer2
        '
        Me.AxWindowsMediaPlayer2.Enabled = True
        Me.AxWindowsMediaPlayer2.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer2.Name = "AxWindowsMediaPlayer2"
        Me.AxWindowsMediaPlayer2.Size = New System.Drawing.Size(0, 0)
        Me.AxWindowsMediaPlayer2.TabIndex = 202
        Me.AxWindowsMediaPlayer2.Visible = False
        '
        'AxWindowsMediaPlayer3
        '
        Me.AxWindowsMediaPlayer3.Enabled = True
        Me.AxWindowsMediaPlayer3.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer3.Name = "AxWindowsMediaPlayer3"
        Me.AxWindowsMediaPlayer3.Size = New System.Drawing.Size(0, 0)
        Me.AxWindowsMediaPlayer3.TabIndex = 203
        Me.AxWindowsMediaPlayer3.Visible = False
        '
        'AxWindowsMediaPlayer4
        '
        Me.AxWindowsMediaPlayer4.Enabled = True
        Me.AxWindowsMediaPlayer4.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer4.Name = "AxWindowsMediaPlayer4"
        Me.AxWindowsMediaPlayer4.Size = New System.Drawing.Size(0, 0)
        Me.AxWindowsMediaPlayer4.TabIndex = 204
        Me.AxWindowsMediaPlayer4.Visible = False
        '
        'AxWindowsMediaPlayer5
        '
        Me.AxWindowsMediaPlayer5.Enabled = True
        Me.AxWindowsMediaPlayer5.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer5.Name = "AxWindowsMediaPlayer5"
        Me.AxWindowsMediaPlayer5.Size = New System.Drawing.Size(0, 0)
        Me.AxWindowsMediaPlayer5.TabIndex = 205
        Me.AxWindowsMediaPlayer5.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 900
        '
        'Timer2
        '
        Me.Timer2.Interval = 900
        '
        'Timer3
        '
        Me.Timer3.Interval = 900
        '
        'Vierklänge_trainieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 363)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.AxWindowsMediaPlayer2)
        Me.Controls.Add(Me.AxWindowsMediaPlayer3)
        Me.Controls.Add(Me.AxWindowsMediaPlayer4)
        Me.Controls.Add(Me.AxWindowsMediaPlayer5)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Vierklänge_trainieren"
        Me.Text = "Vierklänge trainieren"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OptionenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AuswertungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton43 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton44 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton46 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton48 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton49 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton50 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton51 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton52 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton53 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton54 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton55 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton56 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton57 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton58 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton59 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton60 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton61 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton62 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton63 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton64 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton65 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton66 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton67 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton68 As System.Windows.Forms.RadioButton
    Friend WithEvents cmd1 As System.Windows.Forms.Button
    Friend WithEvents cmd2 As System.Windows.Forms.Button
    Friend WithEvents cmd3 As System.Windows.Forms.Button
    Friend WithEvents cmd0 As System.Windows.Forms.Button
    Friend WithEvents cmdAufgabe_Dreiklänge As System.Windows.Forms.Button
    Friend WithEvents cmdEnde As System.Windows.Forms.Button
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxWindowsMediaPlayer2 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxWindowsMediaPlayer3 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxWindowsMediaPlayer4 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxWindowsMediaPlayer5 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
End Class
