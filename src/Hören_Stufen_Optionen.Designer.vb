<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hören_Stufen_Optionen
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
        Me.CheckBoxd1 = New System.Windows.Forms.CheckBox()
        Me.TabStufenoptionen = New System.Windows.Forms.TabControl()
        Me.TabOptionenGeschlecht = New System.Windows.Forms.TabPage()
        Me.CheckBoxd2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxd2ha = New System.Windows.Forms.CheckBox()
        Me.CheckBoxd3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxd4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxd4ha = New System.Windows.Forms.CheckBox()
        Me.CheckBoxd5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxd6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxd7ta = New System.Windows.Forms.CheckBox()
        Me.CheckBoxd7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxm1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxm2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxm3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxm4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxm4ha = New System.Windows.Forms.CheckBox()
        Me.CheckBoxm5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxm6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxm6ha = New System.Windows.Forms.CheckBox()
        Me.CheckBoxm7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxm7ha = New System.Windows.Forms.CheckBox()
        Me.lblMoll = New System.Windows.Forms.Label()
        Me.lblDur = New System.Windows.Forms.Label()
        Me.TabPageDurchgänge = New System.Windows.Forms.TabPage()
        Me.LblDurAnzahl = New System.Windows.Forms.Label()
        Me.NumDurchgangszahl_Stufenhoeren = New System.Windows.Forms.NumericUpDown()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblRücksetzen = New System.Windows.Forms.Label()
        Me.cmdOptspeichern = New System.Windows.Forms.Button()
        Me.TabStufenoptionen.SuspendLayout()
        Me.TabOptionenGeschlecht.SuspendLayout()
        Me.TabPageDurchgänge.SuspendLayout()
        CType(Me.NumDurchgangszahl_Stufenhoeren, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBoxd1
        '
        Me.CheckBoxd1.AutoSize = True
        Me.CheckBoxd1.Location = New System.Drawing.Point(4, 23)
        Me.CheckBoxd1.Name = "CheckBoxd1"
        Me.CheckBoxd1.Size = New System.Drawing.Size(70, 17)
        Me.CheckBoxd1.TabIndex = 24
        Me.CheckBoxd1.Text = "Grundton"
        Me.CheckBoxd1.UseVisualStyleBackColor = True
        '
        'TabStufenoptionen
        '
        Me.TabStufenoptionen.Controls.Add(Me.TabOptionenGeschlecht)
        Me.TabStufenoptionen.Controls.Add(Me.TabPageDurchgänge)
        Me.TabStufenoptionen.Controls.Add(Me.TabPage1)
        Me.TabStufenoptionen.Location = New System.Drawing.Point(0, 6)
        Me.TabStufenoptionen.Name = "TabStufenoptionen"
        Me.TabStufenoptionen.SelectedIndex = 0
        Me.TabStufenoptionen.Size = New System.Drawing.Size(329, 251)
        Me.TabStufenoptionen.TabIndex = 46
        '
        'TabOptionenGeschlecht
        '
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxd1)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxd2)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxd2ha)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxd3)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxd4)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxd4ha)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxd5)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxd6)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxd7ta)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxd7)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxm1)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxm2)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxm3)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxm4)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxm4ha)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxm5)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxm6)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxm6ha)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxm7)
        Me.TabOptionenGeschlecht.Controls.Add(Me.CheckBoxm7ha)
        Me.TabOptionenGeschlecht.Controls.Add(Me.lblMoll)
        Me.TabOptionenGeschlecht.Controls.Add(Me.lblDur)
        Me.TabOptionenGeschlecht.Location = New System.Drawing.Point(4, 22)
        Me.TabOptionenGeschlecht.Name = "TabOptionenGeschlecht"
        Me.TabOptionenGeschlecht.Padding = New System.Windows.Forms.Padding(3)
        Me.TabOptionenGeschlecht.Size = New System.Drawing.Size(321, 225)
        Me.TabOptionenGeschlecht.TabIndex = 0
        Me.TabOptionenGeschlecht.Text = "Stufen abwählen"
        Me.TabOptionenGeschlecht.UseVisualStyleBackColor = True
        '
        'CheckBoxd2
        '
        Me.CheckBoxd2.AutoSize = True
        Me.CheckBoxd2.Location = New System.Drawing.Point(4, 43)
        Me.CheckBoxd2.Name = "CheckBoxd2"
        Me.CheckBoxd2.Size = New System.Drawing.Size(84, 17)
        Me.CheckBoxd2.TabIndex = 25
        Me.CheckBoxd2.Text = "zweite Stufe"
        Me.CheckBoxd2.UseVisualStyleBackColor = True
        '
        'CheckBoxd2ha
        '
        Me.CheckBoxd2ha.AutoSize = True
        Me.CheckBoxd2ha.Location = New System.Drawing.Point(4, 63)
        Me.CheckBoxd2ha.Name = "CheckBoxd2ha"
        Me.CheckBoxd2ha.Size = New System.Drawing.Size(151, 17)
        Me.CheckBoxd2ha.TabIndex = 26
        Me.CheckBoxd2ha.Text = "hochalterierte zweite Stufe"
        Me.CheckBoxd2ha.UseVisualStyleBackColor = True
        '
        'CheckBoxd3
        '
        Me.CheckBoxd3.AutoSize = True
        Me.CheckBoxd3.Location = New System.Drawing.Point(4, 83)
        Me.CheckBoxd3.Name = "CheckBoxd3"
        Me.CheckBoxd3.Size = New System.Drawing.Size(77, 17)
        Me.CheckBoxd3.TabIndex = 27
        Me.CheckBoxd3.Text = "dritte Stufe"
        Me.CheckBoxd3.UseVisualStyleBackColor = True
        '
        'CheckBoxd4
        '
        Me.CheckBoxd4.AutoSize = True
        Me.CheckBoxd4.Location = New System.Drawing.Point(4, 103)
        Me.CheckBoxd4.Name = "CheckBoxd4"
        Me.CheckBoxd4.Size = New System.Drawing.Size(80, 17)
        Me.CheckBoxd4.TabIndex = 28
        Me.CheckBoxd4.Text = "vierte Stufe"
        Me.CheckBoxd4.UseVisualStyleBackColor = True
        '
        'CheckBoxd4ha
        '
        Me.CheckBoxd4ha.AutoSize = True
        Me.CheckBoxd4ha.Location = New System.Drawing.Point(4, 123)
        Me.CheckBoxd4ha.Name = "CheckBoxd4ha"
        Me.CheckBoxd4ha.Size = New System.Drawing.Size(147, 17)
        Me.CheckBoxd4ha.TabIndex = 29
        Me.CheckBoxd4ha.Text = "hochalterierte vierte Stufe"
        Me.CheckBoxd4ha.UseVisualStyleBackColor = True
        '
        'CheckBoxd5
        '
        Me.CheckBoxd5.AutoSize = True
        Me.CheckBoxd5.Location = New System.Drawing.Point(4, 143)
        Me.CheckBoxd5.Name = "CheckBoxd5"
        Me.CheckBoxd5.Size = New System.Drawing.Size(81, 17)
        Me.CheckBoxd5.TabIndex = 30
        Me.CheckBoxd5.Text = "fünfte Stufe"
        Me.CheckBoxd5.UseVisualStyleBackColor = True
        '
        'CheckBoxd6
        '
        Me.CheckBoxd6.AutoSize = True
        Me.CheckBoxd6.Location = New System.Drawing.Point(4, 163)
        Me.CheckBoxd6.Name = "CheckBoxd6"
        Me.CheckBoxd6.Size = New System.Drawing.Size(91, 17)
        Me.CheckBoxd6.TabIndex = 31
        Me.CheckBoxd6.Text = "sechste Stufe"
        Me.CheckBoxd6.UseVisualStyleBackColor = True
        '
        'CheckBoxd7ta
        '
        Me.CheckBoxd7ta.AutoSize = True
        Me.CheckBoxd7ta.Location = New System.Drawing.Point(4, 183)
        Me.CheckBoxd7ta.Name = "CheckBoxd7ta"
        Me.CheckBoxd7ta.Size = New System.Drawing.Size(139, 17)
        Me.CheckBoxd7ta.TabIndex = 32
        Me.CheckBoxd7ta.Text = "tiefalterierte siebte Stufe"
        Me.CheckBoxd7ta.UseVisualStyleBackColor = True
        '
        'CheckBoxd7
        '
        Me.CheckBoxd7.AutoSize = True
        Me.CheckBoxd7.Location = New System.Drawing.Point(4, 203)
        Me.CheckBoxd7.Name = "CheckBoxd7"
        Me.CheckBoxd7.Size = New System.Drawing.Size(58, 17)
        Me.CheckBoxd7.TabIndex = 33
        Me.CheckBoxd7.Text = "Leitton"
        Me.CheckBoxd7.UseVisualStyleBackColor = True
        '
        'CheckBoxm1
        '
        Me.CheckBoxm1.AutoSize = True
        Me.CheckBoxm1.Location = New System.Drawing.Point(161, 23)
        Me.CheckBoxm1.Name = "CheckBoxm1"
        Me.CheckBoxm1.Size = New System.Drawing.Size(70, 17)
        Me.CheckBoxm1.TabIndex = 34
        Me.CheckBoxm1.Text = "Grundton"
        Me.CheckBoxm1.UseVisualStyleBackColor = True
        '
        'CheckBoxm2
        '
        Me.CheckBoxm2.AutoSize = True
        Me.CheckBoxm2.Location = New System.Drawing.Point(161, 43)
        Me.CheckBoxm2.Name = "CheckBoxm2"
        Me.CheckBoxm2.Size = New System.Drawing.Size(84, 17)
        Me.CheckBoxm2.TabIndex = 35
        Me.CheckBoxm2.Text = "zweite Stufe"
        Me.CheckBoxm2.UseVisualStyleBackColor = True
        '
        'CheckBoxm3
        '
        Me.CheckBoxm3.AutoSize = True
        Me.CheckBoxm3.Location = New System.Drawing.Point(161, 63)
        Me.CheckBoxm3.Name = "CheckBoxm3"
        Me.CheckBoxm3.Size = New System.Drawing.Size(77, 17)
        Me.CheckBoxm3.TabIndex = 36
        Me.CheckBoxm3.Text = "dritte Stufe"
        Me.CheckBoxm3.UseVisualStyleBackColor = True
        '
        'CheckBoxm4
        '
        Me.CheckBoxm4.AutoSize = True
        Me.CheckBoxm4.Location = New System.Drawing.Point(161, 83)
        Me.CheckBoxm4.Name = "CheckBoxm4"
        Me.CheckBoxm4.Size = New System.Drawing.Size(80, 17)
        Me.CheckBoxm4.TabIndex = 37
        Me.CheckBoxm4.Text = "vierte Stufe"
        Me.CheckBoxm4.UseVisualStyleBackColor = True
        '
        'CheckBoxm4ha
        '
        Me.CheckBoxm4ha.AutoSize = True
        Me.CheckBoxm4ha.Location = New System.Drawing.Point(161, 103)
        Me.CheckBoxm4ha.Name = "CheckBoxm4ha"
        Me.CheckBoxm4ha.Size = New System.Drawing.Size(118, 17)
        Me.CheckBoxm4ha.TabIndex = 38
        Me.CheckBoxm4ha.Text = "hochalterierte Stufe"
        Me.CheckBoxm4ha.UseVisualStyleBackColor = True
        '
        'CheckBoxm5
        '
        Me.CheckBoxm5.AutoSize = True
        Me.CheckBoxm5.Location = New System.Drawing.Point(161, 123)
        Me.CheckBoxm5.Name = "CheckBoxm5"
        Me.CheckBoxm5.Size = New System.Drawing.Size(81, 17)
        Me.CheckBoxm5.TabIndex = 39
        Me.CheckBoxm5.Text = "fünfte Stufe"
        Me.CheckBoxm5.UseVisualStyleBackColor = True
        '
        'CheckBoxm6
        '
        Me.CheckBoxm6.AutoSize = True
        Me.CheckBoxm6.Location = New System.Drawing.Point(161, 143)
        Me.CheckBoxm6.Name = "CheckBoxm6"
        Me.CheckBoxm6.Size = New System.Drawing.Size(91, 17)
        Me.CheckBoxm6.TabIndex = 40
        Me.CheckBoxm6.Text = "sechste Stufe"
        Me.CheckBoxm6.UseVisualStyleBackColor = True
        '
        'CheckBoxm6ha
        '
        Me.CheckBoxm6ha.AutoSize = True
        Me.CheckBoxm6ha.Location = New System.Drawing.Point(161, 163)
        Me.CheckBoxm6ha.Name = "CheckBoxm6ha"
        Me.CheckBoxm6ha.Size = New System.Drawing.Size(158, 17)
        Me.CheckBoxm6ha.TabIndex = 41
        Me.CheckBoxm6ha.Text = "hochalterierte sechste Stufe"
        Me.CheckBoxm6ha.UseVisualStyleBackColor = True
        '
        'CheckBoxm7
        '
        Me.CheckBoxm7.AutoSize = True
        Me.CheckBoxm7.Location = New System.Drawing.Point(161, 183)
        Me.CheckBoxm7.Name = "CheckBoxm7"
        Me.CheckBoxm7.Size = New System.Drawing.Size(82, 17)
        Me.CheckBoxm7.TabIndex = 42
        Me.CheckBoxm7.Text = "siebte Stufe"
        Me.CheckBoxm7.UseVisualStyleBackColor = True
        '
        'CheckBoxm7ha
        '
        Me.CheckBoxm7ha.AutoSize = True
        Me.CheckBoxm7ha.Location = New System.Drawing.Point(161, 203)
        Me.CheckBoxm7ha.Name = "CheckBoxm7ha"
        Me.CheckBoxm7ha.Size = New System.Drawing.Size(58, 17)
        Me.CheckBoxm7ha.TabIndex = 43
        Me.CheckBoxm7ha.Text = "Leitton"
        Me.CheckBoxm7ha.UseVisualStyleBackColor = True
        '
        'lblMoll
        '
        Me.lblMoll.AutoSize = True
        Me.lblMoll.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoll.Location = New System.Drawing.Point(158, 4)
        Me.lblMoll.Name = "lblMoll"
        Me.lblMoll.Size = New System.Drawing.Size(27, 16)
        Me.lblMoll.TabIndex = 22
        Me.lblMoll.Text = "Moll"
        '
        'lblDur
        '
        Me.lblDur.AutoSize = True
        Me.lblDur.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDur.Location = New System.Drawing.Point(1, 4)
        Me.lblDur.Name = "lblDur"
        Me.lblDur.Size = New System.Drawing.Size(26, 16)
        Me.lblDur.TabIndex = 23
        Me.lblDur.Text = "Dur"
        '
        'TabPageDurchgänge
        '
        Me.TabPageDurchgänge.Controls.Add(Me.LblDurAnzahl)
        Me.TabPageDurchgänge.Controls.Add(Me.NumDurchgangszahl_Stufenhoeren)
        Me.TabPageDurchgänge.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDurchgänge.Name = "TabPageDurchgänge"
        Me.TabPageDurchgänge.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDurchgänge.Size = New System.Drawing.Size(321, 225)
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
        'NumDurchgangszahl_Stufenhoeren
        '
        Me.NumDurchgangszahl_Stufenhoeren.Location = New System.Drawing.Point(6, 6)
        Me.NumDurchgangszahl_Stufenhoeren.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumDurchgangszahl_Stufenhoeren.Name = "NumDurchgangszahl_Stufenhoeren"
        Me.NumDurchgangszahl_Stufenhoeren.Size = New System.Drawing.Size(56, 20)
        Me.NumDurchgangszahl_Stufenhoeren.TabIndex = 1
        Me.NumDurchgangszahl_Stufenhoeren.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.lblRücksetzen)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(321, 225)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Rücksetzen"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(110, 69)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "&Rücksetzen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblRücksetzen
        '
        Me.lblRücksetzen.Location = New System.Drawing.Point(3, 9)
        Me.lblRücksetzen.Name = "lblRücksetzen"
        Me.lblRücksetzen.Size = New System.Drawing.Size(312, 34)
        Me.lblRücksetzen.TabIndex = 0
        Me.lblRücksetzen.Text = "Hier kannst Du die Werte des Programmes in den Ausgangszu- stand zurücksetzen."
        '
        'cmdOptspeichern
        '
        Me.cmdOptspeichern.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.cmdOptspeichern.Location = New System.Drawing.Point(114, 274)
        Me.cmdOptspeichern.Name = "cmdOptspeichern"
        Me.cmdOptspeichern.Size = New System.Drawing.Size(75, 23)
        Me.cmdOptspeichern.TabIndex = 47
        Me.cmdOptspeichern.Text = "Speichern"
        Me.cmdOptspeichern.UseVisualStyleBackColor = True
        '
        'Hören_Stufen_Optionen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(328, 303)
        Me.Controls.Add(Me.TabStufenoptionen)
        Me.Controls.Add(Me.cmdOptspeichern)
        Me.MaximumSize = New System.Drawing.Size(344, 341)
        Me.MinimumSize = New System.Drawing.Size(344, 341)
        Me.Name = "Hören_Stufen_Optionen"
        Me.Text = "Optionen Stufen hören"
        Me.TabStufenoptionen.ResumeLayout(False)
        Me.TabOptionenGeschlecht.ResumeLayout(False)
        Me.TabOptionenGeschlecht.PerformLayout()
        Me.TabPageDurchgänge.ResumeLayout(False)
        Me.TabPageDurchgänge.PerformLayout()
        CType(Me.NumDurchgangszahl_Stufenhoeren, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckBoxd1 As System.Windows.Forms.CheckBox
    Friend WithEvents TabStufenoptionen As System.Windows.Forms.TabControl
    Friend WithEvents TabOptionenGeschlecht As System.Windows.Forms.TabPage
    Friend WithEvents CheckBoxd2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxd2ha As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxd3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxd4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxd4ha As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxd5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxd6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxd7ta As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxd7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxm1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxm2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxm3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxm4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxm4ha As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxm5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxm6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxm6ha As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxm7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxm7ha As System.Windows.Forms.CheckBox
    Friend WithEvents lblMoll As System.Windows.Forms.Label
    Friend WithEvents lblDur As System.Windows.Forms.Label
    Friend WithEvents TabPageDurchgänge As System.Windows.Forms.TabPage
    Friend WithEvents LblDurAnzahl As System.Windows.Forms.Label
    Friend WithEvents NumDurchgangszahl_Stufenhoeren As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblRücksetzen As System.Windows.Forms.Label
    Friend WithEvents cmdOptspeichern As System.Windows.Forms.Button
End Class
