<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tonalimaginieren_Trainingslager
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OptionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AuswertungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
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
        Me.cmdGrundton = New System.Windows.Forms.Button()
        Me.cmdTerz = New System.Windows.Forms.Button()
        Me.cmdAufgabe = New System.Windows.Forms.Button()
        Me.cmdEnde = New System.Windows.Forms.Button()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.AxWindowsMediaPlayer2 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.AxWindowsMediaPlayer4 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionenToolStripMenuItem, Me.AuswertungToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(600, 24)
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
        Me.TabControl1.Location = New System.Drawing.Point(0, 27)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(470, 300)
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
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(462, 274)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "aufwärts"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.RadioButton20)
        Me.TabPage2.Controls.Add(Me.RadioButton21)
        Me.TabPage2.Controls.Add(Me.RadioButton22)
        Me.TabPage2.Controls.Add(Me.RadioButton23)
        Me.TabPage2.Controls.Add(Me.RadioButton24)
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
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(462, 274)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "abwärts"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(23, 18)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.Tag = "1"
        Me.RadioButton1.Text = "3. Ton Durtonleiter"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(23, 42)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Tag = "2"
        Me.RadioButton2.Text = "4. Ton Durtonleiter"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(23, 66)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.Tag = "3"
        Me.RadioButton3.Text = "5. Ton Durtonleiter"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(23, 90)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabIndex = 4
        Me.RadioButton4.Tag = "4"
        Me.RadioButton4.Text = "6. Ton Durtonleiter"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(23, 114)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.TabIndex = 5
        Me.RadioButton5.Tag = "5"
        Me.RadioButton5.Text = "7. Ton Durtonleiter"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(23, 138)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.TabIndex = 6
        Me.RadioButton6.Tag = "6"
        Me.RadioButton6.Text = "3. Ton Molltonleiter"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(23, 162)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.TabIndex = 7
        Me.RadioButton7.Tag = "7"
        Me.RadioButton7.Text = "4. Ton Molltonleiter"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(23, 186)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.TabIndex = 8
        Me.RadioButton8.Tag = "8"
        Me.RadioButton8.Text = "5. Ton Molltonleiter"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(23, 210)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.TabIndex = 9
        Me.RadioButton9.Tag = "9"
        Me.RadioButton9.Text = "6. Ton Molltonleiter"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(23, 234)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.TabIndex = 10
        Me.RadioButton10.Tag = "10"
        Me.RadioButton10.Text = "7. Ton Molltonleiter"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(223, 18)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.TabIndex = 11
        Me.RadioButton11.Tag = "11"
        Me.RadioButton11.Text = "Durdreiklang Grundstellung"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(223, 42)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.TabIndex = 12
        Me.RadioButton12.Tag = "12"
        Me.RadioButton12.Text = "Durdreiklang erste Umkehrung"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(223, 66)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.TabIndex = 13
        Me.RadioButton13.Tag = "13"
        Me.RadioButton13.Text = "Durdreiklang zweite Umkehrung"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(223, 90)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.TabIndex = 14
        Me.RadioButton14.Tag = "14"
        Me.RadioButton14.Text = "Molldreiklang Grundstellung"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(223, 114)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.TabIndex = 15
        Me.RadioButton15.Tag = "15"
        Me.RadioButton15.Text = "Molldreiklang erste Umkehrung"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(223, 138)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.TabIndex = 16
        Me.RadioButton16.Tag = "16"
        Me.RadioButton16.Text = "Molldreiklang zweite Umkehrung"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(223, 162)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.TabIndex = 17
        Me.RadioButton17.Tag = "17"
        Me.RadioButton17.Text = "verminderter Dreiklang Grundstellung"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(223, 186)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.TabIndex = 18
        Me.RadioButton18.Tag = "18"
        Me.RadioButton18.Text = "verminderter Dreiklang erste Umkehrung"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(223, 210)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.TabIndex = 19
        Me.RadioButton19.Tag = "19"
        Me.RadioButton19.Text = "verminderter Dreiklang zweite Umkehrung"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(23, 18)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.TabIndex = 20
        Me.RadioButton20.Tag = "20"
        Me.RadioButton20.Text = "3. Ton Durtonleiter"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(23, 42)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.TabIndex = 21
        Me.RadioButton21.Tag = "21"
        Me.RadioButton21.Text = "4. Ton Durtonleiter"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(23, 66)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.TabIndex = 22
        Me.RadioButton22.Tag = "22"
        Me.RadioButton22.Text = "5. Ton Durtonleiter"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(23, 90)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.TabIndex = 23
        Me.RadioButton23.Tag = "23"
        Me.RadioButton23.Text = "6. Ton Durtonleiter"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(23, 114)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.TabIndex = 24
        Me.RadioButton24.Tag = "24"
        Me.RadioButton24.Text = "7. Ton Durtonleiter"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(23, 138)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.TabIndex = 25
        Me.RadioButton25.Tag = "25"
        Me.RadioButton25.Text = "3. Ton Molltonleiter"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(23, 162)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.TabIndex = 26
        Me.RadioButton26.Tag = "26"
        Me.RadioButton26.Text = "4. Ton Molltonleiter"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(23, 186)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.TabIndex = 27
        Me.RadioButton27.Tag = "27"
        Me.RadioButton27.Text = "5. Ton Molltonleiter"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Location = New System.Drawing.Point(23, 210)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.TabIndex = 28
        Me.RadioButton28.Tag = "28"
        Me.RadioButton28.Text = "6. Ton Molltonleiter"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(23, 234)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.TabIndex = 29
        Me.RadioButton29.Tag = "29"
        Me.RadioButton29.Text = "7. Ton Molltonleiter"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(223, 18)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.TabIndex = 30
        Me.RadioButton30.Tag = "30"
        Me.RadioButton30.Text = "Durdreiklang Grundstellung"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Location = New System.Drawing.Point(223, 42)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.TabIndex = 31
        Me.RadioButton31.Tag = "31"
        Me.RadioButton31.Text = "Durdreiklang erste Umkehrung"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Location = New System.Drawing.Point(223, 66)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.TabIndex = 32
        Me.RadioButton32.Tag = "32"
        Me.RadioButton32.Text = "Durdreiklang zweite Umkehrung"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Location = New System.Drawing.Point(223, 90)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.TabIndex = 33
        Me.RadioButton33.Tag = "33"
        Me.RadioButton33.Text = "Molldreiklang Grundstellung"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Location = New System.Drawing.Point(223, 114)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.TabIndex = 34
        Me.RadioButton34.Tag = "34"
        Me.RadioButton34.Text = "Molldreiklang erste Umkehrung"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Location = New System.Drawing.Point(223, 138)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.TabIndex = 35
        Me.RadioButton35.Tag = "35"
        Me.RadioButton35.Text = "Molldreiklang zweite Umkehrung"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.Location = New System.Drawing.Point(223, 162)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.TabIndex = 36
        Me.RadioButton36.Tag = "36"
        Me.RadioButton36.Text = "verminderter Dreiklang Grundstellung"
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.Location = New System.Drawing.Point(223, 186)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.TabIndex = 37
        Me.RadioButton37.Tag = "37"
        Me.RadioButton37.Text = "verminderter Dreiklang erste Umkehrung"
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Location = New System.Drawing.Point(223, 210)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.TabIndex = 38
        Me.RadioButton38.Tag = "38"
        Me.RadioButton38.Text = "verminderter Dreiklang zweite Umkehrung"
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'cmdGrundton
        '
        Me.cmdGrundton.Location = New System.Drawing.Point(480, 50)
        Me.cmdGrundton.Name = "cmdGrundton"
        Me.cmdGrundton.Size = New System.Drawing.Size(50, 50)
        Me.cmdGrundton.TabIndex = 100
        Me.cmdGrundton.Text = "Ton &1"
        Me.cmdGrundton.UseVisualStyleBackColor = True
        '
        'cmdTerz
        '
        Me.cmdTerz.Location = New System.Drawing.Point(538, 50)
        Me.cmdTerz.Name = "cmdTerz"
        Me.cmdTerz.Size = New System.Drawing.Size(50, 50)
        Me.cmdTerz.TabIndex = 100
        Me.cmdTerz.Text = "Ton &2"
        Me.cmdTerz.UseVisualStyleBackColor = True
        '
        'cmdAufgabe
        '
        Me.cmdAufgabe.Location = New System.Drawing.Point(480, 106)
        Me.cmdAufgabe.Name = "cmdAufgabe"
        Me.cmdAufgabe.Size = New System.Drawing.Size(50, 50)
        Me.cmdAufgabe.TabIndex = 100
        Me.cmdAufgabe.Text = "Auf- &gabe"
        Me.cmdAufgabe.UseVisualStyleBackColor = True
        '
        'cmdEnde
        '
        Me.cmdEnde.Location = New System.Drawing.Point(538, 106)
        Me.cmdEnde.Name = "cmdEnde"
        Me.cmdEnde.Size = New System.Drawing.Size(50, 50)
        Me.cmdEnde.TabIndex = 100
        Me.cmdEnde.Text = "&Ende"
        Me.cmdEnde.UseVisualStyleBackColor = True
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
        'AxWindowsMediaPlayer4
        '
        Me.AxWindowsMediaPlayer4.Enabled = True
        Me.AxWindowsMediaPlayer4.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer4.Name = "AxWindowsMediaPlayer4"
        Me.AxWindowsMediaPlayer4.Size = New System.Drawing.Size(0, 0)
        Me.AxWindowsMediaPlayer4.TabIndex = 204
        Me.AxWindowsMediaPlayer4.Visible = False
        '
        'Tonalimaginieren_Trainingslager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 330)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.cmdGrundton)
        Me.Controls.Add(Me.cmdTerz)
        Me.Controls.Add(Me.cmdAufgabe)
        Me.Controls.Add(Me.cmdEnde)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.AxWindowsMediaPlayer2)
        Me.Controls.Add(Me.AxWindowsMediaPlayer4)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Tonalimaginieren_Trainingslager"
        Me.Text = "Tonal imaginieren trainieren"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OptionenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AuswertungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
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
    Friend WithEvents cmdGrundton As System.Windows.Forms.Button
    Friend WithEvents cmdTerz As System.Windows.Forms.Button
    Friend WithEvents cmdAufgabe As System.Windows.Forms.Button
    Friend WithEvents cmdEnde As System.Windows.Forms.Button
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxWindowsMediaPlayer2 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxWindowsMediaPlayer4 As AxWMPLib.AxWindowsMediaPlayer
End Class
