<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tonalimaginieren_Optionen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tonalimaginieren_Optionen))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageaufwärtstonalimaginieren = New System.Windows.Forms.TabPage()
        Me.checkbox1 = New System.Windows.Forms.CheckBox()
        Me.checkbox2 = New System.Windows.Forms.CheckBox()
        Me.checkbox3 = New System.Windows.Forms.CheckBox()
        Me.checkbox4 = New System.Windows.Forms.CheckBox()
        Me.checkbox5 = New System.Windows.Forms.CheckBox()
        Me.checkbox6 = New System.Windows.Forms.CheckBox()
        Me.checkbox7 = New System.Windows.Forms.CheckBox()
        Me.checkbox8 = New System.Windows.Forms.CheckBox()
        Me.checkbox9 = New System.Windows.Forms.CheckBox()
        Me.checkbox10 = New System.Windows.Forms.CheckBox()
        Me.checkbox11 = New System.Windows.Forms.CheckBox()
        Me.checkbox12 = New System.Windows.Forms.CheckBox()
        Me.checkbox13 = New System.Windows.Forms.CheckBox()
        Me.checkbox14 = New System.Windows.Forms.CheckBox()
        Me.checkbox15 = New System.Windows.Forms.CheckBox()
        Me.checkbox16 = New System.Windows.Forms.CheckBox()
        Me.checkbox17 = New System.Windows.Forms.CheckBox()
        Me.checkbox18 = New System.Windows.Forms.CheckBox()
        Me.checkbox19 = New System.Windows.Forms.CheckBox()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.TabPageabwärtstonalimaginieren = New System.Windows.Forms.TabPage()
        Me.checkbox20 = New System.Windows.Forms.CheckBox()
        Me.checkbox21 = New System.Windows.Forms.CheckBox()
        Me.checkbox22 = New System.Windows.Forms.CheckBox()
        Me.checkbox23 = New System.Windows.Forms.CheckBox()
        Me.checkbox24 = New System.Windows.Forms.CheckBox()
        Me.checkbox25 = New System.Windows.Forms.CheckBox()
        Me.checkbox26 = New System.Windows.Forms.CheckBox()
        Me.checkbox27 = New System.Windows.Forms.CheckBox()
        Me.checkbox28 = New System.Windows.Forms.CheckBox()
        Me.checkbox29 = New System.Windows.Forms.CheckBox()
        Me.checkbox30 = New System.Windows.Forms.CheckBox()
        Me.checkbox31 = New System.Windows.Forms.CheckBox()
        Me.checkbox32 = New System.Windows.Forms.CheckBox()
        Me.checkbox33 = New System.Windows.Forms.CheckBox()
        Me.checkbox34 = New System.Windows.Forms.CheckBox()
        Me.checkbox35 = New System.Windows.Forms.CheckBox()
        Me.checkbox36 = New System.Windows.Forms.CheckBox()
        Me.checkbox37 = New System.Windows.Forms.CheckBox()
        Me.checkbox38 = New System.Windows.Forms.CheckBox()
        Me.AxWindowsMediaPlayer6 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.TabPageDurchgänge_Tonalimaginieren = New System.Windows.Forms.TabPage()
        Me.TabPageRücksetzen_Tanalimaginieren = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmdDreiklänge_Rücksetzen = New System.Windows.Forms.Button()
        Me.lblRücksetzen = New System.Windows.Forms.Label()
        Me.LblDurAnzahl = New System.Windows.Forms.Label()
        Me.NumDurchgangszahl_Tonalimaginieren = New System.Windows.Forms.NumericUpDown()
        Me.TabControl1.SuspendLayout()
        Me.TabPageaufwärtstonalimaginieren.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageabwärtstonalimaginieren.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageDurchgänge_Tonalimaginieren.SuspendLayout()
        Me.TabPageRücksetzen_Tanalimaginieren.SuspendLayout()
        CType(Me.NumDurchgangszahl_Tonalimaginieren, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageaufwärtstonalimaginieren)
        Me.TabControl1.Controls.Add(Me.TabPageabwärtstonalimaginieren)
        Me.TabControl1.Controls.Add(Me.TabPageDurchgänge_Tonalimaginieren)
        Me.TabControl1.Controls.Add(Me.TabPageRücksetzen_Tanalimaginieren)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(461, 313)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 68
        '
        'TabPageaufwärtstonalimaginieren
        '
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox1)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox2)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox3)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox4)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox5)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox6)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox7)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox8)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox9)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox10)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox11)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox12)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox13)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox14)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox15)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox16)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox17)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox18)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.checkbox19)
        Me.TabPageaufwärtstonalimaginieren.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.TabPageaufwärtstonalimaginieren.Location = New System.Drawing.Point(4, 22)
        Me.TabPageaufwärtstonalimaginieren.Name = "TabPageaufwärtstonalimaginieren"
        Me.TabPageaufwärtstonalimaginieren.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageaufwärtstonalimaginieren.Size = New System.Drawing.Size(453, 287)
        Me.TabPageaufwärtstonalimaginieren.TabIndex = 0
        Me.TabPageaufwärtstonalimaginieren.Text = "aufwärts"
        Me.TabPageaufwärtstonalimaginieren.UseVisualStyleBackColor = True
        '
        'checkbox1
        '
        Me.checkbox1.AutoSize = True
        Me.checkbox1.Location = New System.Drawing.Point(23, 18)
        Me.checkbox1.Name = "checkbox1"
        Me.checkbox1.Size = New System.Drawing.Size(114, 17)
        Me.checkbox1.TabIndex = 1
        Me.checkbox1.Tag = 1
        Me.checkbox1.Text = "3. Ton Durtonleiter"
        Me.checkbox1.UseVisualStyleBackColor = True
        '
        'checkbox2
        '
        Me.checkbox2.AutoSize = True
        Me.checkbox2.Location = New System.Drawing.Point(23, 42)
        Me.checkbox2.Name = "checkbox2"
        Me.checkbox2.Size = New System.Drawing.Size(114, 17)
        Me.checkbox2.TabIndex = 1
        Me.checkbox2.Tag = 2
        Me.checkbox2.Text = "4. Ton Durtonleiter"
        Me.checkbox2.UseVisualStyleBackColor = True
        '
        'checkbox3
        '
        Me.checkbox3.AutoSize = True
        Me.checkbox3.Location = New System.Drawing.Point(23, 66)
        Me.checkbox3.Name = "checkbox3"
        Me.checkbox3.Size = New System.Drawing.Size(114, 17)
        Me.checkbox3.TabIndex = 1
        Me.checkbox3.Tag = 3
        Me.checkbox3.Text = "5. Ton Durtonleiter"
        Me.checkbox3.UseVisualStyleBackColor = True
        '
        'checkbox4
        '
        Me.checkbox4.AutoSize = True
        Me.checkbox4.Location = New System.Drawing.Point(23, 90)
        Me.checkbox4.Name = "checkbox4"
        Me.checkbox4.Size = New System.Drawing.Size(114, 17)
        Me.checkbox4.TabIndex = 1
        Me.checkbox4.Tag = 4
        Me.checkbox4.Text = "6. Ton Durtonleiter"
        Me.checkbox4.UseVisualStyleBackColor = True
        '
        'checkbox5
        '
        Me.checkbox5.AutoSize = True
        Me.checkbox5.Location = New System.Drawing.Point(23, 114)
        Me.checkbox5.Name = "checkbox5"
        Me.checkbox5.Size = New System.Drawing.Size(114, 17)
        Me.checkbox5.TabIndex = 1
        Me.checkbox5.Tag = 5
        Me.checkbox5.Text = "7. Ton Durtonleiter"
        Me.checkbox5.UseVisualStyleBackColor = True
        '
        'checkbox6
        '
        Me.checkbox6.AutoSize = True
        Me.checkbox6.Location = New System.Drawing.Point(23, 138)
        Me.checkbox6.Name = "checkbox6"
        Me.checkbox6.Size = New System.Drawing.Size(116, 17)
        Me.checkbox6.TabIndex = 1
        Me.checkbox6.Tag = 6
        Me.checkbox6.Text = "3. Ton Molltonleiter"
        Me.checkbox6.UseVisualStyleBackColor = True
        '
        'checkbox7
        '
        Me.checkbox7.AutoSize = True
        Me.checkbox7.Location = New System.Drawing.Point(23, 162)
        Me.checkbox7.Name = "checkbox7"
        Me.checkbox7.Size = New System.Drawing.Size(116, 17)
        Me.checkbox7.TabIndex = 1
        Me.checkbox7.Tag = 7
        Me.checkbox7.Text = "4. Ton Molltonleiter"
        Me.checkbox7.UseVisualStyleBackColor = True
        '
        'checkbox8
        '
        Me.checkbox8.AutoSize = True
        Me.checkbox8.Location = New System.Drawing.Point(23, 186)
        Me.checkbox8.Name = "checkbox8"
        Me.checkbox8.Size = New System.Drawing.Size(116, 17)
        Me.checkbox8.TabIndex = 1
        Me.checkbox8.Tag = 8
        Me.checkbox8.Text = "5. Ton Molltonleiter"
        Me.checkbox8.UseVisualStyleBackColor = True
        '
        'checkbox9
        '
        Me.checkbox9.AutoSize = True
        Me.checkbox9.Location = New System.Drawing.Point(23, 210)
        Me.checkbox9.Name = "checkbox9"
        Me.checkbox9.Size = New System.Drawing.Size(116, 17)
        Me.checkbox9.TabIndex = 1
        Me.checkbox9.Tag = 9
        Me.checkbox9.Text = "6. Ton Molltonleiter"
        Me.checkbox9.UseVisualStyleBackColor = True
        '
        'checkbox10
        '
        Me.checkbox10.AutoSize = True
        Me.checkbox10.Location = New System.Drawing.Point(23, 234)
        Me.checkbox10.Name = "checkbox10"
        Me.checkbox10.Size = New System.Drawing.Size(116, 17)
        Me.checkbox10.TabIndex = 1
        Me.checkbox10.Tag = 10
        Me.checkbox10.Text = "7. Ton Molltonleiter"
        Me.checkbox10.UseVisualStyleBackColor = True
        '
        'checkbox11
        '
        Me.checkbox11.AutoSize = True
        Me.checkbox11.Location = New System.Drawing.Point(223, 18)
        Me.checkbox11.Name = "checkbox11"
        Me.checkbox11.Size = New System.Drawing.Size(154, 17)
        Me.checkbox11.TabIndex = 1
        Me.checkbox11.Tag = 11
        Me.checkbox11.Text = "Durdreiklang Grundstellung"
        Me.checkbox11.UseVisualStyleBackColor = True
        '
        'checkbox12
        '
        Me.checkbox12.AutoSize = True
        Me.checkbox12.Location = New System.Drawing.Point(223, 42)
        Me.checkbox12.Name = "checkbox12"
        Me.checkbox12.Size = New System.Drawing.Size(170, 17)
        Me.checkbox12.TabIndex = 1
        Me.checkbox12.Tag = 12
        Me.checkbox12.Text = "Durdreiklang erste Umkehrung"
        Me.checkbox12.UseVisualStyleBackColor = True
        '
        'checkbox13
        '
        Me.checkbox13.AutoSize = True
        Me.checkbox13.Location = New System.Drawing.Point(223, 66)
        Me.checkbox13.Name = "checkbox13"
        Me.checkbox13.Size = New System.Drawing.Size(177, 17)
        Me.checkbox13.TabIndex = 1
        Me.checkbox13.Tag = 13
        Me.checkbox13.Text = "Durdreiklang zweite Umkehrung"
        Me.checkbox13.UseVisualStyleBackColor = True
        '
        'checkbox14
        '
        Me.checkbox14.AutoSize = True
        Me.checkbox14.Location = New System.Drawing.Point(223, 90)
        Me.checkbox14.Name = "checkbox14"
        Me.checkbox14.Size = New System.Drawing.Size(156, 17)
        Me.checkbox14.TabIndex = 1
        Me.checkbox14.Tag = 14
        Me.checkbox14.Text = "Molldreiklang Grundstellung"
        Me.checkbox14.UseVisualStyleBackColor = True
        '
        'checkbox15
        '
        Me.checkbox15.AutoSize = True
        Me.checkbox15.Location = New System.Drawing.Point(223, 114)
        Me.checkbox15.Name = "checkbox15"
        Me.checkbox15.Size = New System.Drawing.Size(172, 17)
        Me.checkbox15.TabIndex = 1
        Me.checkbox15.Tag = 15
        Me.checkbox15.Text = "Molldreiklang erste Umkehrung"
        Me.checkbox15.UseVisualStyleBackColor = True
        '
        'checkbox16
        '
        Me.checkbox16.AutoSize = True
        Me.checkbox16.Location = New System.Drawing.Point(223, 138)
        Me.checkbox16.Name = "checkbox16"
        Me.checkbox16.Size = New System.Drawing.Size(179, 17)
        Me.checkbox16.TabIndex = 1
        Me.checkbox16.Tag = 16
        Me.checkbox16.Text = "Molldreiklang zweite Umkehrung"
        Me.checkbox16.UseVisualStyleBackColor = True
        '
        'checkbox17
        '
        Me.checkbox17.AutoSize = True
        Me.checkbox17.Location = New System.Drawing.Point(223, 162)
        Me.checkbox17.Name = "checkbox17"
        Me.checkbox17.Size = New System.Drawing.Size(200, 17)
        Me.checkbox17.TabIndex = 1
        Me.checkbox17.Tag = 17
        Me.checkbox17.Text = "verminderter Dreiklang Grundstellung"
        Me.checkbox17.UseVisualStyleBackColor = True
        '
        'checkbox18
        '
        Me.checkbox18.AutoSize = True
        Me.checkbox18.Location = New System.Drawing.Point(223, 186)
        Me.checkbox18.Name = "checkbox18"
        Me.checkbox18.Size = New System.Drawing.Size(216, 17)
        Me.checkbox18.TabIndex = 1
        Me.checkbox18.Tag = 18
        Me.checkbox18.Text = "verminderter Dreiklang erste Umkehrung"
        Me.checkbox18.UseVisualStyleBackColor = True
        '
        'checkbox19
        '
        Me.checkbox19.AutoSize = True
        Me.checkbox19.Location = New System.Drawing.Point(223, 210)
        Me.checkbox19.Name = "checkbox19"
        Me.checkbox19.Size = New System.Drawing.Size(223, 17)
        Me.checkbox19.TabIndex = 1
        Me.checkbox19.Tag = 19
        Me.checkbox19.Text = "verminderter Dreiklang zweite Umkehrung"
        Me.checkbox19.UseVisualStyleBackColor = True
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(368, 251)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(0, 0)
        Me.AxWindowsMediaPlayer1.TabIndex = 63
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'TabPageabwärtstonalimaginieren
        '
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox20)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox21)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox22)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox23)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox24)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox25)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox26)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox27)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox28)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox29)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox30)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox31)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox32)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox33)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox34)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox35)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox36)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox37)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.checkbox38)
        Me.TabPageabwärtstonalimaginieren.Controls.Add(Me.AxWindowsMediaPlayer6)
        Me.TabPageabwärtstonalimaginieren.Location = New System.Drawing.Point(4, 22)
        Me.TabPageabwärtstonalimaginieren.Name = "TabPageabwärtstonalimaginieren"
        Me.TabPageabwärtstonalimaginieren.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageabwärtstonalimaginieren.Size = New System.Drawing.Size(453, 287)
        Me.TabPageabwärtstonalimaginieren.TabIndex = 1
        Me.TabPageabwärtstonalimaginieren.Text = "abwärts"
        Me.TabPageabwärtstonalimaginieren.UseVisualStyleBackColor = True
        '
        'checkbox20
        '
        Me.checkbox20.AutoSize = True
        Me.checkbox20.Location = New System.Drawing.Point(23, 13)
        Me.checkbox20.Name = "checkbox20"
        Me.checkbox20.Size = New System.Drawing.Size(114, 17)
        Me.checkbox20.TabIndex = 1
        Me.checkbox20.Tag = 20
        Me.checkbox20.Text = "3. Ton Durtonleiter"
        Me.checkbox20.UseVisualStyleBackColor = True
        '
        'checkbox21
        '
        Me.checkbox21.AutoSize = True
        Me.checkbox21.Location = New System.Drawing.Point(23, 37)
        Me.checkbox21.Name = "checkbox21"
        Me.checkbox21.Size = New System.Drawing.Size(114, 17)
        Me.checkbox21.TabIndex = 1
        Me.checkbox21.Tag = 21
        Me.checkbox21.Text = "4. Ton Durtonleiter"
        Me.checkbox21.UseVisualStyleBackColor = True
        '
        'checkbox22
        '
        Me.checkbox22.AutoSize = True
        Me.checkbox22.Location = New System.Drawing.Point(23, 61)
        Me.checkbox22.Name = "checkbox22"
        Me.checkbox22.Size = New System.Drawing.Size(114, 17)
        Me.checkbox22.TabIndex = 1
        Me.checkbox22.Tag = 22
        Me.checkbox22.Text = "5. Ton Durtonleiter"
        Me.checkbox22.UseVisualStyleBackColor = True
        '
        'checkbox23
        '
        Me.checkbox23.AutoSize = True
        Me.checkbox23.Location = New System.Drawing.Point(23, 85)
        Me.checkbox23.Name = "checkbox23"
        Me.checkbox23.Size = New System.Drawing.Size(114, 17)
        Me.checkbox23.TabIndex = 1
        Me.checkbox23.Tag = 23
        Me.checkbox23.Text = "6. Ton Durtonleiter"
        Me.checkbox23.UseVisualStyleBackColor = True
        '
        'checkbox24
        '
        Me.checkbox24.AutoSize = True
        Me.checkbox24.Location = New System.Drawing.Point(23, 109)
        Me.checkbox24.Name = "checkbox24"
        Me.checkbox24.Size = New System.Drawing.Size(114, 17)
        Me.checkbox24.TabIndex = 1
        Me.checkbox24.Tag = 24
        Me.checkbox24.Text = "7. Ton Durtonleiter"
        Me.checkbox24.UseVisualStyleBackColor = True
        '
        'checkbox25
        '
        Me.checkbox25.AutoSize = True
        Me.checkbox25.Location = New System.Drawing.Point(23, 133)
        Me.checkbox25.Name = "checkbox25"
        Me.checkbox25.Size = New System.Drawing.Size(116, 17)
        Me.checkbox25.TabIndex = 1
        Me.checkbox25.Tag = 25
        Me.checkbox25.Text = "3. Ton Molltonleiter"
        Me.checkbox25.UseVisualStyleBackColor = True
        '
        'checkbox26
        '
        Me.checkbox26.AutoSize = True
        Me.checkbox26.Location = New System.Drawing.Point(23, 157)
        Me.checkbox26.Name = "checkbox26"
        Me.checkbox26.Size = New System.Drawing.Size(116, 17)
        Me.checkbox26.TabIndex = 1
        Me.checkbox26.Tag = 26
        Me.checkbox26.Text = "4. Ton Molltonleiter"
        Me.checkbox26.UseVisualStyleBackColor = True
        '
        'checkbox27
        '
        Me.checkbox27.AutoSize = True
        Me.checkbox27.Location = New System.Drawing.Point(23, 181)
        Me.checkbox27.Name = "checkbox27"
        Me.checkbox27.Size = New System.Drawing.Size(116, 17)
        Me.checkbox27.TabIndex = 1
        Me.checkbox27.Tag = 27
        Me.checkbox27.Text = "5. Ton Molltonleiter"
        Me.checkbox27.UseVisualStyleBackColor = True
        '
        'checkbox28
        '
        Me.checkbox28.AutoSize = True
        Me.checkbox28.Location = New System.Drawing.Point(23, 205)
        Me.checkbox28.Name = "checkbox28"
        Me.checkbox28.Size = New System.Drawing.Size(116, 17)
        Me.checkbox28.TabIndex = 1
        Me.checkbox28.Tag = 28
        Me.checkbox28.Text = "6. Ton Molltonleiter"
        Me.checkbox28.UseVisualStyleBackColor = True
        '
        'checkbox29
        '
        Me.checkbox29.AutoSize = True
        Me.checkbox29.Location = New System.Drawing.Point(23, 229)
        Me.checkbox29.Name = "checkbox29"
        Me.checkbox29.Size = New System.Drawing.Size(116, 17)
        Me.checkbox29.TabIndex = 1
        Me.checkbox29.Tag = 29
        Me.checkbox29.Text = "7. Ton Molltonleiter"
        Me.checkbox29.UseVisualStyleBackColor = True
        '
        'checkbox30
        '
        Me.checkbox30.AutoSize = True
        Me.checkbox30.Location = New System.Drawing.Point(223, 13)
        Me.checkbox30.Name = "checkbox30"
        Me.checkbox30.Size = New System.Drawing.Size(154, 17)
        Me.checkbox30.TabIndex = 1
        Me.checkbox30.Tag = 30
        Me.checkbox30.Text = "Durdreiklang Grundstellung"
        Me.checkbox30.UseVisualStyleBackColor = True
        '
        'checkbox31
        '
        Me.checkbox31.AutoSize = True
        Me.checkbox31.Location = New System.Drawing.Point(223, 37)
        Me.checkbox31.Name = "checkbox31"
        Me.checkbox31.Size = New System.Drawing.Size(170, 17)
        Me.checkbox31.TabIndex = 1
        Me.checkbox31.Tag = 31
        Me.checkbox31.Text = "Durdreiklang erste Umkehrung"
        Me.checkbox31.UseVisualStyleBackColor = True
        '
        'checkbox32
        '
        Me.checkbox32.AutoSize = True
        Me.checkbox32.Location = New System.Drawing.Point(223, 61)
        Me.checkbox32.Name = "checkbox32"
        Me.checkbox32.Size = New System.Drawing.Size(177, 17)
        Me.checkbox32.TabIndex = 1
        Me.checkbox32.Tag = 32
        Me.checkbox32.Text = "Durdreiklang zweite Umkehrung"
        Me.checkbox32.UseVisualStyleBackColor = True
        '
        'checkbox33
        '
        Me.checkbox33.AutoSize = True
        Me.checkbox33.Location = New System.Drawing.Point(223, 85)
        Me.checkbox33.Name = "checkbox33"
        Me.checkbox33.Size = New System.Drawing.Size(156, 17)
        Me.checkbox33.TabIndex = 1
        Me.checkbox33.Tag = 33
        Me.checkbox33.Text = "Molldreiklang Grundstellung"
        Me.checkbox33.UseVisualStyleBackColor = True
        '
        'checkbox34
        '
        Me.checkbox34.AutoSize = True
        Me.checkbox34.Location = New System.Drawing.Point(223, 109)
        Me.checkbox34.Name = "checkbox34"
        Me.checkbox34.Size = New System.Drawing.Size(172, 17)
        Me.checkbox34.TabIndex = 1
        Me.checkbox34.Tag = 34
        Me.checkbox34.Text = "Molldreiklang erste Umkehrung"
        Me.checkbox34.UseVisualStyleBackColor = True
        '
        'checkbox35
        '
        Me.checkbox35.AutoSize = True
        Me.checkbox35.Location = New System.Drawing.Point(223, 133)
        Me.checkbox35.Name = "checkbox35"
        Me.checkbox35.Size = New System.Drawing.Size(179, 17)
        Me.checkbox35.TabIndex = 1
        Me.checkbox35.Tag = 35
        Me.checkbox35.Text = "Molldreiklang zweite Umkehrung"
        Me.checkbox35.UseVisualStyleBackColor = True
        '
        'checkbox36
        '
        Me.checkbox36.AutoSize = True
        Me.checkbox36.Location = New System.Drawing.Point(223, 157)
        Me.checkbox36.Name = "checkbox36"
        Me.checkbox36.Size = New System.Drawing.Size(200, 17)
        Me.checkbox36.TabIndex = 1
        Me.checkbox36.Tag = 36
        Me.checkbox36.Text = "verminderter Dreiklang Grundstellung"
        Me.checkbox36.UseVisualStyleBackColor = True
        '
        'checkbox37
        '
        Me.checkbox37.AutoSize = True
        Me.checkbox37.Location = New System.Drawing.Point(223, 181)
        Me.checkbox37.Name = "checkbox37"
        Me.checkbox37.Size = New System.Drawing.Size(216, 17)
        Me.checkbox37.TabIndex = 1
        Me.checkbox37.Tag = 37
        Me.checkbox37.Text = "verminderter Dreiklang erste Umkehrung"
        Me.checkbox37.UseVisualStyleBackColor = True
        '
        'checkbox38
        '
        Me.checkbox38.AutoSize = True
        Me.checkbox38.Location = New System.Drawing.Point(223, 205)
        Me.checkbox38.Name = "checkbox38"
        Me.checkbox38.Size = New System.Drawing.Size(223, 17)
        Me.checkbox38.TabIndex = 1
        Me.checkbox38.Tag = 38
        Me.checkbox38.Text = "verminderter Dreiklang zweite Umkehrung"
        Me.checkbox38.UseVisualStyleBackColor = True
        '
        'AxWindowsMediaPlayer6
        '
        Me.AxWindowsMediaPlayer6.Enabled = True
        Me.AxWindowsMediaPlayer6.Location = New System.Drawing.Point(368, 252)
        Me.AxWindowsMediaPlayer6.Name = "AxWindowsMediaPlayer6"
        Me.AxWindowsMediaPlayer6.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer6.Size = New System.Drawing.Size(0, 0)
        Me.AxWindowsMediaPlayer6.TabIndex = 92
        Me.AxWindowsMediaPlayer6.Visible = False
        '
        'TabPageDurchgänge_Tonalimaginieren
        '
        Me.TabPageDurchgänge_Tonalimaginieren.Controls.Add(Me.LblDurAnzahl)
        Me.TabPageDurchgänge_Tonalimaginieren.Controls.Add(Me.NumDurchgangszahl_Tonalimaginieren)
        Me.TabPageDurchgänge_Tonalimaginieren.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDurchgänge_Tonalimaginieren.Name = "TabPageDurchgänge_Tonalimaginieren"
        Me.TabPageDurchgänge_Tonalimaginieren.Size = New System.Drawing.Size(453, 287)
        Me.TabPageDurchgänge_Tonalimaginieren.TabIndex = 2
        Me.TabPageDurchgänge_Tonalimaginieren.Text = "Durchgänge"
        Me.TabPageDurchgänge_Tonalimaginieren.UseVisualStyleBackColor = True
        '
        'TabPageRücksetzen_Tanalimaginieren
        '
        Me.TabPageRücksetzen_Tanalimaginieren.Controls.Add(Me.cmdDreiklänge_Rücksetzen)
        Me.TabPageRücksetzen_Tanalimaginieren.Controls.Add(Me.lblRücksetzen)
        Me.TabPageRücksetzen_Tanalimaginieren.Location = New System.Drawing.Point(4, 22)
        Me.TabPageRücksetzen_Tanalimaginieren.Name = "TabPageRücksetzen_Tanalimaginieren"
        Me.TabPageRücksetzen_Tanalimaginieren.Size = New System.Drawing.Size(453, 287)
        Me.TabPageRücksetzen_Tanalimaginieren.TabIndex = 3
        Me.TabPageRücksetzen_Tanalimaginieren.Text = "Rücksetzen"
        Me.TabPageRücksetzen_Tanalimaginieren.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(194, 327)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "&Speichern"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmdDreiklänge_Rücksetzen
        '
        Me.cmdDreiklänge_Rücksetzen.Location = New System.Drawing.Point(181, 69)
        Me.cmdDreiklänge_Rücksetzen.Name = "cmdDreiklänge_Rücksetzen"
        Me.cmdDreiklänge_Rücksetzen.Size = New System.Drawing.Size(75, 23)
        Me.cmdDreiklänge_Rücksetzen.TabIndex = 5
        Me.cmdDreiklänge_Rücksetzen.Text = "&Rücksetzen"
        Me.cmdDreiklänge_Rücksetzen.UseVisualStyleBackColor = True
        '
        'lblRücksetzen
        '
        Me.lblRücksetzen.Location = New System.Drawing.Point(3, 9)
        Me.lblRücksetzen.Name = "lblRücksetzen"
        Me.lblRücksetzen.Size = New System.Drawing.Size(436, 34)
        Me.lblRücksetzen.TabIndex = 4
        Me.lblRücksetzen.Text = "Hier kannst Du die Werte des Programmes in den Ausgangszustand zurücksetzen."
        '
        'LblDurAnzahl
        '
        Me.LblDurAnzahl.AutoSize = True
        Me.LblDurAnzahl.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurAnzahl.Location = New System.Drawing.Point(70, 16)
        Me.LblDurAnzahl.Name = "LblDurAnzahl"
        Me.LblDurAnzahl.Size = New System.Drawing.Size(121, 16)
        Me.LblDurAnzahl.TabIndex = 7
        Me.LblDurAnzahl.Text = "Wie viele Durchgänge? "
        '
        'NumDurchgangszahl_Tonalimaginieren
        '
        Me.NumDurchgangszahl_Tonalimaginieren.Location = New System.Drawing.Point(8, 12)
        Me.NumDurchgangszahl_Tonalimaginieren.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumDurchgangszahl_Tonalimaginieren.Name = "NumDurchgangszahl_Tonalimaginieren"
        Me.NumDurchgangszahl_Tonalimaginieren.Size = New System.Drawing.Size(56, 20)
        Me.NumDurchgangszahl_Tonalimaginieren.TabIndex = 6
        Me.NumDurchgangszahl_Tonalimaginieren.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Tonalimaginieren_Optionen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(462, 362)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.MaximumSize = New System.Drawing.Size(478, 400)
        Me.MinimumSize = New System.Drawing.Size(478, 400)
        Me.Name = "Tonalimaginieren_Optionen"
        Me.Text = "Tonalimaginieren Optionen"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageaufwärtstonalimaginieren.ResumeLayout(False)
        Me.TabPageaufwärtstonalimaginieren.PerformLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageabwärtstonalimaginieren.ResumeLayout(False)
        Me.TabPageabwärtstonalimaginieren.PerformLayout()
        CType(Me.AxWindowsMediaPlayer6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageDurchgänge_Tonalimaginieren.ResumeLayout(False)
        Me.TabPageDurchgänge_Tonalimaginieren.PerformLayout()
        Me.TabPageRücksetzen_Tanalimaginieren.ResumeLayout(False)
        CType(Me.NumDurchgangszahl_Tonalimaginieren, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageaufwärtstonalimaginieren As System.Windows.Forms.TabPage
    Friend WithEvents checkbox1 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox2 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox3 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox4 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox5 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox6 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox7 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox8 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox9 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox10 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox11 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox12 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox13 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox14 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox15 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox16 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox17 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox18 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox19 As System.Windows.Forms.CheckBox
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents TabPageabwärtstonalimaginieren As System.Windows.Forms.TabPage
    Friend WithEvents checkbox20 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox21 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox22 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox23 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox24 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox25 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox26 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox27 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox28 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox29 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox30 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox31 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox32 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox33 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox34 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox35 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox36 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox37 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox38 As System.Windows.Forms.CheckBox
    Friend WithEvents AxWindowsMediaPlayer6 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents TabPageDurchgänge_Tonalimaginieren As System.Windows.Forms.TabPage
    Friend WithEvents TabPageRücksetzen_Tanalimaginieren As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmdDreiklänge_Rücksetzen As System.Windows.Forms.Button
    Friend WithEvents lblRücksetzen As System.Windows.Forms.Label
    Friend WithEvents LblDurAnzahl As System.Windows.Forms.Label
    Friend WithEvents NumDurchgangszahl_Tonalimaginieren As System.Windows.Forms.NumericUpDown
End Class
