<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionenIntervall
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
        Me.TabIntervallwahl = New System.Windows.Forms.TabPage()
        Me.CheckBox_ksek_auf = New System.Windows.Forms.CheckBox()
        Me.CheckBox_gsek_auf = New System.Windows.Forms.CheckBox()
        Me.CheckBox_kt_auf = New System.Windows.Forms.CheckBox()
        Me.CheckBox_gt_auf = New System.Windows.Forms.CheckBox()
        Me.CheckBox_qua_auf = New System.Windows.Forms.CheckBox()
        Me.CheckBox_tri_auf = New System.Windows.Forms.CheckBox()
        Me.CheckBox_qui_auf = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ksex_auf = New System.Windows.Forms.CheckBox()
        Me.CheckBox_gsex_auf = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ksep_auf = New System.Windows.Forms.CheckBox()
        Me.CheckBox_gsep_auf = New System.Windows.Forms.CheckBox()
        Me.CheckBox_okt_auf = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ksek_ab = New System.Windows.Forms.CheckBox()
        Me.CheckBox_gsek_ab = New System.Windows.Forms.CheckBox()
        Me.CheckBox_kt_ab = New System.Windows.Forms.CheckBox()
        Me.CheckBox_gt_ab = New System.Windows.Forms.CheckBox()
        Me.CheckBox_qua_ab = New System.Windows.Forms.CheckBox()
        Me.CheckBox_tri_ab = New System.Windows.Forms.CheckBox()
        Me.CheckBox_qui_ab = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ksex_ab = New System.Windows.Forms.CheckBox()
        Me.CheckBox_gsex_ab = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ksep_ab = New System.Windows.Forms.CheckBox()
        Me.CheckBox_gsep_ab = New System.Windows.Forms.CheckBox()
        Me.CheckBox_okt_ab = New System.Windows.Forms.CheckBox()
        Me.lblMoll = New System.Windows.Forms.Label()
        Me.lblDur = New System.Windows.Forms.Label()
        Me.TabDurchgangzahl = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumDurchgangszahl = New System.Windows.Forms.NumericUpDown()
        Me.TabRücksetzenIntervalle = New System.Windows.Forms.TabPage()
        Me.cmdIntervalleRücksetzen = New System.Windows.Forms.Button()
        Me.lblRücksetzenIntervalle = New System.Windows.Forms.Label()
        Me.cmdOptspeichern = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabIntervallwahl.SuspendLayout()
        Me.TabDurchgangzahl.SuspendLayout()
        CType(Me.NumDurchgangszahl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabRücksetzenIntervalle.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabIntervallwahl)
        Me.TabControl1.Controls.Add(Me.TabDurchgangzahl)
        Me.TabControl1.Controls.Add(Me.TabRücksetzenIntervalle)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(314, 282)
        Me.TabControl1.TabIndex = 0
        '
        'TabIntervallwahl
        '
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_ksek_auf)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_gsek_auf)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_kt_auf)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_gt_auf)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_qua_auf)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_tri_auf)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_qui_auf)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_ksex_auf)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_gsex_auf)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_ksep_auf)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_gsep_auf)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_okt_auf)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_ksek_ab)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_gsek_ab)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_kt_ab)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_gt_ab)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_qua_ab)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_tri_ab)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_qui_ab)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_ksex_ab)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_gsex_ab)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_ksep_ab)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_gsep_ab)
        Me.TabIntervallwahl.Controls.Add(Me.CheckBox_okt_ab)
        Me.TabIntervallwahl.Controls.Add(Me.lblMoll)
        Me.TabIntervallwahl.Controls.Add(Me.lblDur)
        Me.TabIntervallwahl.Location = New System.Drawing.Point(4, 22)
        Me.TabIntervallwahl.Name = "TabIntervallwahl"
        Me.TabIntervallwahl.Padding = New System.Windows.Forms.Padding(3)
        Me.TabIntervallwahl.Size = New System.Drawing.Size(306, 256)
        Me.TabIntervallwahl.TabIndex = 0
        Me.TabIntervallwahl.Text = "Intervalle abwählen"
        Me.TabIntervallwahl.UseVisualStyleBackColor = True
        '
        'CheckBox_ksek_auf
        '
        Me.CheckBox_ksek_auf.AutoSize = True
        Me.CheckBox_ksek_auf.Location = New System.Drawing.Point(2, 16)
        Me.CheckBox_ksek_auf.Name = "CheckBox_ksek_auf"
        Me.CheckBox_ksek_auf.Size = New System.Drawing.Size(143, 17)
        Me.CheckBox_ksek_auf.TabIndex = 45
        Me.CheckBox_ksek_auf.Tag = 0
        Me.CheckBox_ksek_auf.Text = "kleine Sekunde aufwärts"
        Me.CheckBox_ksek_auf.UseVisualStyleBackColor = True
        '
        'CheckBox_gsek_auf
        '
        Me.CheckBox_gsek_auf.AutoSize = True
        Me.CheckBox_gsek_auf.Location = New System.Drawing.Point(2, 36)
        Me.CheckBox_gsek_auf.Name = "CheckBox_gsek_auf"
        Me.CheckBox_gsek_auf.Size = New System.Drawing.Size(142, 17)
        Me.CheckBox_gsek_auf.TabIndex = 46
        Me.CheckBox_gsek_auf.Tag = 1
        Me.CheckBox_gsek_auf.Text = "große Sekunde aufwärts"
        Me.CheckBox_gsek_auf.UseVisualStyleBackColor = True
        '
        'CheckBox_kt_auf
        '
        Me.CheckBox_kt_auf.AutoSize = True
        Me.CheckBox_kt_auf.Location = New System.Drawing.Point(2, 56)
        Me.CheckBox_kt_auf.Name = "CheckBox_kt_auf"
        Me.CheckBox_kt_auf.Size = New System.Drawing.Size(121, 17)
        Me.CheckBox_kt_auf.TabIndex = 47
        Me.CheckBox_kt_auf.Tag = 2
        Me.CheckBox_kt_auf.Text = "kleine Terz aufwärts"
        Me.CheckBox_kt_auf.UseVisualStyleBackColor = True
        '
        'CheckBox_gt_auf
        '
        Me.CheckBox_gt_auf.AutoSize = True
        Me.CheckBox_gt_auf.Location = New System.Drawing.Point(2, 76)
        Me.CheckBox_gt_auf.Name = "CheckBox_gt_auf"
        Me.CheckBox_gt_auf.Size = New System.Drawing.Size(120, 17)
        Me.CheckBox_gt_auf.TabIndex = 48
        Me.CheckBox_gt_auf.Tag = 3
        Me.CheckBox_gt_auf.Text = "große Terz aufwärts"
        Me.CheckBox_gt_auf.UseVisualStyleBackColor = True
        '
        'CheckBox_qua_auf
        '
        Me.CheckBox_qua_auf.AutoSize = True
        Me.CheckBox_qua_auf.Location = New System.Drawing.Point(2, 96)
        Me.CheckBox_qua_auf.Name = "CheckBox_qua_auf"
        Me.CheckBox_qua_auf.Size = New System.Drawing.Size(101, 17)
        Me.CheckBox_qua_auf.TabIndex = 49
        Me.CheckBox_qua_auf.Tag = 4
        Me.CheckBox_qua_auf.Text = "Quarte aufwärts"
        Me.CheckBox_qua_auf.UseVisualStyleBackColor = True
        '
        'CheckBox_tri_auf
        '
        Me.CheckBox_tri_auf.AutoSize = True
        Me.CheckBox_tri_auf.Location = New System.Drawing.Point(2, 116)
        Me.CheckBox_tri_auf.Name = "CheckBox_tri_auf"
        Me.CheckBox_tri_auf.Size = New System.Drawing.Size(107, 17)
        Me.CheckBox_tri_auf.TabIndex = 50
        Me.CheckBox_tri_auf.Tag = 5
        Me.CheckBox_tri_auf.Text = "Tritonus aufwärts"
        Me.CheckBox_tri_auf.UseVisualStyleBackColor = True
        '
        'CheckBox_qui_auf
        '
        Me.CheckBox_qui_auf.AutoSize = True
        Me.CheckBox_qui_auf.Location = New System.Drawing.Point(2, 136)
        Me.CheckBox_qui_auf.Name = "CheckBox_qui_auf"
        Me.CheckBox_qui_auf.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox_qui_auf.TabIndex = 51
        Me.CheckBox_qui_auf.Tag = 6
        Me.CheckBox_qui_auf.Text = "Quinte aufwärts"
        Me.CheckBox_qui_auf.UseVisualStyleBackColor = True
        '
        'CheckBox_ksex_auf
        '
        Me.CheckBox_ksex_auf.AutoSize = True
        Me.CheckBox_ksex_auf.Location = New System.Drawing.Point(2, 156)
        Me.CheckBox_ksex_auf.Name = "CheckBox_ksex_auf"
        Me.CheckBox_ksex_auf.Size = New System.Drawing.Size(127, 17)
        Me.CheckBox_ksex_auf.TabIndex = 52
        Me.CheckBox_ksex_auf.Tag = 7
        Me.CheckBox_ksex_auf.Text = "kleine Sexte aufwärts"
        Me.CheckBox_ksex_auf.UseVisualStyleBackColor = True
        '
        'CheckBox_gsex_auf
        '
        Me.CheckBox_gsex_auf.AutoSize = True
        Me.CheckBox_gsex_auf.Location = New System.Drawing.Point(2, 176)
        Me.CheckBox_gsex_auf.Name = "CheckBox_gsex_auf"
        Me.CheckBox_gsex_auf.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox_gsex_auf.TabIndex = 53
        Me.CheckBox_gsex_auf.Tag = 8
        Me.CheckBox_gsex_auf.Text = "große Sexte aufwärts"
        Me.CheckBox_gsex_auf.UseVisualStyleBackColor = True
        '
        'CheckBox_ksep_auf
        '
        Me.CheckBox_ksep_auf.AutoSize = True
        Me.CheckBox_ksep_auf.Location = New System.Drawing.Point(2, 196)
        Me.CheckBox_ksep_auf.Name = "CheckBox_ksep_auf"
        Me.CheckBox_ksep_auf.Size = New System.Drawing.Size(138, 17)
        Me.CheckBox_ksep_auf.TabIndex = 54
        Me.CheckBox_ksep_auf.Tag = 9
        Me.CheckBox_ksep_auf.Text = "kleine Septime aufwärts"
        Me.CheckBox_ksep_auf.UseVisualStyleBackColor = True
        '
        'CheckBox_gsep_auf
        '
        Me.CheckBox_gsep_auf.AutoSize = True
        Me.CheckBox_gsep_auf.Location = New System.Drawing.Point(2, 216)
        Me.CheckBox_gsep_auf.Name = "CheckBox_gsep_auf"
        Me.CheckBox_gsep_auf.Size = New System.Drawing.Size(137, 17)
        Me.CheckBox_gsep_auf.TabIndex = 55
        Me.CheckBox_gsep_auf.Tag = 10
        Me.CheckBox_gsep_auf.Text = "große Septime aufwärts"
        Me.CheckBox_gsep_auf.UseVisualStyleBackColor = True
        '
        'CheckBox_okt_auf
        '
        Me.CheckBox_okt_auf.AutoSize = True
        Me.CheckBox_okt_auf.Location = New System.Drawing.Point(2, 236)
        Me.CheckBox_okt_auf.Name = "CheckBox_okt_auf"
        Me.CheckBox_okt_auf.Size = New System.Drawing.Size(104, 17)
        Me.CheckBox_okt_auf.TabIndex = 56
        Me.CheckBox_okt_auf.Tag = 11
        Me.CheckBox_okt_auf.Text = "Oktave aufwärts"
        Me.CheckBox_okt_auf.UseVisualStyleBackColor = True
        '
        'CheckBox_ksek_ab
        '
        Me.CheckBox_ksek_ab.AutoSize = True
        Me.CheckBox_ksek_ab.Location = New System.Drawing.Point(167, 16)
        Me.CheckBox_ksek_ab.Name = "CheckBox_ksek_ab"
        Me.CheckBox_ksek_ab.Size = New System.Drawing.Size(140, 17)
        Me.CheckBox_ksek_ab.TabIndex = 57
        Me.CheckBox_ksek_ab.Tag = 12
        Me.CheckBox_ksek_ab.Text = "kleine Sekunde abwärts"
        Me.CheckBox_ksek_ab.UseVisualStyleBackColor = True
        '
        'CheckBox_gsek_ab
        '
        Me.CheckBox_gsek_ab.AutoSize = True
        Me.CheckBox_gsek_ab.Location = New System.Drawing.Point(167, 36)
        Me.CheckBox_gsek_ab.Name = "CheckBox_gsek_ab"
        Me.CheckBox_gsek_ab.Size = New System.Drawing.Size(139, 17)
        Me.CheckBox_gsek_ab.TabIndex = 58
        Me.CheckBox_gsek_ab.Tag = 13
        Me.CheckBox_gsek_ab.Text = "große Sekunde abwärts"
        Me.CheckBox_gsek_ab.UseVisualStyleBackColor = True
        '
        'CheckBox_kt_ab
        '
        Me.CheckBox_kt_ab.AutoSize = True
        Me.CheckBox_kt_ab.Location = New System.Drawing.Point(167, 56)
        Me.CheckBox_kt_ab.Name = "CheckBox_kt_ab"
        Me.CheckBox_kt_ab.Size = New System.Drawing.Size(118, 17)
        Me.CheckBox_kt_ab.TabIndex = 59
        Me.CheckBox_kt_ab.Tag = 14
        Me.CheckBox_kt_ab.Text = "kleine Terz abwärts"
        Me.CheckBox_kt_ab.UseVisualStyleBackColor = True
        '
        'CheckBox_gt_ab
        '
        Me.CheckBox_gt_ab.AutoSize = True
        Me.CheckBox_gt_ab.Location = New System.Drawing.Point(167, 76)
        Me.CheckBox_gt_ab.Name = "CheckBox_gt_ab"
        Me.CheckBox_gt_ab.Size = New System.Drawing.Size(117, 17)
        Me.CheckBox_gt_ab.TabIndex = 60
        Me.CheckBox_gt_ab.Tag = 15
        Me.CheckBox_gt_ab.Text = "große Terz abwärts"
        Me.CheckBox_gt_ab.UseVisualStyleBackColor = True
        '
        'CheckBox_qua_ab
        '
        Me.CheckBox_qua_ab.AutoSize = True
        Me.CheckBox_qua_ab.Location = New System.Drawing.Point(167, 96)
        Me.CheckBox_qua_ab.Name = "CheckBox_qua_ab"
        Me.CheckBox_qua_ab.Size = New System.Drawing.Size(98, 17)
        Me.CheckBox_qua_ab.TabIndex = 61
        Me.CheckBox_qua_ab.Tag = 16
        Me.CheckBox_qua_ab.Text = "Quarte abwärts"
        Me.CheckBox_qua_ab.UseVisualStyleBackColor = True
        '
        'CheckBox_tri_ab
        '
        Me.CheckBox_tri_ab.AutoSize = True
        Me.CheckBox_tri_ab.Location = New System.Drawing.Point(167, 116)
        Me.CheckBox_tri_ab.Name = "CheckBox_tri_ab"
        Me.CheckBox_tri_ab.Size = New System.Drawing.Size(104, 17)
        Me.CheckBox_tri_ab.TabIndex = 62
        Me.CheckBox_tri_ab.Tag = 17
        Me.CheckBox_tri_ab.Text = "Tritonus abwärts"
        Me.CheckBox_tri_ab.UseVisualStyleBackColor = True
        '
        'CheckBox_qui_ab
        '
        Me.CheckBox_qui_ab.AutoSize = True
        Me.CheckBox_qui_ab.Location = New System.Drawing.Point(167, 136)
        Me.CheckBox_qui_ab.Name = "CheckBox_qui_ab"
        Me.CheckBox_qui_ab.Size = New System.Drawing.Size(97, 17)
        Me.CheckBox_qui_ab.TabIndex = 63
        Me.CheckBox_qui_ab.Tag = 18
        Me.CheckBox_qui_ab.Text = "Quinte abwärts"
        Me.CheckBox_qui_ab.UseVisualStyleBackColor = True
        '
        'CheckBox_ksex_ab
        '
        Me.CheckBox_ksex_ab.AutoSize = True
        Me.CheckBox_ksex_ab.Location = New System.Drawing.Point(167, 156)
        Me.CheckBox_ksex_ab.Name = "CheckBox_ksex_ab"
        Me.CheckBox_ksex_ab.Size = New System.Drawing.Size(124, 17)
        Me.CheckBox_ksex_ab.TabIndex = 64
        Me.CheckBox_ksex_ab.Tag = 19
        Me.CheckBox_ksex_ab.Text = "kleine Sexte abwärts"
        Me.CheckBox_ksex_ab.UseVisualStyleBackColor = True
        '
        'CheckBox_gsex_ab
        '
        Me.CheckBox_gsex_ab.AutoSize = True
        Me.CheckBox_gsex_ab.Location = New System.Drawing.Point(167, 176)
        Me.CheckBox_gsex_ab.Name = "CheckBox_gsex_ab"
        Me.CheckBox_gsex_ab.Size = New System.Drawing.Size(123, 17)
        Me.CheckBox_gsex_ab.TabIndex = 65
        Me.CheckBox_gsex_ab.Tag = 20
        Me.CheckBox_gsex_ab.Text = "große Sexte abwärts"
        Me.CheckBox_gsex_ab.UseVisualStyleBackColor = True
        '
        'CheckBox_ksep_ab
        '
        Me.CheckBox_ksep_ab.AutoSize = True
        Me.CheckBox_ksep_ab.Location = New System.Drawing.Point(167, 196)
        Me.CheckBox_ksep_ab.Name = "CheckBox_ksep_ab"
        Me.CheckBox_ksep_ab.Size = New System.Drawing.Size(135, 17)
        Me.CheckBox_ksep_ab.TabIndex = 67
        Me.CheckBox_ksep_ab.Tag = 21
        Me.CheckBox_ksep_ab.Text = "kleine Septime abwärts"
        Me.CheckBox_ksep_ab.UseVisualStyleBackColor = True
        '
        'CheckBox_gsep_ab
        '
        Me.CheckBox_gsep_ab.AutoSize = True
        Me.CheckBox_gsep_ab.Location = New System.Drawing.Point(167, 216)
        Me.CheckBox_gsep_ab.Name = "CheckBox_gsep_ab"
        Me.CheckBox_gsep_ab.Size = New System.Drawing.Size(134, 17)
        Me.CheckBox_gsep_ab.TabIndex = 69
        Me.CheckBox_gsep_ab.Tag = 22
        Me.CheckBox_gsep_ab.Text = "große Septime abwärts"
        Me.CheckBox_gsep_ab.UseVisualStyleBackColor = True
        '
        'CheckBox_okt_ab
        '
        Me.CheckBox_okt_ab.AutoSize = True
        Me.CheckBox_okt_ab.Location = New System.Drawing.Point(167, 236)
        Me.CheckBox_okt_ab.Name = "CheckBox_okt_ab"
        Me.CheckBox_okt_ab.Size = New System.Drawing.Size(101, 17)
        Me.CheckBox_okt_ab.TabIndex = 70
        Me.CheckBox_okt_ab.Tag = 23
        Me.CheckBox_okt_ab.Text = "Oktave abwärts"
        Me.CheckBox_okt_ab.UseVisualStyleBackColor = True
        '
        'lblMoll
        '
        Me.lblMoll.AutoSize = True
        Me.lblMoll.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoll.Location = New System.Drawing.Point(164, 0)
        Me.lblMoll.Name = "lblMoll"
        Me.lblMoll.Size = New System.Drawing.Size(45, 16)
        Me.lblMoll.TabIndex = 66
        Me.lblMoll.Text = "abwärts"
        '
        'lblDur
        '
        Me.lblDur.AutoSize = True
        Me.lblDur.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDur.Location = New System.Drawing.Point(-1, 0)
        Me.lblDur.Name = "lblDur"
        Me.lblDur.Size = New System.Drawing.Size(47, 16)
        Me.lblDur.TabIndex = 68
        Me.lblDur.Text = "aufwärts"
        '
        'TabDurchgangzahl
        '
        Me.TabDurchgangzahl.Controls.Add(Me.Label1)
        Me.TabDurchgangzahl.Controls.Add(Me.NumDurchgangszahl)
        Me.TabDurchgangzahl.Location = New System.Drawing.Point(4, 22)
        Me.TabDurchgangzahl.Name = "TabDurchgangzahl"
        Me.TabDurchgangzahl.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDurchgangzahl.Size = New System.Drawing.Size(306, 256)
        Me.TabDurchgangzahl.TabIndex = 1
        Me.TabDurchgangzahl.Text = "Durchgänge"
        Me.TabDurchgangzahl.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(70, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Wie viele Durchgänge?"
        '
        'NumDurchgangszahl
        '
        Me.NumDurchgangszahl.Location = New System.Drawing.Point(8, 8)
        Me.NumDurchgangszahl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumDurchgangszahl.Name = "NumDurchgangszahl"
        Me.NumDurchgangszahl.Size = New System.Drawing.Size(56, 20)
        Me.NumDurchgangszahl.TabIndex = 0
        Me.NumDurchgangszahl.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabRücksetzenIntervalle
        '
        Me.TabRücksetzenIntervalle.Controls.Add(Me.cmdIntervalleRücksetzen)
        Me.TabRücksetzenIntervalle.Controls.Add(Me.lblRücksetzenIntervalle)
        Me.TabRücksetzenIntervalle.Location = New System.Drawing.Point(4, 22)
        Me.TabRücksetzenIntervalle.Name = "TabRücksetzenIntervalle"
        Me.TabRücksetzenIntervalle.Size = New System.Drawing.Size(306, 256)
        Me.TabRücksetzenIntervalle.TabIndex = 2
        Me.TabRücksetzenIntervalle.Text = "Rücksetzen"
        Me.TabRücksetzenIntervalle.UseVisualStyleBackColor = True
        '
        'cmdIntervalleRücksetzen
        '
        Me.cmdIntervalleRücksetzen.Location = New System.Drawing.Point(110, 69)
        Me.cmdIntervalleRücksetzen.Name = "cmdIntervalleRücksetzen"
        Me.cmdIntervalleRücksetzen.Size = New System.Drawing.Size(75, 23)
        Me.cmdIntervalleRücksetzen.TabIndex = 2
        Me.cmdIntervalleRücksetzen.Text = "&Rücksetzen"
        Me.cmdIntervalleRücksetzen.UseVisualStyleBackColor = True
        '
        'lblRücksetzenIntervalle
        '
        Me.lblRücksetzenIntervalle.Location = New System.Drawing.Point(3, 9)
        Me.lblRücksetzenIntervalle.Name = "lblRücksetzenIntervalle"
        Me.lblRücksetzenIntervalle.Size = New System.Drawing.Size(312, 34)
        Me.lblRücksetzenIntervalle.TabIndex = 1
        Me.lblRücksetzenIntervalle.Text = "Hier kannst Du die Werte des Programmes in den Ausgangszu- stand zurücksetzen."
        '
        'cmdOptspeichern
        '
        Me.cmdOptspeichern.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.cmdOptspeichern.Location = New System.Drawing.Point(106, 288)
        Me.cmdOptspeichern.Name = "cmdOptspeichern"
        Me.cmdOptspeichern.Size = New System.Drawing.Size(75, 23)
        Me.cmdOptspeichern.TabIndex = 72
        Me.cmdOptspeichern.Text = "&Speichern"
        Me.cmdOptspeichern.UseVisualStyleBackColor = True
        '
        'OptionenIntervall
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(313, 320)
        Me.Controls.Add(Me.cmdOptspeichern)
        Me.Controls.Add(Me.TabControl1)
        Me.MaximumSize = New System.Drawing.Size(329, 358)
        Me.MinimumSize = New System.Drawing.Size(329, 358)
        Me.Name = "OptionenIntervall"
        Me.Text = "Optionen Intervall"
        Me.TabControl1.ResumeLayout(False)
        Me.TabIntervallwahl.ResumeLayout(False)
        Me.TabIntervallwahl.PerformLayout()
        Me.TabDurchgangzahl.ResumeLayout(False)
        Me.TabDurchgangzahl.PerformLayout()
        CType(Me.NumDurchgangszahl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabRücksetzenIntervalle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabIntervallwahl As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox_ksek_auf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_gsek_auf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_kt_auf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_gt_auf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_qua_auf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_tri_auf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_qui_auf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ksex_auf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_gsex_auf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ksep_auf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_gsep_auf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_okt_auf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ksek_ab As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_gsek_ab As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_kt_ab As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_gt_ab As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_qua_ab As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_tri_ab As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_qui_ab As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ksex_ab As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_gsex_ab As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_ksep_ab As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_gsep_ab As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_okt_ab As System.Windows.Forms.CheckBox
    Friend WithEvents lblMoll As System.Windows.Forms.Label
    Friend WithEvents lblDur As System.Windows.Forms.Label
    Friend WithEvents TabDurchgangzahl As System.Windows.Forms.TabPage
    Friend WithEvents NumDurchgangszahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdOptspeichern As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabRücksetzenIntervalle As System.Windows.Forms.TabPage
    Friend WithEvents lblRücksetzenIntervalle As System.Windows.Forms.Label
    Friend WithEvents cmdIntervalleRücksetzen As System.Windows.Forms.Button
End Class
