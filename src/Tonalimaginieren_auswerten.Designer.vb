<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tonalimaginieren_auswerten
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(900, 365)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(892, 339)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "aufwärts"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(892, 339)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "abwärts"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Tag = 1
        Me.Label1.Text = "3. Ton Durtonleiter aufwärts"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(153, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Tag = 2
        Me.Label2.Text = "4. Ton Durtonleiter aufwärts"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(23, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(153, 17)
        Me.Label3.TabIndex = 1
        Me.Label3.Tag = 3
        Me.Label3.Text = "5. Ton Durtonleiter aufwärts"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(23, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(153, 17)
        Me.Label4.TabIndex = 1
        Me.Label4.Tag = 4
        Me.Label4.Text = "6. Ton Durtonleiter aufwärts"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 154)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(153, 17)
        Me.Label5.TabIndex = 1
        Me.Label5.Tag = 5
        Me.Label5.Text = "7. Ton Durtonleiter aufwärts"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(153, 17)
        Me.Label6.TabIndex = 1
        Me.Label6.Tag = 6
        Me.Label6.Text = "3. Ton Molltonleiter aufwärts"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(23, 214)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(153, 17)
        Me.Label7.TabIndex = 1
        Me.Label7.Tag = 7
        Me.Label7.Text = "4. Ton Molltonleiter aufwärts"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(23, 244)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(153, 17)
        Me.Label8.TabIndex = 1
        Me.Label8.Tag = 8
        Me.Label8.Text = "5. Ton Molltonleiter aufwärts"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(23, 274)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(153, 17)
        Me.Label9.TabIndex = 1
        Me.Label9.Tag = 9
        Me.Label9.Text = "6. Ton Molltonleiter aufwärts"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(23, 304)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(153, 17)
        Me.Label10.TabIndex = 1
        Me.Label10.Tag = 10
        Me.Label10.Text = "7. Ton Molltonleiter aufwärts"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(403, 34)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(153, 17)
        Me.Label11.TabIndex = 1
        Me.Label11.Tag = 11
        Me.Label11.Text = "Durdreiklang Grundstellung aufwärts"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(403, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(153, 17)
        Me.Label12.TabIndex = 1
        Me.Label12.Tag = 12
        Me.Label12.Text = "Durdreiklang erste Umkehrung aufwärts"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(403, 94)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(153, 17)
        Me.Label13.TabIndex = 1
        Me.Label13.Tag = 13
        Me.Label13.Text = "Durdreiklang zweite Umkehrung aufwärts"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(403, 124)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(153, 17)
        Me.Label14.TabIndex = 1
        Me.Label14.Tag = 14
        Me.Label14.Text = "Molldreiklang Grundstellung aufwärts"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(403, 154)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(153, 17)
        Me.Label15.TabIndex = 1
        Me.Label15.Tag = 15
        Me.Label15.Text = "Molldreiklang erste Umkehrung aufwärts"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(403, 184)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(153, 17)
        Me.Label16.TabIndex = 1
        Me.Label16.Tag = 16
        Me.Label16.Text = "Molldreiklang zweite Umkehrung aufwärts"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(403, 214)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(153, 17)
        Me.Label17.TabIndex = 1
        Me.Label17.Tag = 17
        Me.Label17.Text = "verminderter Dreiklang Grundstellung aufwärts"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(403, 244)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(153, 17)
        Me.Label18.TabIndex = 1
        Me.Label18.Tag = 18
        Me.Label18.Text = "verminderter Dreiklang erste Umkehrung aufwärts"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(403, 274)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(153, 17)
        Me.Label19.TabIndex = 1
        Me.Label19.Tag = 19
        Me.Label19.Text = "verminderter Dreiklang zweite Umkehrung aufwärts"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(23, 34)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(153, 17)
        Me.Label20.TabIndex = 1
        Me.Label20.Tag = 20
        Me.Label20.Text = "3. Ton Durtonleiter abwärts"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(23, 64)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(153, 17)
        Me.Label21.TabIndex = 1
        Me.Label21.Tag = 21
        Me.Label21.Text = "4. Ton Durtonleiter abwärts"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(23, 94)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(153, 17)
        Me.Label22.TabIndex = 1
        Me.Label22.Tag = 22
        Me.Label22.Text = "5. Ton Durtonleiter abwärts"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(23, 124)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(153, 17)
        Me.Label23.TabIndex = 1
        Me.Label23.Tag = 23
        Me.Label23.Text = "6. Ton Durtonleiter abwärts"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(23, 154)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(153, 17)
        Me.Label24.TabIndex = 1
        Me.Label24.Tag = 24
        Me.Label24.Text = "7. Ton Durtonleiter abwärts"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(23, 184)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(153, 17)
        Me.Label25.TabIndex = 1
        Me.Label25.Tag = 25
        Me.Label25.Text = "3. Ton Molltonleiter abwärts"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(23, 214)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(153, 17)
        Me.Label26.TabIndex = 1
        Me.Label26.Tag = 26
        Me.Label26.Text = "4. Ton Molltonleiter abwärts"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(23, 244)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(153, 17)
        Me.Label27.TabIndex = 1
        Me.Label27.Tag = 27
        Me.Label27.Text = "5. Ton Molltonleiter abwärts"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(23, 274)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(153, 17)
        Me.Label28.TabIndex = 1
        Me.Label28.Tag = 28
        Me.Label28.Text = "6. Ton Molltonleiter abwärts"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(23, 304)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(153, 17)
        Me.Label29.TabIndex = 1
        Me.Label29.Tag = 29
        Me.Label29.Text = "7. Ton Molltonleiter abwärts"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(403, 34)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(153, 17)
        Me.Label30.TabIndex = 1
        Me.Label30.Tag = 30
        Me.Label30.Text = "Durdreiklang Grundstellung abwärts"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(403, 64)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(153, 17)
        Me.Label31.TabIndex = 1
        Me.Label31.Tag = 31
        Me.Label31.Text = "Durdreiklang erste Umkehrung abwärts"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(403, 94)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(153, 17)
        Me.Label32.TabIndex = 1
        Me.Label32.Tag = 32
        Me.Label32.Text = "Durdreiklang zweite Umkehrung abwärts"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(403, 124)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(153, 17)
        Me.Label33.TabIndex = 1
        Me.Label33.Tag = 33
        Me.Label33.Text = "Molldreiklang Grundstellung abwärts"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(403, 154)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(153, 17)
        Me.Label34.TabIndex = 1
        Me.Label34.Tag = 34
        Me.Label34.Text = "Molldreiklang erste Umkehrung abwärts"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(403, 184)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(153, 17)
        Me.Label35.TabIndex = 1
        Me.Label35.Tag = 35
        Me.Label35.Text = "Molldreiklang zweite Umkehrung abwärts"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(403, 214)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(153, 17)
        Me.Label36.TabIndex = 1
        Me.Label36.Tag = 36
        Me.Label36.Text = "verminderter Dreiklang Grundstellung abwärts"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(403, 244)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(153, 17)
        Me.Label37.TabIndex = 1
        Me.Label37.Tag = 37
        Me.Label37.Text = "verminderter Dreiklang erste Umkehrung abwärts"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(403, 274)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(153, 17)
        Me.Label38.TabIndex = 1
        Me.Label38.Tag = 38
        Me.Label38.Text = "verminderter Dreiklang zweite Umkehrung abwärts"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(412, 370)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "&Schließen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Tonalimaginieren_auswerten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 400)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Tonalimaginieren_auswerten"
        Me.Text = "Auswertung Tonal imaginieren"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
