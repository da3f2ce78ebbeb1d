<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vierklänge_singen_Optionen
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPageDurchgänge = New System.Windows.Forms.TabPage()
        Me.TabPageRücksetzen = New System.Windows.Forms.TabPage()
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
        Me.checkbox39 = New System.Windows.Forms.CheckBox()
        Me.checkbox40 = New System.Windows.Forms.CheckBox()
        Me.checkbox41 = New System.Windows.Forms.CheckBox()
        Me.checkbox42 = New System.Windows.Forms.CheckBox()
        Me.checkbox43 = New System.Windows.Forms.CheckBox()
        Me.checkbox44 = New System.Windows.Forms.CheckBox()
        Me.checkbox45 = New System.Windows.Forms.CheckBox()
        Me.checkbox46 = New System.Windows.Forms.CheckBox()
        Me.checkbox47 = New System.Windows.Forms.CheckBox()
        Me.checkbox48 = New System.Windows.Forms.CheckBox()
        Me.checkbox49 = New System.Windows.Forms.CheckBox()
        Me.checkbox50 = New System.Windows.Forms.CheckBox()
        Me.checkbox51 = New System.Windows.Forms.CheckBox()
        Me.checkbox52 = New System.Windows.Forms.CheckBox()
        Me.checkbox53 = New System.Windows.Forms.CheckBox()
        Me.checkbox54 = New System.Windows.Forms.CheckBox()
        Me.checkbox55 = New System.Windows.Forms.CheckBox()
        Me.checkbox56 = New System.Windows.Forms.CheckBox()
        Me.checkbox57 = New System.Windows.Forms.CheckBox()
        Me.checkbox58 = New System.Windows.Forms.CheckBox()
        Me.checkbox59 = New System.Windows.Forms.CheckBox()
        Me.checkbox60 = New System.Windows.Forms.CheckBox()
        Me.checkbox61 = New System.Windows.Forms.CheckBox()
        Me.checkbox62 = New System.Windows.Forms.CheckBox()
        Me.checkbox63 = New System.Windows.Forms.CheckBox()
        Me.checkbox64 = New System.Windows.Forms.CheckBox()
        Me.checkbox65 = New System.Windows.Forms.CheckBox()
        Me.checkbox66 = New System.Windows.Forms.CheckBox()
        Me.checkbox67 = New System.Windows.Forms.CheckBox()
        Me.checkbox68 = New System.Windows.Forms.CheckBox()
        Me.checkbox69 = New System.Windows.Forms.CheckBox()
        Me.checkbox70 = New System.Windows.Forms.CheckBox()
        Me.checkbox71 = New System.Windows.Forms.CheckBox()
        Me.checkbox72 = New System.Windows.Forms.CheckBox()
        Me.checkbox73 = New System.Windows.Forms.CheckBox()
        Me.checkbox74 = New System.Windows.Forms.CheckBox()
        Me.checkbox75 = New System.Windows.Forms.CheckBox()
        Me.checkbox76 = New System.Windows.Forms.CheckBox()
        Me.checkbox77 = New System.Windows.Forms.CheckBox()
        Me.checkbox78 = New System.Windows.Forms.CheckBox()
        Me.checkbox79 = New System.Windows.Forms.CheckBox()
        Me.checkbox80 = New System.Windows.Forms.CheckBox()
        Me.NumDurchgangszahl_Vierklänge = New System.Windows.Forms.NumericUpDown()
        Me.LblDurAnzahl = New System.Windows.Forms.Label()
        Me.lblRücksetzen = New System.Windows.Forms.Label()
        Me.cmdVierklänge_Rücksetzen = New System.Windows.Forms.Button()
        Me.cmdOptspeichern = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPageDurchgänge.SuspendLayout()
        Me.TabPageRücksetzen.SuspendLayout()
        CType(Me.NumDurchgangszahl_Vierklänge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPageDurchgänge)
        Me.TabControl1.Controls.Add(Me.TabPageRücksetzen)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(720, 336)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.checkbox1)
        Me.TabPage1.Controls.Add(Me.checkbox2)
        Me.TabPage1.Controls.Add(Me.checkbox3)
        Me.TabPage1.Controls.Add(Me.checkbox4)
        Me.TabPage1.Controls.Add(Me.checkbox5)
        Me.TabPage1.Controls.Add(Me.checkbox6)
        Me.TabPage1.Controls.Add(Me.checkbox7)
        Me.TabPage1.Controls.Add(Me.checkbox8)
        Me.TabPage1.Controls.Add(Me.checkbox9)
        Me.TabPage1.Controls.Add(Me.checkbox10)
        Me.TabPage1.Controls.Add(Me.checkbox11)
        Me.TabPage1.Controls.Add(Me.checkbox12)
        Me.TabPage1.Controls.Add(Me.checkbox13)
        Me.TabPage1.Controls.Add(Me.checkbox14)
        Me.TabPage1.Controls.Add(Me.checkbox15)
        Me.TabPage1.Controls.Add(Me.checkbox16)
        Me.TabPage1.Controls.Add(Me.checkbox17)
        Me.TabPage1.Controls.Add(Me.checkbox18)
        Me.TabPage1.Controls.Add(Me.checkbox19)
        Me.TabPage1.Controls.Add(Me.checkbox20)
        Me.TabPage1.Controls.Add(Me.checkbox21)
        Me.TabPage1.Controls.Add(Me.checkbox22)
        Me.TabPage1.Controls.Add(Me.checkbox23)
        Me.TabPage1.Controls.Add(Me.checkbox24)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(712, 310)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Septakkorde aufwärts"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.checkbox25)
        Me.TabPage2.Controls.Add(Me.checkbox26)
        Me.TabPage2.Controls.Add(Me.checkbox27)
        Me.TabPage2.Controls.Add(Me.checkbox28)
        Me.TabPage2.Controls.Add(Me.checkbox29)
        Me.TabPage2.Controls.Add(Me.checkbox30)
        Me.TabPage2.Controls.Add(Me.checkbox31)
        Me.TabPage2.Controls.Add(Me.checkbox32)
        Me.TabPage2.Controls.Add(Me.checkbox33)
        Me.TabPage2.Controls.Add(Me.checkbox34)
        Me.TabPage2.Controls.Add(Me.checkbox35)
        Me.TabPage2.Controls.Add(Me.checkbox36)
        Me.TabPage2.Controls.Add(Me.checkbox37)
        Me.TabPage2.Controls.Add(Me.checkbox38)
        Me.TabPage2.Controls.Add(Me.checkbox39)
        Me.TabPage2.Controls.Add(Me.checkbox40)
        Me.TabPage2.Controls.Add(Me.checkbox41)
        Me.TabPage2.Controls.Add(Me.checkbox42)
        Me.TabPage2.Controls.Add(Me.checkbox43)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(712, 310)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "weitere Vierklänge aufwärts"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.checkbox44)
        Me.TabPage3.Controls.Add(Me.checkbox45)
        Me.TabPage3.Controls.Add(Me.checkbox46)
        Me.TabPage3.Controls.Add(Me.checkbox47)
        Me.TabPage3.Controls.Add(Me.checkbox48)
        Me.TabPage3.Controls.Add(Me.checkbox49)
        Me.TabPage3.Controls.Add(Me.checkbox50)
        Me.TabPage3.Controls.Add(Me.checkbox51)
        Me.TabPage3.Controls.Add(Me.checkbox52)
        Me.TabPage3.Controls.Add(Me.checkbox53)
        Me.TabPage3.Controls.Add(Me.checkbox54)
        Me.TabPage3.Controls.Add(Me.checkbox55)
        Me.TabPage3.Controls.Add(Me.checkbox56)
        Me.TabPage3.Controls.Add(Me.checkbox57)
        Me.TabPage3.Controls.Add(Me.checkbox58)
        Me.TabPage3.Controls.Add(Me.checkbox59)
        Me.TabPage3.Controls.Add(Me.checkbox60)
        Me.TabPage3.Controls.Add(Me.checkbox61)
        Me.TabPage3.Controls.Add(Me.checkbox62)
        Me.TabPage3.Controls.Add(Me.checkbox63)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(712, 310)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Septakkorde abwärts"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.checkbox64)
        Me.TabPage4.Controls.Add(Me.checkbox65)
        Me.TabPage4.Controls.Add(Me.checkbox66)
        Me.TabPage4.Controls.Add(Me.checkbox67)
        Me.TabPage4.Controls.Add(Me.checkbox68)
        Me.TabPage4.Controls.Add(Me.checkbox69)
        Me.TabPage4.Controls.Add(Me.checkbox70)
        Me.TabPage4.Controls.Add(Me.checkbox71)
        Me.TabPage4.Controls.Add(Me.checkbox72)
        Me.TabPage4.Controls.Add(Me.checkbox73)
        Me.TabPage4.Controls.Add(Me.checkbox74)
        Me.TabPage4.Controls.Add(Me.checkbox75)
        Me.TabPage4.Controls.Add(Me.checkbox76)
        Me.TabPage4.Controls.Add(Me.checkbox77)
        Me.TabPage4.Controls.Add(Me.checkbox78)
        Me.TabPage4.Controls.Add(Me.checkbox79)
        Me.TabPage4.Controls.Add(Me.checkbox80)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(712, 310)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "weitere Vierklänge abwärts"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPageDurchgänge
        '
        Me.TabPageDurchgänge.Controls.Add(Me.NumDurchgangszahl_Vierklänge)
        Me.TabPageDurchgänge.Controls.Add(Me.LblDurAnzahl)
        Me.TabPageDurchgänge.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDurchgänge.Name = "TabPageDurchgänge"
        Me.TabPageDurchgänge.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDurchgänge.Size = New System.Drawing.Size(712, 310)
        Me.TabPageDurchgänge.TabIndex = 4
        Me.TabPageDurchgänge.Text = "Durchgänge"
        Me.TabPageDurchgänge.UseVisualStyleBackColor = True
        '
        'TabPageRücksetzen
        '
        Me.TabPageRücksetzen.Controls.Add(Me.lblRücksetzen)
        Me.TabPageRücksetzen.Controls.Add(Me.cmdVierklänge_Rücksetzen)
        Me.TabPageRücksetzen.Location = New System.Drawing.Point(4, 22)
        Me.TabPageRücksetzen.Name = "TabPageRücksetzen"
        Me.TabPageRücksetzen.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageRücksetzen.Size = New System.Drawing.Size(712, 310)
        Me.TabPageRücksetzen.TabIndex = 5
        Me.TabPageRücksetzen.Text = "Rücksetzen"
        Me.TabPageRücksetzen.UseVisualStyleBackColor = True
        '
        'checkbox1
        '
        Me.checkbox1.AutoSize = True
        Me.checkbox1.Location = New System.Drawing.Point(6, 6)
        Me.checkbox1.Name = "checkbox1"
        Me.checkbox1.TabIndex = 1
        Me.checkbox1.Tag = "1"
        Me.checkbox1.Text = "großer Durseptakkord Grundstellung"
        Me.checkbox1.UseVisualStyleBackColor = True
        '
        'checkbox2
        '
        Me.checkbox2.AutoSize = True
        Me.checkbox2.Location = New System.Drawing.Point(6, 29)
        Me.checkbox2.Name = "checkbox2"
        Me.checkbox2.TabIndex = 2
        Me.checkbox2.Tag = "2"
        Me.checkbox2.Text = "großer Durseptakkord 1. Umkehrung"
        Me.checkbox2.UseVisualStyleBackColor = True
        '
        'checkbox3
        '
        Me.checkbox3.AutoSize = True
        Me.checkbox3.Location = New System.Drawing.Point(6, 52)
        Me.checkbox3.Name = "checkbox3"
        Me.checkbox3.TabIndex = 3
        Me.checkbox3.Tag = "3"
        Me.checkbox3.Text = "großer Durseptakkord 2. Umkehrung"
        Me.checkbox3.UseVisualStyleBackColor = True
        '
        'checkbox4
        '
        Me.checkbox4.AutoSize = True
        Me.checkbox4.Location = New System.Drawing.Point(6, 75)
        Me.checkbox4.Name = "checkbox4"
        Me.checkbox4.TabIndex = 4
        Me.checkbox4.Tag = "4"
        Me.checkbox4.Text = "großer Durseptakkord 3. Umkehrung"
        Me.checkbox4.UseVisualStyleBackColor = True
        '
        'checkbox5
        '
        Me.checkbox5.AutoSize = True
        Me.checkbox5.Location = New System.Drawing.Point(6, 98)
        Me.checkbox5.Name = "checkbox5"
        Me.checkbox5.TabIndex = 5
        Me.checkbox5.Tag = "5"
        Me.checkbox5.Text = "Dominantseptakkord Grundstellung"
        Me.checkbox5.UseVisualStyleBackColor = True
        '
        'checkbox6
        '
        Me.checkbox6.AutoSize = True
        Me.checkbox6.Location = New System.Drawing.Point(6, 121)
        Me.checkbox6.Name = "checkbox6"
        Me.checkbox6.TabIndex = 6
        Me.checkbox6.Tag = "6"
        Me.checkbox6.Text = "Dominantseptakkord 1. Umkehrung"
        Me.checkbox6.UseVisualStyleBackColor = True
        '
        'checkbox7
        '
        Me.checkbox7.AutoSize = True
        Me.checkbox7.Location = New System.Drawing.Point(6, 144)
        Me.checkbox7.Name = "checkbox7"
        Me.checkbox7.TabIndex = 7
        Me.checkbox7.Tag = "7"
        Me.checkbox7.Text = "Dominantseptakkord 2. Umkehrung"
        Me.checkbox7.UseVisualStyleBackColor = True
        '
        'checkbox8
        '
        Me.checkbox8.AutoSize = True
        Me.checkbox8.Location = New System.Drawing.Point(6, 167)
        Me.checkbox8.Name = "checkbox8"
        Me.checkbox8.TabIndex = 8
        Me.checkbox8.Tag = "8"
        Me.checkbox8.Text = "Dominantseptakkord 3. Umkehrung"
        Me.checkbox8.UseVisualStyleBackColor = True
        '
        'checkbox9
        '
        Me.checkbox9.AutoSize = True
        Me.checkbox9.Location = New System.Drawing.Point(6, 190)
        Me.checkbox9.Name = "checkbox9"
        Me.checkbox9.TabIndex = 9
        Me.checkbox9.Tag = "9"
        Me.checkbox9.Text = "kleiner Mollseptakkord Grundstellung"
        Me.checkbox9.UseVisualStyleBackColor = True
        '
        'checkbox10
        '
        Me.checkbox10.AutoSize = True
        Me.checkbox10.Location = New System.Drawing.Point(6, 213)
        Me.checkbox10.Name = "checkbox10"
        Me.checkbox10.TabIndex = 10
        Me.checkbox10.Tag = "10"
        Me.checkbox10.Text = "kleiner Mollseptakkord 1. Umkehrung"
        Me.checkbox10.UseVisualStyleBackColor = True
        '
        'checkbox11
        '
        Me.checkbox11.AutoSize = True
        Me.checkbox11.Location = New System.Drawing.Point(6, 236)
        Me.checkbox11.Name = "checkbox11"
        Me.checkbox11.TabIndex = 11
        Me.checkbox11.Tag = "11"
        Me.checkbox11.Text = "kleiner Mollseptakkord 2. Umkehrung"
        Me.checkbox11.UseVisualStyleBackColor = True
        '
        'checkbox12
        '
        Me.checkbox12.AutoSize = True
        Me.checkbox12.Location = New System.Drawing.Point(6, 259)
        Me.checkbox12.Name = "checkbox12"
        Me.checkbox12.TabIndex = 12
        Me.checkbox12.Tag = "12"
        Me.checkbox12.Text = "kleiner Mollseptakkord 3. Umkehrung"
        Me.checkbox12.UseVisualStyleBackColor = True
        '
        'checkbox13
        '
        Me.checkbox13.AutoSize = True
        Me.checkbox13.Location = New System.Drawing.Point(286, 6)
        Me.checkbox13.Name = "checkbox13"
        Me.checkbox13.TabIndex = 13
        Me.checkbox13.Tag = "13"
        Me.checkbox13.Text = "Mollseptakkord mit großer Septime Grundstellung"
        Me.checkbox13.UseVisualStyleBackColor = True
        '
        'checkbox14
        '
        Me.checkbox14.AutoSize = True
        Me.checkbox14.Location = New System.Drawing.Point(286, 29)
        Me.checkbox14.Name = "checkbox14"
        Me.checkbox14.TabIndex = 14
        Me.checkbox14.Tag = "14"
        Me.checkbox14.Text = "Mollseptakkord mit großer Septime 1. Umkehrung"
        Me.checkbox14.UseVisualStyleBackColor = True
        '
        'checkbox15
        '
        Me.checkbox15.AutoSize = True
        Me.checkbox15.Location = New System.Drawing.Point(286, 52)
        Me.checkbox15.Name = "checkbox15"
        Me.checkbox15.TabIndex = 15
        Me.checkbox15.Tag = "15"
        Me.checkbox15.Text = "Mollseptakkord mit großer Septime 2. Umkehrung"
        Me.checkbox15.UseVisualStyleBackColor = True
        '
        'checkbox16
        '
        Me.checkbox16.AutoSize = True
        Me.checkbox16.Location = New System.Drawing.Point(286, 75)
        Me.checkbox16.Name = "checkbox16"
        Me.checkbox16.TabIndex = 16
        Me.checkbox16.Tag = "16"
        Me.checkbox16.Text = "Mollseptakkord mit großer Septime 3. Umkehrung"
        Me.checkbox16.UseVisualStyleBackColor = True
        '
        'checkbox17
        '
        Me.checkbox17.AutoSize = True
        Me.checkbox17.Location = New System.Drawing.Point(286, 98)
        Me.checkbox17.Name = "checkbox17"
        Me.checkbox17.TabIndex = 17
        Me.checkbox17.Tag = "17"
        Me.checkbox17.Text = "halbverminderter Septakkord Grundstellung"
        Me.checkbox17.UseVisualStyleBackColor = True
        '
        'checkbox18
        '
        Me.checkbox18.AutoSize = True
        Me.checkbox18.Location = New System.Drawing.Point(286, 121)
        Me.checkbox18.Name = "checkbox18"
        Me.checkbox18.TabIndex = 18
        Me.checkbox18.Tag = "18"
        Me.checkbox18.Text = "halbverminderter Septakkord 1. Umkehrung"
        Me.checkbox18.UseVisualStyleBackColor = True
        '
        'checkbox19
        '
        Me.checkbox19.AutoSize = True
        Me.checkbox19.Location = New System.Drawing.Point(286, 144)
        Me.checkbox19.Name = "checkbox19"
        Me.checkbox19.TabIndex = 19
        Me.checkbox19.Tag = "19"
        Me.checkbox19.Text = "halbverminderter Septakkord 2. Umkehrung"
        Me.checkbox19.UseVisualStyleBackColor = True
        '
        'checkbox20
        '
        Me.checkbox20.AutoSize = True
        Me.checkbox20.Location = New System.Drawing.Point(286, 167)
        Me.checkbox20.Name = "checkbox20"
        Me.checkbox20.TabIndex = 20
        Me.checkbox20.Tag = "20"
        Me.checkbox20.Text = "halbverminderter Septakkord 3. Umkehrung"
        Me.checkbox20.UseVisualStyleBackColor = True
        '
        'checkbox21
        '
        Me.checkbox21.AutoSize = True
        Me.checkbox21.Location = New System.Drawing.Point(286, 190)
        Me.checkbox21.Name = "checkbox21"
        Me.checkbox21.TabIndex = 21
        Me.checkbox21.Tag = "21"
        Me.checkbox21.Text = "großer übermäßiger Septakkord Grundstellung"
        Me.checkbox21.UseVisualStyleBackColor = True
        '
        'checkbox22
        '
        Me.checkbox22.AutoSize = True
        Me.checkbox22.Location = New System.Drawing.Point(286, 213)
        Me.checkbox22.Name = "checkbox22"
        Me.checkbox22.TabIndex = 22
        Me.checkbox22.Tag = "22"
        Me.checkbox22.Text = "großer übermäßiger Septakkord 1. Umkehrung"
        Me.checkbox22.UseVisualStyleBackColor = True
        '
        'checkbox23
        '
        Me.checkbox23.AutoSize = True
        Me.checkbox23.Location = New System.Drawing.Point(286, 236)
        Me.checkbox23.Name = "checkbox23"
        Me.checkbox23.TabIndex = 23
        Me.checkbox23.Tag = "23"
        Me.checkbox23.Text = "großer übermäßiger Septakkord 2. Umkehrung"
        Me.checkbox23.UseVisualStyleBackColor = True
        '
        'checkbox24
        '
        Me.checkbox24.AutoSize = True
        Me.checkbox24.Location = New System.Drawing.Point(286, 259)
        Me.checkbox24.Name = "checkbox24"
        Me.checkbox24.TabIndex = 24
        Me.checkbox24.Tag = "24"
        Me.checkbox24.Text = "großer übermäßiger Septakkord 3. Umkehrung"
        Me.checkbox24.UseVisualStyleBackColor = True
        '
        'checkbox25
        '
        Me.checkbox25.AutoSize = True
        Me.checkbox25.Location = New System.Drawing.Point(6, 6)
        Me.checkbox25.Name = "checkbox25"
        Me.checkbox25.TabIndex = 25
        Me.checkbox25.Tag = "25"
        Me.checkbox25.Text = "verminderter Septakkord Grundstellung"
        Me.checkbox25.UseVisualStyleBackColor = True
        '
        'checkbox26
        '
        Me.checkbox26.AutoSize = True
        Me.checkbox26.Location = New System.Drawing.Point(6, 29)
        Me.checkbox26.Name = "checkbox26"
        Me.checkbox26.TabIndex = 26
        Me.checkbox26.Tag = "26"
        Me.checkbox26.Text = "Dursextakkord Grundstellung"
        Me.checkbox26.UseVisualStyleBackColor = True
        '
        'checkbox27
        '
        Me.checkbox27.AutoSize = True
        Me.checkbox27.Location = New System.Drawing.Point(6, 52)
        Me.checkbox27.Name = "checkbox27"
        Me.checkbox27.TabIndex = 27
        Me.checkbox27.Tag = "27"
        Me.checkbox27.Text = "Dursextakkord 1. Umkehrung"
        Me.checkbox27.UseVisualStyleBackColor = True
        '
        'checkbox28
        '
        Me.checkbox28.AutoSize = True
        Me.checkbox28.Location = New System.Drawing.Point(6, 75)
        Me.checkbox28.Name = "checkbox28"
        Me.checkbox28.TabIndex = 28
        Me.checkbox28.Tag = "28"
        Me.checkbox28.Text = "Dursextakkord 2. Umkehrung"
        Me.checkbox28.UseVisualStyleBackColor = True
        '
        'checkbox29
        '
        Me.checkbox29.AutoSize = True
        Me.checkbox29.Location = New System.Drawing.Point(6, 98)
        Me.checkbox29.Name = "checkbox29"
        Me.checkbox29.TabIndex = 29
        Me.checkbox29.Tag = "29"
        Me.checkbox29.Text = "Dursextakkord 3. Umkehrung"
        Me.checkbox29.UseVisualStyleBackColor = True
        '
        'checkbox30
        '
        Me.checkbox30.AutoSize = True
        Me.checkbox30.Location = New System.Drawing.Point(6, 121)
        Me.checkbox30.Name = "checkbox30"
        Me.checkbox30.TabIndex = 30
        Me.checkbox30.Tag = "30"
        Me.checkbox30.Text = "Mollsextakkord Grundstellung"
        Me.checkbox30.UseVisualStyleBackColor = True
        '
        'checkbox31
        '
        Me.checkbox31.AutoSize = True
        Me.checkbox31.Location = New System.Drawing.Point(6, 144)
        Me.checkbox31.Name = "checkbox31"
        Me.checkbox31.TabIndex = 31
        Me.checkbox31.Tag = "31"
        Me.checkbox31.Text = "Mollsextakkord 1. Umkehrung"
        Me.checkbox31.UseVisualStyleBackColor = True
        '
        'checkbox32
        '
        Me.checkbox32.AutoSize = True
        Me.checkbox32.Location = New System.Drawing.Point(6, 167)
        Me.checkbox32.Name = "checkbox32"
        Me.checkbox32.TabIndex = 32
        Me.checkbox32.Tag = "32"
        Me.checkbox32.Text = "Mollsextakkord 2. Umkehrung"
        Me.checkbox32.UseVisualStyleBackColor = True
        '
        'checkbox33
        '
        Me.checkbox33.AutoSize = True
        Me.checkbox33.Location = New System.Drawing.Point(6, 190)
        Me.checkbox33.Name = "checkbox33"
        Me.checkbox33.TabIndex = 33
        Me.checkbox33.Tag = "33"
        Me.checkbox33.Text = "Mollsextakkord 3. Umkehrung"
        Me.checkbox33.UseVisualStyleBackColor = True
        '
        'checkbox34
        '
        Me.checkbox34.AutoSize = True
        Me.checkbox34.Location = New System.Drawing.Point(6, 213)
        Me.checkbox34.Name = "checkbox34"
        Me.checkbox34.TabIndex = 34
        Me.checkbox34.Tag = "34"
        Me.checkbox34.Text = "Septakkord mit Quartvorhalt Grundstellung"
        Me.checkbox34.UseVisualStyleBackColor = True
        '
        'checkbox35
        '
        Me.checkbox35.AutoSize = True
        Me.checkbox35.Location = New System.Drawing.Point(286, 6)
        Me.checkbox35.Name = "checkbox35"
        Me.checkbox35.TabIndex = 35
        Me.checkbox35.Tag = "35"
        Me.checkbox35.Text = "Septakkord mit Quartvorhalt 1. Umkehrung"
        Me.checkbox35.UseVisualStyleBackColor = True
        '
        'checkbox36
        '
        Me.checkbox36.AutoSize = True
        Me.checkbox36.Location = New System.Drawing.Point(286, 29)
        Me.checkbox36.Name = "checkbox36"
        Me.checkbox36.TabIndex = 36
        Me.checkbox36.Tag = "36"
        Me.checkbox36.Text = "Septakkord mit Quartvorhalt 2. Umkehrung"
        Me.checkbox36.UseVisualStyleBackColor = True
        '
        'checkbox37
        '
        Me.checkbox37.AutoSize = True
        Me.checkbox37.Location = New System.Drawing.Point(286, 52)
        Me.checkbox37.Name = "checkbox37"
        Me.checkbox37.TabIndex = 37
        Me.checkbox37.Tag = "37"
        Me.checkbox37.Text = "Septakkord mit Quartvorhalt 3. Umkehrung"
        Me.checkbox37.UseVisualStyleBackColor = True
        '
        'checkbox38
        '
        Me.checkbox38.AutoSize = True
        Me.checkbox38.Location = New System.Drawing.Point(286, 75)
        Me.checkbox38.Name = "checkbox38"
        Me.checkbox38.TabIndex = 38
        Me.checkbox38.Tag = "38"
        Me.checkbox38.Text = "kleiner übermäßiger Septakkord Grundstellung"
        Me.checkbox38.UseVisualStyleBackColor = True
        '
        'checkbox39
        '
        Me.checkbox39.AutoSize = True
        Me.checkbox39.Location = New System.Drawing.Point(286, 98)
        Me.checkbox39.Name = "checkbox39"
        Me.checkbox39.TabIndex = 39
        Me.checkbox39.Tag = "39"
        Me.checkbox39.Text = "kleiner übermäßiger Septakkord 1. Umkehrung"
        Me.checkbox39.UseVisualStyleBackColor = True
        '
        'checkbox40
        '
        Me.checkbox40.AutoSize = True
        Me.checkbox40.Location = New System.Drawing.Point(286, 121)
        Me.checkbox40.Name = "checkbox40"
        Me.checkbox40.TabIndex = 40
        Me.checkbox40.Tag = "40"
        Me.checkbox40.Text = "kleiner übermäßiger Septakkord 2. Umkehrung"
        Me.checkbox40.UseVisualStyleBackColor = True
        '
        'checkbox41
        '
        Me.checkbox41.AutoSize = True
        Me.checkbox41.Location = New System.Drawing.Point(286, 144)
        Me.checkbox41.Name = "checkbox41"
        Me.checkbox41.TabIndex = 41
        Me.checkbox41.Tag = "41"
        Me.checkbox41.Text = "kleiner übermäßiger Septakkord 3. Umkehrung"
        Me.checkbox41.UseVisualStyleBackColor = True
        '
        'checkbox42
        '
        Me.checkbox42.AutoSize = True
        Me.checkbox42.Location = New System.Drawing.Point(286, 167)
        Me.checkbox42.Name = "checkbox42"
        Me.checkbox42.TabIndex = 42
        Me.checkbox42.Tag = "42"
        Me.checkbox42.Text = "hartverminderter Septakkord Grundstellung"
        Me.checkbox42.UseVisualStyleBackColor = True
        '
        'checkbox43
        '
        Me.checkbox43.AutoSize = True
        Me.checkbox43.Location = New System.Drawing.Point(286, 190)
        Me.checkbox43.Name = "checkbox43"
        Me.checkbox43.TabIndex = 43
        Me.checkbox43.Tag = "43"
        Me.checkbox43.Text = "hartverminderter Septakkord 1. Umkehrung"
        Me.checkbox43.UseVisualStyleBackColor = True
        '
        'checkbox44
        '
        Me.checkbox44.AutoSize = True
        Me.checkbox44.Location = New System.Drawing.Point(6, 6)
        Me.checkbox44.Name = "checkbox44"
        Me.checkbox44.TabIndex = 44
        Me.checkbox44.Tag = "44"
        Me.checkbox44.Text = "großer Durseptakkord Grundstellung"
        Me.checkbox44.UseVisualStyleBackColor = True
        '
        'checkbox45
        '
        Me.checkbox45.AutoSize = True
        Me.checkbox45.Location = New System.Drawing.Point(6, 29)
        Me.checkbox45.Name = "checkbox45"
        Me.checkbox45.TabIndex = 45
        Me.checkbox45.Tag = "45"
        Me.checkbox45.Text = "großer Durseptakkord 1. Umkehrung"
        Me.checkbox45.UseVisualStyleBackColor = True
        '
        'checkbox46
        '
        Me.checkbox46.AutoSize = True
        Me.checkbox46.Location = New System.Drawing.Point(6, 52)
        Me.checkbox46.Name = "checkbox46"
        Me.checkbox46.TabIndex = 46
        Me.checkbox46.Tag = "46"
        Me.checkbox46.Text = "großer Durseptakkord 2. Umkehrung"
        Me.checkbox46.UseVisualStyleBackColor = True
        '
        'checkbox47
        '
        Me.checkbox47.AutoSize = True
        Me.checkbox47.Location = New System.Drawing.Point(6, 75)
        Me.checkbox47.Name = "checkbox47"
        Me.checkbox47.TabIndex = 47
        Me.checkbox47.Tag = "47"
        Me.checkbox47.Text = "großer Durseptakkord 3. Umkehrung"
        Me.checkbox47.UseVisualStyleBackColor = True
        '
        'checkbox48
        '
        Me.checkbox48.AutoSize = True
        Me.checkbox48.Location = New System.Drawing.Point(6, 98)
        Me.checkbox48.Name = "checkbox48"
        Me.checkbox48.TabIndex = 48
        Me.checkbox48.Tag = "48"
        Me.checkbox48.Text = "Dominantseptakkord Grundstellung"
        Me.checkbox48.UseVisualStyleBackColor = True
        '
        'checkbox49
        '
        Me.checkbox49.AutoSize = True
        Me.checkbox49.Location = New System.Drawing.Point(6, 121)
        Me.checkbox49.Name = "checkbox49"
        Me.checkbox49.TabIndex = 49
        Me.checkbox49.Tag = "49"
        Me.checkbox49.Text = "Dominantseptakkord 1. Umkehrung"
        Me.checkbox49.UseVisualStyleBackColor = True
        '
        'checkbox50
        '
        Me.checkbox50.AutoSize = True
        Me.checkbox50.Location = New System.Drawing.Point(6, 144)
        Me.checkbox50.Name = "checkbox50"
        Me.checkbox50.TabIndex = 50
        Me.checkbox50.Tag = "50"
        Me.checkbox50.Text = "Dominantseptakkord 2. Umkehrung"
        Me.checkbox50.UseVisualStyleBackColor = True
        '
        'checkbox51
        '
        Me.checkbox51.AutoSize = True
        Me.checkbox51.Location = New System.Drawing.Point(6, 167)
        Me.checkbox51.Name = "checkbox51"
        Me.checkbox51.TabIndex = 51
        Me.checkbox51.Tag = "51"
        Me.checkbox51.Text = "Dominantseptakkord 3. Umkehrung"
        Me.checkbox51.UseVisualStyleBackColor = True
        '
        'checkbox52
        '
        Me.checkbox52.AutoSize = True
        Me.checkbox52.Location = New System.Drawing.Point(6, 190)
        Me.checkbox52.Name = "checkbox52"
        Me.checkbox52.TabIndex = 52
        Me.checkbox52.Tag = "52"
        Me.checkbox52.Text = "kleiner Mollseptakkord Grundstellung"
        Me.checkbox52.UseVisualStyleBackColor = True
        '
        'checkbox53
        '
        Me.checkbox53.AutoSize = True
        Me.checkbox53.Location = New System.Drawing.Point(6, 213)
        Me.checkbox53.Name = "checkbox53"
        Me.checkbox53.TabIndex = 53
        Me.checkbox53.Tag = "53"
        Me.checkbox53.Text = "kleiner Mollseptakkord 1. Umkehrung"
        Me.checkbox53.UseVisualStyleBackColor = True
        '
        'checkbox54
        '
        Me.checkbox54.AutoSize = True
        Me.checkbox54.Location = New System.Drawing.Point(286, 6)
        Me.checkbox54.Name = "checkbox54"
        Me.checkbox54.TabIndex = 54
        Me.checkbox54.Tag = "54"
        Me.checkbox54.Text = "kleiner Mollseptakkord 2. Umkehrung"
        Me.checkbox54.UseVisualStyleBackColor = True
        '
        'checkbox55
        '
        Me.checkbox55.AutoSize = True
        Me.checkbox55.Location = New System.Drawing.Point(286, 29)
        Me.checkbox55.Name = "checkbox55"
        Me.checkbox55.TabIndex = 55
        Me.checkbox55.Tag = "55"
        Me.checkbox55.Text = "kleiner Mollseptakkord 3. Umkehrung"
        Me.checkbox55.UseVisualStyleBackColor = True
        '
        'checkbox56
        '
        Me.checkbox56.AutoSize = True
        Me.checkbox56.Location = New System.Drawing.Point(286, 52)
        Me.checkbox56.Name = "checkbox56"
        Me.checkbox56.TabIndex = 56
        Me.checkbox56.Tag = "56"
        Me.checkbox56.Text = "Mollseptakkord mit großer Septime Grundstellung"
        Me.checkbox56.UseVisualStyleBackColor = True
        '
        'checkbox57
        '
        Me.checkbox57.AutoSize = True
        Me.checkbox57.Location = New System.Drawing.Point(286, 75)
        Me.checkbox57.Name = "checkbox57"
        Me.checkbox57.TabIndex = 57
        Me.checkbox57.Tag = "57"
        Me.checkbox57.Text = "Mollseptakkord mit großer Septime 1. Umkehrung"
        Me.checkbox57.UseVisualStyleBackColor = True
        '
        'checkbox58
        '
        Me.checkbox58.AutoSize = True
        Me.checkbox58.Location = New System.Drawing.Point(286, 98)
        Me.checkbox58.Name = "checkbox58"
        Me.checkbox58.TabIndex = 58
        Me.checkbox58.Tag = "58"
        Me.checkbox58.Text = "Mollseptakkord mit großer Septime 2. Umkehrung"
        Me.checkbox58.UseVisualStyleBackColor = True
        '
        'checkbox59
        '
        Me.checkbox59.AutoSize = True
        Me.checkbox59.Location = New System.Drawing.Point(286, 121)
        Me.checkbox59.Name = "checkbox59"
        Me.checkbox59.TabIndex = 59
        Me.checkbox59.Tag = "59"
        Me.checkbox59.Text = "Mollseptakkord mit großer Septime 3. Umkehrung"
        Me.checkbox59.UseVisualStyleBackColor = True
        '
        'checkbox60
        '
        Me.checkbox60.AutoSize = True
        Me.checkbox60.Location = New System.Drawing.Point(286, 144)
        Me.checkbox60.Name = "checkbox60"
        Me.checkbox60.TabIndex = 60
        Me.checkbox60.Tag = "60"
        Me.checkbox60.Text = "halbverminderter Septakkord Grundstellung"
        Me.checkbox60.UseVisualStyleBackColor = True
        '
        'checkbox61
        '
        Me.checkbox61.AutoSize = True
        Me.checkbox61.Location = New System.Drawing.Point(286, 167)
        Me.checkbox61.Name = "checkbox61"
        Me.checkbox61.TabIndex = 61
        Me.checkbox61.Tag = "61"
        Me.checkbox61.Text = "halbverminderter Septakkord 1. Umkehrung"
        Me.checkbox61.UseVisualStyleBackColor = True
        '
        'checkbox62
        '
        Me.checkbox62.AutoSize = True
        Me.checkbox62.Location = New System.Drawing.Point(286, 190)
        Me.checkbox62.Name = "checkbox62"
        Me.checkbox62.TabIndex = 62
        Me.checkbox62.Tag = "62"
        Me.checkbox62.Text = "halbverminderter Septakkord 2. Umkehrung"
        Me.checkbox62.UseVisualStyleBackColor = True
        '
        'checkbox63
        '
        Me.checkbox63.AutoSize = True
        Me.checkbox63.Location = New System.Drawing.Point(286, 213)
        Me.checkbox63.Name = "checkbox63"
        Me.checkbox63.TabIndex = 63
        Me.checkbox63.Tag = "63"
        Me.checkbox63.Text = "halbverminderter Septakkord 3. Umkehrung"
        Me.checkbox63.UseVisualStyleBackColor = True
        '
        'checkbox64
        '
        Me.checkbox64.AutoSize = True
        Me.checkbox64.Location = New System.Drawing.Point(6, 6)
        Me.checkbox64.Name = "checkbox64"
        Me.checkbox64.TabIndex = 64
        Me.checkbox64.Tag = "64"
        Me.checkbox64.Text = "verminderter Septakkord Grundstellung"
        Me.checkbox64.UseVisualStyleBackColor = True
        '
        'checkbox65
        '
        Me.checkbox65.AutoSize = True
        Me.checkbox65.Location = New System.Drawing.Point(6, 29)
        Me.checkbox65.Name = "checkbox65"
        Me.checkbox65.TabIndex = 65
        Me.checkbox65.Tag = "65"
        Me.checkbox65.Text = "Dursextakkord Grundstellung"
        Me.checkbox65.UseVisualStyleBackColor = True
        '
        'checkbox66
        '
        Me.checkbox66.AutoSize = True
        Me.checkbox66.Location = New System.Drawing.Point(6, 52)
        Me.checkbox66.Name = "checkbox66"
        Me.checkbox66.TabIndex = 66
        Me.checkbox66.Tag = "66"
        Me.checkbox66.Text = "Dursextakkord 1. Umkehrung"
        Me.checkbox66.UseVisualStyleBackColor = True
        '
        'checkbox67
        '
        Me.checkbox67.AutoSize = True
        Me.checkbox67.Location = New System.Drawing.Point(6, 75)
        Me.checkbox67.Name = "checkbox67"
        Me.checkbox67.TabIndex = 67
        Me.checkbox67.Tag = "67"
        Me.checkbox67.Text = "Dursextakkord 2. Umkehrung"
        Me.checkbox67.UseVisualStyleBackColor = True
        '
        'checkbox68
        '
        Me.checkbox68.AutoSize = True
        Me.checkbox68.Location = New System.Drawing.Point(6, 98)
        Me.checkbox68.Name = "checkbox68"
        Me.checkbox68.TabIndex = 68
        Me.checkbox68.Tag = "68"
        Me.checkbox68.Text = "Dursextakkord 3. Umkehrung"
        Me.checkbox68.UseVisualStyleBackColor = True
        '
        'checkbox69
        '
        Me.checkbox69.AutoSize = True
        Me.checkbox69.Location = New System.Drawing.Point(6, 121)
        Me.checkbox69.Name = "checkbox69"
        Me.checkbox69.TabIndex = 69
        Me.checkbox69.Tag = "69"
        Me.checkbox69.Text = "Mollsextakkord Grundstellung"
        Me.checkbox69.UseVisualStyleBackColor = True
        '
        'checkbox70
        '
        Me.checkbox70.AutoSize = True
        Me.checkbox70.Location = New System.Drawing.Point(6, 144)
        Me.checkbox70.Name = "checkbox70"
        Me.checkbox70.TabIndex = 70
        Me.checkbox70.Tag = "70"
        Me.checkbox70.Text = "Mollsextakkord 1. Umkehrung"
        Me.checkbox70.UseVisualStyleBackColor = True
        '
        'checkbox71
        '
        Me.checkbox71.AutoSize = True
        Me.checkbox71.Location = New System.Drawing.Point(6, 167)
        Me.checkbox71.Name = "checkbox71"
        Me.checkbox71.TabIndex = 71
        Me.checkbox71.Tag = "71"
        Me.checkbox71.Text = "Mollsextakkord 2. Umkehrung"
        Me.checkbox71.UseVisualStyleBackColor = True
        '
        'checkbox72
        '
        Me.checkbox72.AutoSize = True
        Me.checkbox72.Location = New System.Drawing.Point(6, 190)
        Me.checkbox72.Name = "checkbox72"
        Me.checkbox72.TabIndex = 72
        Me.checkbox72.Tag = "72"
        Me.checkbox72.Text = "Mollsextakkord 3. Umkehrung"
        Me.checkbox72.UseVisualStyleBackColor = True
        '
        'checkbox73
        '
        Me.checkbox73.AutoSize = True
        Me.checkbox73.Location = New System.Drawing.Point(286, 6)
        Me.checkbox73.Name = "checkbox73"
        Me.checkbox73.TabIndex = 73
        Me.checkbox73.Tag = "73"
        Me.checkbox73.Text = "Septakkord mit Quartvorhalt Grundstellung"
        Me.checkbox73.UseVisualStyleBackColor = True
        '
        'checkbox74
        '
        Me.checkbox74.AutoSize = True
        Me.checkbox74.Location = New System.Drawing.Point(286, 29)
        Me.checkbox74.Name = "checkbox74"
        Me.checkbox74.TabIndex = 74
        Me.checkbox74.Tag = "74"
        Me.checkbox74.Text = "Septakkord mit Quartvorhalt 1. Umkehrung"
        Me.checkbox74.UseVisualStyleBackColor = True
        '
        'checkbox75
        '
        Me.checkbox75.AutoSize = True
        Me.checkbox75.Location = New System.Drawing.Point(286, 52)
        Me.checkbox75.Name = "checkbox75"
        Me.checkbox75.TabIndex = 75
        Me.checkbox75.Tag = "75"
        Me.checkbox75.Text = "Septakkord mit Quartvorhalt 2. Umkehrung"
        Me.checkbox75.UseVisualStyleBackColor = True
        '
        'checkbox76
        '
        Me.checkbox76.AutoSize = True
        Me.checkbox76.Location = New System.Drawing.Point(286, 75)
        Me.checkbox76.Name = "checkbox76"
        Me.checkbox76.TabIndex = 76
        Me.checkbox76.Tag = "76"
        Me.checkbox76.Text = "Septakkord mit Quartvorhalt 3. Umkehrung"
        Me.checkbox76.UseVisualStyleBackColor = True
        '
        'checkbox77
        '
        Me.checkbox77.AutoSize = True
        Me.checkbox77.Location = New System.Drawing.Point(286, 98)
        Me.checkbox77.Name = "checkbox77"
        Me.checkbox77.TabIndex = 77
        Me.checkbox77.Tag = "77"
        Me.checkbox77.Text = "kleiner übermäßiger Septakkord Grundstellung"
        Me.checkbox77.UseVisualStyleBackColor = True
        '
        'checkbox78
        '
        Me.checkbox78.AutoSize = True
        Me.checkbox78.Location = New System.Drawing.Point(286, 121)
        Me.checkbox78.Name = "checkbox78"
        Me.checkbox78.TabIndex = 78
        Me.checkbox78.Tag = "78"
        Me.checkbox78.Text = "kleiner übermäßiger Septakkord 1. Umkehrung"
        Me.checkbox78.UseVisualStyleBackColor = True
        '
        'checkbox79
        '
        Me.checkbox79.AutoSize = True
        Me.checkbox79.Location = New System.Drawing.Point(286, 144)
        Me.checkbox79.Name = "checkbox79"
        Me.checkbox79.TabIndex = 79
        Me.checkbox79.Tag = "79"
        Me.checkbox79.Text = "kleiner übermäßiger Septakkord 2. Umkehrung"
        Me.checkbox79.UseVisualStyleBackColor = True
        '
        'checkbox80
        '
        Me.checkbox80.AutoSize = True
        Me.checkbox80.Location = New System.Drawing.Point(286, 167)
        Me.checkbox80.Name = "checkbox80"
        Me.checkbox80.TabIndex = 80
        Me.checkbox80.Tag = "80"
        Me.checkbox80.Text = "kleiner übermäßiger Septakkord 3. Umkehrung"
        Me.checkbox80.UseVisualStyleBackColor = True
        '
        'NumDurchgangszahl_Vierklänge
        '
        Me.NumDurchgangszahl_Vierklänge.Location = New System.Drawing.Point(6, 6)
        Me.NumDurchgangszahl_Vierklänge.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumDurchgangszahl_Vierklänge.Name = "NumDurchgangszahl_Vierklänge"
        Me.NumDurchgangszahl_Vierklänge.Size = New System.Drawing.Size(56, 20)
        Me.NumDurchgangszahl_Vierklänge.TabIndex = 0
        Me.NumDurchgangszahl_Vierklänge.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LblDurAnzahl
        '
        Me.LblDurAnzahl.AutoSize = True
        Me.LblDurAnzahl.Location = New System.Drawing.Point(68, 10)
        Me.LblDurAnzahl.Name = "LblDurAnzahl"
        Me.LblDurAnzahl.TabIndex = 1
        Me.LblDurAnzahl.Text = "Wie viele Durchgänge? "
        '
        'lblRücksetzen
        '
        Me.lblRücksetzen.Location = New System.Drawing.Point(3, 9)
        Me.lblRücksetzen.Name = "lblRücksetzen"
        Me.lblRücksetzen.Size = New System.Drawing.Size(400, 40)
        Me.lblRücksetzen.TabIndex = 0
        Me.lblRücksetzen.Text = "Hier kannst Du die Werte des Programmes in den Ausgangszustand zurücksetzen."
        '
        'cmdVierklänge_Rücksetzen
        '
        Me.cmdVierklänge_Rücksetzen.Location = New System.Drawing.Point(142, 69)
        Me.cmdVierklänge_Rücksetzen.Name = "cmdVierklänge_Rücksetzen"
        Me.cmdVierklänge_Rücksetzen.Size = New System.Drawing.Size(75, 23)
        Me.cmdVierklänge_Rücksetzen.TabIndex = 1
        Me.cmdVierklänge_Rücksetzen.Text = "&Rücksetzen"
        Me.cmdVierklänge_Rücksetzen.UseVisualStyleBackColor = True
        '
        'cmdOptspeichern
        '
        Me.cmdOptspeichern.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.cmdOptspeichern.Location = New System.Drawing.Point(322, 345)
        Me.cmdOptspeichern.Name = "cmdOptspeichern"
        Me.cmdOptspeichern.Size = New System.Drawing.Size(75, 23)
        Me.cmdOptspeichern.TabIndex = 2
        Me.cmdOptspeichern.Text = "Speichern"
        Me.cmdOptspeichern.UseVisualStyleBackColor = True
        '
        'Vierklänge_singen_Optionen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 380)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.cmdOptspeichern)
        Me.Name = "Vierklänge_singen_Optionen"
        Me.Text = "Optionen Vierklänge singen"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPageDurchgänge.ResumeLayout(False)
        Me.TabPageDurchgänge.PerformLayout()
        Me.TabPageRücksetzen.ResumeLayout(False)
        Me.TabPageRücksetzen.PerformLayout()
        CType(Me.NumDurchgangszahl_Vierklänge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPageDurchgänge As System.Windows.Forms.TabPage
    Friend WithEvents TabPageRücksetzen As System.Windows.Forms.TabPage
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
    Friend WithEvents checkbox39 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox40 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox41 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox42 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox43 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox44 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox45 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox46 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox47 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox48 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox49 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox50 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox51 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox52 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox53 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox54 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox55 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox56 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox57 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox58 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox59 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox60 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox61 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox62 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox63 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox64 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox65 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox66 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox67 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox68 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox69 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox70 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox71 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox72 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox73 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox74 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox75 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox76 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox77 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox78 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox79 As System.Windows.Forms.CheckBox
    Friend WithEvents checkbox80 As System.Windows.Forms.CheckBox
    Friend WithEvents LblDurAnzahl As System.Windows.Forms.Label
    Friend WithEvents lblRücksetzen As System.Windows.Forms.Label
    Friend WithEvents cmdVierklänge_Rücksetzen As System.Windows.Forms.Button
    Friend WithEvents cmdOptspeichern As System.Windows.Forms.Button
End Class
