<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dreiklänge_singen_Optionen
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
        Me.TabDreiklängeoptionen = New System.Windows.Forms.TabControl()
        Me.TabDreiklängeGeschlecht = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Checkbox_Dur_GS_auf = New System.Windows.Forms.CheckBox()
        Me.Checkbox_Moll_GS_auf = New System.Windows.Forms.CheckBox()
        Me.Checkbox_ver_GS_auf = New System.Windows.Forms.CheckBox()
        Me.Checkbox_über_Auf = New System.Windows.Forms.CheckBox()
        Me.Checkbox_Dur_1UK_auf = New System.Windows.Forms.CheckBox()
        Me.Checkbox_Moll_1UK_auf = New System.Windows.Forms.CheckBox()
        Me.Checkbox_ver_1UK_auf = New System.Windows.Forms.CheckBox()
        Me.Checkbox_Dur_2UK_auf = New System.Windows.Forms.CheckBox()
        Me.Checkbox_Moll_2UK_auf = New System.Windows.Forms.CheckBox()
        Me.Checkbox_ver_2UK_auf = New System.Windows.Forms.CheckBox()
        Me.Checkbox_Dur_GS_ab = New System.Windows.Forms.CheckBox()
        Me.Checkbox_Moll_GS_ab = New System.Windows.Forms.CheckBox()
        Me.Checkbox_ver_GS_ab = New System.Windows.Forms.CheckBox()
        Me.Checkbox_über_ab = New System.Windows.Forms.CheckBox()
        Me.Checkbox_Dur_1UK_ab = New System.Windows.Forms.CheckBox()
        Me.Checkbox_Moll_1UK_ab = New System.Windows.Forms.CheckBox()
        Me.Checkbox_ver_1UK_ab = New System.Windows.Forms.CheckBox()
        Me.Checkbox_Dur_2UK_ab = New System.Windows.Forms.CheckBox()
        Me.Checkbox_Moll_2UK_ab = New System.Windows.Forms.CheckBox()
        Me.Checkbox_ver_2UK_ab = New System.Windows.Forms.CheckBox()
        Me.TabPageDurchgänge = New System.Windows.Forms.TabPage()
        Me.LblDurAnzahl = New System.Windows.Forms.Label()
        Me.NumDurchgangszahl_Dreiklänge = New System.Windows.Forms.NumericUpDown()
        Me.TabPageRücksetzen = New System.Windows.Forms.TabPage()
        Me.cmdDreiklänge_Rücksetzen = New System.Windows.Forms.Button()
        Me.lblRücksetzen = New System.Windows.Forms.Label()
        Me.cmdOptspeichern = New System.Windows.Forms.Button()
        Me.TabDreiklängeoptionen.SuspendLayout()
        Me.TabDreiklängeGeschlecht.SuspendLayout()
        Me.TabPageDurchgänge.SuspendLayout()
        CType(Me.NumDurchgangszahl_Dreiklänge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRücksetzen.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabDreiklängeoptionen
        '
        Me.TabDreiklängeoptionen.Controls.Add(Me.TabDreiklängeGeschlecht)
        Me.TabDreiklängeoptionen.Controls.Add(Me.TabPageDurchgänge)
        Me.TabDreiklängeoptionen.Controls.Add(Me.TabPageRücksetzen)
        Me.TabDreiklängeoptionen.Location = New System.Drawing.Point(0, 0)
        Me.TabDreiklängeoptionen.Name = "TabDreiklängeoptionen"
        Me.TabDreiklängeoptionen.SelectedIndex = 0
        Me.TabDreiklängeoptionen.Size = New System.Drawing.Size(366, 291)
        Me.TabDreiklängeoptionen.TabIndex = 1
        '
        'TabDreiklängeGeschlecht
        '
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Label1)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Label2)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_Dur_GS_auf)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_Moll_GS_auf)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_ver_GS_auf)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_über_Auf)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_Dur_1UK_auf)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_Moll_1UK_auf)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_ver_1UK_auf)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_Dur_2UK_auf)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_Moll_2UK_auf)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_ver_2UK_auf)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_Dur_GS_ab)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_Moll_GS_ab)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_ver_GS_ab)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_über_ab)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_Dur_1UK_ab)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_Moll_1UK_ab)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_ver_1UK_ab)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_Dur_2UK_ab)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_Moll_2UK_ab)
        Me.TabDreiklängeGeschlecht.Controls.Add(Me.Checkbox_ver_2UK_ab)
        Me.TabDreiklängeGeschlecht.Location = New System.Drawing.Point(4, 22)
        Me.TabDreiklängeGeschlecht.Name = "TabDreiklängeGeschlecht"
        Me.TabDreiklängeGeschlecht.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDreiklängeGeschlecht.Size = New System.Drawing.Size(358, 265)
        Me.TabDreiklängeGeschlecht.TabIndex = 0
        Me.TabDreiklängeGeschlecht.Text = "Dreiklänge abwählen"
        Me.TabDreiklängeGeschlecht.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 16)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Aufwärts"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(175, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 16)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Abwärts"
        '
        'Checkbox_Dur_GS_auf
        '
        Me.Checkbox_Dur_GS_auf.AutoSize = True
        Me.Checkbox_Dur_GS_auf.Location = New System.Drawing.Point(17, 22)
        Me.Checkbox_Dur_GS_auf.Name = "Checkbox_Dur_GS_auf"
        Me.Checkbox_Dur_GS_auf.Size = New System.Drawing.Size(154, 17)
        Me.Checkbox_Dur_GS_auf.TabIndex = 27
        Me.Checkbox_Dur_GS_auf.Tag = 1
        Me.Checkbox_Dur_GS_auf.Text = "Durdreiklang Grundstellung"
        Me.Checkbox_Dur_GS_auf.UseVisualStyleBackColor = True
        '
        'Checkbox_Moll_GS_auf
        '
        Me.Checkbox_Moll_GS_auf.AutoSize = True
        Me.Checkbox_Moll_GS_auf.Location = New System.Drawing.Point(17, 46)
        Me.Checkbox_Moll_GS_auf.Name = "Checkbox_Moll_GS_auf"
        Me.Checkbox_Moll_GS_auf.Size = New System.Drawing.Size(156, 17)
        Me.Checkbox_Moll_GS_auf.TabIndex = 28
        Me.Checkbox_Moll_GS_auf.Tag = 2
        Me.Checkbox_Moll_GS_auf.Text = "Molldreiklang Grundstellung"
        Me.Checkbox_Moll_GS_auf.UseVisualStyleBackColor = True
        '
        'Checkbox_ver_GS_auf
        '
        Me.Checkbox_ver_GS_auf.AutoSize = True
        Me.Checkbox_ver_GS_auf.Location = New System.Drawing.Point(17, 70)
        Me.Checkbox_ver_GS_auf.Name = "Checkbox_ver_GS_auf"
        Me.Checkbox_ver_GS_auf.Size = New System.Drawing.Size(153, 17)
        Me.Checkbox_ver_GS_auf.TabIndex = 29
        Me.Checkbox_ver_GS_auf.Tag = 3
        Me.Checkbox_ver_GS_auf.Text = "Verminderter Grundstellung"
        Me.Checkbox_ver_GS_auf.UseVisualStyleBackColor = True
        '
        'Checkbox_über_Auf
        '
        Me.Checkbox_über_Auf.AutoSize = True
        Me.Checkbox_über_Auf.Location = New System.Drawing.Point(17, 94)
        Me.Checkbox_über_Auf.Name = "Checkbox_über_Auf"
        Me.Checkbox_über_Auf.Size = New System.Drawing.Size(134, 17)
        Me.Checkbox_über_Auf.TabIndex = 30
        Me.Checkbox_über_Auf.Tag = 4
        Me.Checkbox_über_Auf.Text = "Übermäßiger Dreiklang"
        Me.Checkbox_über_Auf.UseVisualStyleBackColor = True
        '
        'Checkbox_Dur_1UK_auf
        '
        Me.Checkbox_Dur_1UK_auf.AutoSize = True
        Me.Checkbox_Dur_1UK_auf.Location = New System.Drawing.Point(17, 118)
        Me.Checkbox_Dur_1UK_auf.Name = "Checkbox_Dur_1UK_auf"
        Me.Checkbox_Dur_1UK_auf.Size = New System.Drawing.Size(156, 17)
        Me.Checkbox_Dur_1UK_auf.TabIndex = 31
        Me.Checkbox_Dur_1UK_auf.Tag = 5
        Me.Checkbox_Dur_1UK_auf.Text = "Durdreiklang 1. Umkehrung"
        Me.Checkbox_Dur_1UK_auf.UseVisualStyleBackColor = True
        '
        'Checkbox_Moll_1UK_auf
        '
        Me.Checkbox_Moll_1UK_auf.AutoSize = True
        Me.Checkbox_Moll_1UK_auf.Location = New System.Drawing.Point(17, 142)
        Me.Checkbox_Moll_1UK_auf.Name = "Checkbox_Moll_1UK_auf"
        Me.Checkbox_Moll_1UK_auf.Size = New System.Drawing.Size(158, 17)
        Me.Checkbox_Moll_1UK_auf.TabIndex = 32
        Me.Checkbox_Moll_1UK_auf.Tag = 6
        Me.Checkbox_Moll_1UK_auf.Text = "Molldreiklang 1. Umkehrung"
        Me.Checkbox_Moll_1UK_auf.UseVisualStyleBackColor = True
        '
        'Checkbox_ver_1UK_auf
        '
        Me.Checkbox_ver_1UK_auf.AutoSize = True
        Me.Checkbox_ver_1UK_auf.Location = New System.Drawing.Point(17, 166)
        Me.Checkbox_ver_1UK_auf.Name = "Checkbox_ver_1UK_auf"
        Me.Checkbox_ver_1UK_auf.Size = New System.Drawing.Size(155, 17)
        Me.Checkbox_ver_1UK_auf.TabIndex = 33
        Me.Checkbox_ver_1UK_auf.Tag = 7
        Me.Checkbox_ver_1UK_auf.Text = "Verminderter 1. Umkehrung"
        Me.Checkbox_ver_1UK_auf.UseVisualStyleBackColor = True
        '
        'Checkbox_Dur_2UK_auf
        '
        Me.Checkbox_Dur_2UK_auf.AutoSize = True
        Me.Checkbox_Dur_2UK_auf.Location = New System.Drawing.Point(17, 190)
        Me.Checkbox_Dur_2UK_auf.Name = "Checkbox_Dur_2UK_auf"
        Me.Checkbox_Dur_2UK_auf.Size = New System.Drawing.Size(156, 17)
        Me.Checkbox_Dur_2UK_auf.TabIndex = 34
        Me.Checkbox_Dur_2UK_auf.Tag = 8
        Me.Checkbox_Dur_2UK_auf.Text = "Durdreiklang 2. Umkehrung"
        Me.Checkbox_Dur_2UK_auf.UseVisualStyleBackColor = True
        '
        'Checkbox_Moll_2UK_auf
        '
        Me.Checkbox_Moll_2UK_auf.AutoSize = True
        Me.Checkbox_Moll_2UK_auf.Location = New System.Drawing.Point(17, 214)
        Me.Checkbox_Moll_2UK_auf.Name = "Checkbox_Moll_2UK_auf"
        Me.Checkbox_Moll_2UK_auf.Size = New System.Drawing.Size(158, 17)
        Me.Checkbox_Moll_2UK_auf.TabIndex = 35
        Me.Checkbox_Moll_2UK_auf.Tag = 9
        Me.Checkbox_Moll_2UK_auf.Text = "Molldreiklang 2. Umkehrung"
        Me.Checkbox_Moll_2UK_auf.UseVisualStyleBackColor = True
        '
        'Checkbox_ver_2UK_auf
        '
        Me.Checkbox_ver_2UK_auf.AutoSize = True
        Me.Checkbox_ver_2UK_auf.Location = New System.Drawing.Point(17, 238)
        Me.Checkbox_ver_2UK_auf.Name = "Checkbox_ver_2UK_auf"
        Me.Checkbox_ver_2UK_auf.Size = New System.Drawing.Size(155, 17)
        Me.Checkbox_ver_2UK_auf.TabIndex = 36
        Me.Checkbox_ver_2UK_auf.Tag = 10
        Me.Checkbox_ver_2UK_auf.Text = "Verminderter 2. Umkehrung"
        Me.Checkbox_ver_2UK_auf.UseVisualStyleBackColor = True
        '
        'Checkbox_Dur_GS_ab
        '
        Me.Checkbox_Dur_GS_ab.AutoSize = True
        Me.Checkbox_Dur_GS_ab.Location = New System.Drawing.Point(190, 22)
        Me.Checkbox_Dur_GS_ab.Name = "Checkbox_Dur_GS_ab"
        Me.Checkbox_Dur_GS_ab.Size = New System.Drawing.Size(154, 17)
        Me.Checkbox_Dur_GS_ab.TabIndex = 37
        Me.Checkbox_Dur_GS_ab.Tag = 11
        Me.Checkbox_Dur_GS_ab.Text = "Durdreiklang Grundstellung"
        Me.Checkbox_Dur_GS_ab.UseVisualStyleBackColor = True
        '
        'Checkbox_Moll_GS_ab
        '
        Me.Checkbox_Moll_GS_ab.AutoSize = True
        Me.Checkbox_Moll_GS_ab.Location = New System.Drawing.Point(190, 46)
        Me.Checkbox_Moll_GS_ab.Name = "Checkbox_Moll_GS_ab"
        Me.Checkbox_Moll_GS_ab.Size = New System.Drawing.Size(156, 17)
        Me.Checkbox_Moll_GS_ab.TabIndex = 38
        Me.Checkbox_Moll_GS_ab.Tag = 12
        Me.Checkbox_Moll_GS_ab.Text = "Molldreiklang Grundstellung"
        Me.Checkbox_Moll_GS_ab.UseVisualStyleBackColor = True
        '
        'Checkbox_ver_GS_ab
        '
        Me.Checkbox_ver_GS_ab.AutoSize = True
        Me.Checkbox_ver_GS_ab.Location = New System.Drawing.Point(190, 70)
        Me.Checkbox_ver_GS_ab.Name = "Checkbox_ver_GS_ab"
        Me.Checkbox_ver_GS_ab.Size = New System.Drawing.Size(153, 17)
        Me.Checkbox_ver_GS_ab.TabIndex = 39
        Me.Checkbox_ver_GS_ab.Tag = 13
        Me.Checkbox_ver_GS_ab.Text = "Verminderter Grundstellung"
        Me.Checkbox_ver_GS_ab.UseVisualStyleBackColor = True
        '
        'Checkbox_über_ab
        '
        Me.Checkbox_über_ab.AutoSize = True
        Me.Checkbox_über_ab.Location = New System.Drawing.Point(190, 94)
        Me.Checkbox_über_ab.Name = "Checkbox_über_ab"
        Me.Checkbox_über_ab.Size = New System.Drawing.Size(134, 17)
        Me.Checkbox_über_ab.TabIndex = 40
        Me.Checkbox_über_ab.Tag = 14
        Me.Checkbox_über_ab.Text = "Übermäßiger Dreiklang"
        Me.Checkbox_über_ab.UseVisualStyleBackColor = True
        '
        'Checkbox_Dur_1UK_ab
        '
        Me.Checkbox_Dur_1UK_ab.AutoSize = True
        Me.Checkbox_Dur_1UK_ab.Location = New System.Drawing.Point(190, 118)
        Me.Checkbox_Dur_1UK_ab.Name = "Checkbox_Dur_1UK_ab"
        Me.Checkbox_Dur_1UK_ab.Size = New System.Drawing.Size(156, 17)
        Me.Checkbox_Dur_1UK_ab.TabIndex = 41
        Me.Checkbox_Dur_1UK_ab.Tag = 15
        Me.Checkbox_Dur_1UK_ab.Text = "Durdreiklang 1. Umkehrung"
        Me.Checkbox_Dur_1UK_ab.UseVisualStyleBackColor = True
        '
        'Checkbox_Moll_1UK_ab
        '
        Me.Checkbox_Moll_1UK_ab.AutoSize = True
        Me.Checkbox_Moll_1UK_ab.Location = New System.Drawing.Point(190, 142)
        Me.Checkbox_Moll_1UK_ab.Name = "Checkbox_Moll_1UK_ab"
        Me.Checkbox_Moll_1UK_ab.Size = New System.Drawing.Size(158, 17)
        Me.Checkbox_Moll_1UK_ab.TabIndex = 42
        Me.Checkbox_Moll_1UK_ab.Tag = 16
        Me.Checkbox_Moll_1UK_ab.Text = "Molldreiklang 1. Umkehrung"
        Me.Checkbox_Moll_1UK_ab.UseVisualStyleBackColor = True
        '
        'Checkbox_ver_1UK_ab
        '
        Me.Checkbox_ver_1UK_ab.AutoSize = True
        Me.Checkbox_ver_1UK_ab.Location = New System.Drawing.Point(190, 166)
        Me.Checkbox_ver_1UK_ab.Name = "Checkbox_ver_1UK_ab"
        Me.Checkbox_ver_1UK_ab.Size = New System.Drawing.Size(155, 17)
        Me.Checkbox_ver_1UK_ab.TabIndex = 43
        Me.Checkbox_ver_1UK_ab.Tag = 17
        Me.Checkbox_ver_1UK_ab.Text = "Verminderter 1. Umkehrung"
        Me.Checkbox_ver_1UK_ab.UseVisualStyleBackColor = True
        '
        'Checkbox_Dur_2UK_ab
        '
        Me.Checkbox_Dur_2UK_ab.AutoSize = True
        Me.Checkbox_Dur_2UK_ab.Location = New System.Drawing.Point(190, 190)
        Me.Checkbox_Dur_2UK_ab.Name = "Checkbox_Dur_2UK_ab"
        Me.Checkbox_Dur_2UK_ab.Size = New System.Drawing.Size(156, 17)
        Me.Checkbox_Dur_2UK_ab.TabIndex = 44
        Me.Checkbox_Dur_2UK_ab.Tag = 18
        Me.Checkbox_Dur_2UK_ab.Text = "Durdreiklang 2. Umkehrung"
        Me.Checkbox_Dur_2UK_ab.UseVisualStyleBackColor = True
        '
        'Checkbox_Moll_2UK_ab
        '
        Me.Checkbox_Moll_2UK_ab.AutoSize = True
        Me.Checkbox_Moll_2UK_ab.Location = New System.Drawing.Point(190, 214)
        Me.Checkbox_Moll_2UK_ab.Name = "Checkbox_Moll_2UK_ab"
        Me.Checkbox_Moll_2UK_ab.Size = New System.Drawing.Size(158, 17)
        Me.Checkbox_Moll_2UK_ab.TabIndex = 45
        Me.Checkbox_Moll_2UK_ab.Tag = 19
        Me.Checkbox_Moll_2UK_ab.Text = "Molldreiklang 2. Umkehrung"
        Me.Checkbox_Moll_2UK_ab.UseVisualStyleBackColor = True
        '
        'Checkbox_ver_2UK_ab
        '
        Me.Checkbox_ver_2UK_ab.AutoSize = True
        Me.Checkbox_ver_2UK_ab.Location = New System.Drawing.Point(190, 238)
        Me.Checkbox_ver_2UK_ab.Name = "Checkbox_ver_2UK_ab"
        Me.Checkbox_ver_2UK_ab.Size = New System.Drawing.Size(155, 17)
        Me.Checkbox_ver_2UK_ab.TabIndex = 46
        Me.Checkbox_ver_2UK_ab.Tag = 20
        Me.Checkbox_ver_2UK_ab.Text = "Verminderter 2. Umkehrung"
        Me.Checkbox_ver_2UK_ab.UseVisualStyleBackColor = True
        '
        'TabPageDurchgänge
        '
        Me.TabPageDurchgänge.Controls.Add(Me.LblDurAnzahl)
        Me.TabPageDurchgänge.Controls.Add(Me.NumDurchgangszahl_Dreiklänge)
        Me.TabPageDurchgänge.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDurchgänge.Name = "TabPageDurchgänge"
        Me.TabPageDurchgänge.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDurchgänge.Size = New System.Drawing.Size(358, 265)
        Me.TabPageDurchgänge.TabIndex = 1
        Me.TabPageDurchgänge.Text = "Anzahl der Duchgänge"
        Me.TabPageDurchgänge.UseVisualStyleBackColor = True
        '
        'LblDurAnzahl
        '
        Me.LblDurAnzahl.AutoSize = True
        Me.LblDurAnzahl.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurAnzahl.Location = New System.Drawing.Point(68, 10)
        Me.LblDurAnzahl.Name = "LblDurAnzahl"
        Me.LblDurAnzahl.Size = New System.Drawing.Size(121, 16)
        Me.LblDurAnzahl.TabIndex = 3
        Me.LblDurAnzahl.Text = "Wie viele Durchgänge? "
        '
        'NumDurchgangszahl_Dreiklänge
        '
        Me.NumDurchgangszahl_Dreiklänge.Location = New System.Drawing.Point(6, 6)
        Me.NumDurchgangszahl_Dreiklänge.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumDurchgangszahl_Dreiklänge.Name = "NumDurchgangszahl_Dreiklänge"
        Me.NumDurchgangszahl_Dreiklänge.Size = New System.Drawing.Size(56, 20)
        Me.NumDurchgangszahl_Dreiklänge.TabIndex = 1
        Me.NumDurchgangszahl_Dreiklänge.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPageRücksetzen
        '
        Me.TabPageRücksetzen.Controls.Add(Me.cmdDreiklänge_Rücksetzen)
        Me.TabPageRücksetzen.Controls.Add(Me.lblRücksetzen)
        Me.TabPageRücksetzen.Location = New System.Drawing.Point(4, 22)
        Me.TabPageRücksetzen.Name = "TabPageRücksetzen"
        Me.TabPageRücksetzen.Size = New System.Drawing.Size(358, 265)
        Me.TabPageRücksetzen.TabIndex = 2
        Me.TabPageRücksetzen.Text = "Rücksetzen"
        Me.TabPageRücksetzen.UseVisualStyleBackColor = True
        '
        'cmdDreiklänge_Rücksetzen
        '
        Me.cmdDreiklänge_Rücksetzen.Location = New System.Drawing.Point(142, 69)
        Me.cmdDreiklänge_Rücksetzen.Name = "cmdDreiklänge_Rücksetzen"
        Me.cmdDreiklänge_Rücksetzen.Size = New System.Drawing.Size(75, 23)
        Me.cmdDreiklänge_Rücksetzen.TabIndex = 1
        Me.cmdDreiklänge_Rücksetzen.Text = "&Rücksetzen"
        Me.cmdDreiklänge_Rücksetzen.UseVisualStyleBackColor = True
        '
        'lblRücksetzen
        '
        Me.lblRücksetzen.Location = New System.Drawing.Point(3, 9)
        Me.lblRücksetzen.Name = "lblRücksetzen"
        Me.lblRücksetzen.Size = New System.Drawing.Size(352, 34)
        Me.lblRücksetzen.TabIndex = 0
        Me.lblRücksetzen.Text = "Hier kannst Du die Werte des Programmes in den Ausgangszustand zurücksetzen."
        '
        'cmdOptspeichern
        '
        Me.cmdOptspeichern.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.cmdOptspeichern.Location = New System.Drawing.Point(146, 297)
        Me.cmdOptspeichern.Name = "cmdOptspeichern"
        Me.cmdOptspeichern.Size = New System.Drawing.Size(75, 23)
        Me.cmdOptspeichern.TabIndex = 73
        Me.cmdOptspeichern.Text = "Speichern"
        Me.cmdOptspeichern.UseVisualStyleBackColor = True
        '
        'Dreiklänge_singen_Optionen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(365, 328)
        Me.Controls.Add(Me.cmdOptspeichern)
        Me.Controls.Add(Me.TabDreiklängeoptionen)
        Me.MaximumSize = New System.Drawing.Size(381, 366)
        Me.MinimumSize = New System.Drawing.Size(381, 366)
        Me.Name = "Dreiklänge_singen_Optionen"
        Me.Text = "Optionen Dreiklänge singen"
        Me.TabDreiklängeoptionen.ResumeLayout(False)
        Me.TabDreiklängeGeschlecht.ResumeLayout(False)
        Me.TabDreiklängeGeschlecht.PerformLayout()
        Me.TabPageDurchgänge.ResumeLayout(False)
        Me.TabPageDurchgänge.PerformLayout()
        CType(Me.NumDurchgangszahl_Dreiklänge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageRücksetzen.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabDreiklängeoptionen As System.Windows.Forms.TabControl
    Friend WithEvents TabDreiklängeGeschlecht As System.Windows.Forms.TabPage
    Friend WithEvents TabPageDurchgänge As System.Windows.Forms.TabPage
    Friend WithEvents LblDurAnzahl As System.Windows.Forms.Label
    Friend WithEvents NumDurchgangszahl_Dreiklänge As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPageRücksetzen As System.Windows.Forms.TabPage
    Friend WithEvents cmdDreiklänge_Rücksetzen As System.Windows.Forms.Button
    Friend WithEvents lblRücksetzen As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Checkbox_Dur_GS_auf As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_Moll_GS_auf As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_ver_GS_auf As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_über_Auf As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_Dur_1UK_auf As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_Moll_1UK_auf As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_ver_1UK_auf As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_Dur_2UK_auf As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_Moll_2UK_auf As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_ver_2UK_auf As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_Dur_GS_ab As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_Moll_GS_ab As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_ver_GS_ab As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_über_ab As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_Dur_1UK_ab As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_Moll_1UK_ab As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_ver_1UK_ab As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_Dur_2UK_ab As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_Moll_2UK_ab As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_ver_2UK_ab As System.Windows.Forms.CheckBox
    Friend WithEvents cmdOptspeichern As System.Windows.Forms.Button
End Class
