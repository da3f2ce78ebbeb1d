<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Intervalle_auswerten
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label_ksek_auf = New System.Windows.Forms.Label()
        Me.Label_gsek_auf = New System.Windows.Forms.Label()
        Me.Label_kt_auf = New System.Windows.Forms.Label()
        Me.Label_gt_auf = New System.Windows.Forms.Label()
        Me.Label_qua_auf = New System.Windows.Forms.Label()
        Me.Label_tri_auf = New System.Windows.Forms.Label()
        Me.Label_qui_auf = New System.Windows.Forms.Label()
        Me.Label_ksex_auf = New System.Windows.Forms.Label()
        Me.Label_gsex_auf = New System.Windows.Forms.Label()
        Me.Label_ksep_auf = New System.Windows.Forms.Label()
        Me.Label_gsep_auf = New System.Windows.Forms.Label()
        Me.Label_okt_auf = New System.Windows.Forms.Label()
        Me.Label_ksek_ab = New System.Windows.Forms.Label()
        Me.Label_gsek_ab = New System.Windows.Forms.Label()
        Me.Label_kt_ab = New System.Windows.Forms.Label()
        Me.Label_gt_ab = New System.Windows.Forms.Label()
        Me.Label_qua_ab = New System.Windows.Forms.Label()
        Me.Label_tri_ab = New System.Windows.Forms.Label()
        Me.Label_qui_ab = New System.Windows.Forms.Label()
        Me.Label_ksex_ab = New System.Windows.Forms.Label()
        Me.Label_gsex_ab = New System.Windows.Forms.Label()
        Me.Label_ksep_ab = New System.Windows.Forms.Label()
        Me.Label_gsep_ab = New System.Windows.Forms.Label()
        Me.Label_okt_ab = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(343, 377)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 28)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "&Schließen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label_ksek_auf
        '
        Me.Label_ksek_auf.AutoSize = True
        Me.Label_ksek_auf.Location = New System.Drawing.Point(10, 12)
        Me.Label_ksek_auf.Name = "Label_ksek_auf"
        Me.Label_ksek_auf.Size = New System.Drawing.Size(122, 16)
        Me.Label_ksek_auf.TabIndex = 1
        Me.Label_ksek_auf.Text = "kleine Sekunde aufwärts"
        '
        'Label_gsek_auf
        '
        Me.Label_gsek_auf.AutoSize = True
        Me.Label_gsek_auf.Location = New System.Drawing.Point(10, 42)
        Me.Label_gsek_auf.Name = "Label_gsek_auf"
        Me.Label_gsek_auf.Size = New System.Drawing.Size(124, 16)
        Me.Label_gsek_auf.TabIndex = 1
        Me.Label_gsek_auf.Text = "große Sekunde aufwärts"
        '
        'Label_kt_auf
        '
        Me.Label_kt_auf.AutoSize = True
        Me.Label_kt_auf.Location = New System.Drawing.Point(10, 72)
        Me.Label_kt_auf.Name = "Label_kt_auf"
        Me.Label_kt_auf.Size = New System.Drawing.Size(102, 16)
        Me.Label_kt_auf.TabIndex = 1
        Me.Label_kt_auf.Text = "kleine Terz aufwärts"
        '
        'Label_gt_auf
        '
        Me.Label_gt_auf.AutoSize = True
        Me.Label_gt_auf.Location = New System.Drawing.Point(10, 102)
        Me.Label_gt_auf.Name = "Label_gt_auf"
        Me.Label_gt_auf.Size = New System.Drawing.Size(104, 16)
        Me.Label_gt_auf.TabIndex = 1
        Me.Label_gt_auf.Text = "große Terz aufwärts"
        '
        'Label_qua_auf
        '
        Me.Label_qua_auf.AutoSize = True
        Me.Label_qua_auf.Location = New System.Drawing.Point(10, 132)
        Me.Label_qua_auf.Name = "Label_qua_auf"
        Me.Label_qua_auf.Size = New System.Drawing.Size(82, 16)
        Me.Label_qua_auf.TabIndex = 1
        Me.Label_qua_auf.Text = "Quarte aufwärts"
        '
        'Label_tri_auf
        '
        Me.Label_tri_auf.AutoSize = True
        Me.Label_tri_auf.Location = New System.Drawing.Point(10, 162)
        Me.Label_tri_auf.Name = "Label_tri_auf"
        Me.Label_tri_auf.Size = New System.Drawing.Size(88, 16)
        Me.Label_tri_auf.TabIndex = 1
        Me.Label_tri_auf.Text = "Tritonus aufwärts"
        '
        'Label_qui_auf
        '
        Me.Label_qui_auf.AutoSize = True
        Me.Label_qui_auf.Location = New System.Drawing.Point(10, 192)
        Me.Label_qui_auf.Name = "Label_qui_auf"
        Me.Label_qui_auf.Size = New System.Drawing.Size(80, 16)
        Me.Label_qui_auf.TabIndex = 1
        Me.Label_qui_auf.Text = "Quinte aufwärts"
        '
        'Label_ksex_auf
        '
        Me.Label_ksex_auf.AutoSize = True
        Me.Label_ksex_auf.Location = New System.Drawing.Point(10, 222)
        Me.Label_ksex_auf.Name = "Label_ksex_auf"
        Me.Label_ksex_auf.Size = New System.Drawing.Size(107, 16)
        Me.Label_ksex_auf.TabIndex = 1
        Me.Label_ksex_auf.Text = "kleine Sexte aufwärts"
        '
        'Label_gsex_auf
        '
        Me.Label_gsex_auf.AutoSize = True
        Me.Label_gsex_auf.Location = New System.Drawing.Point(10, 252)
        Me.Label_gsex_auf.Name = "Label_gsex_auf"
        Me.Label_gsex_auf.Size = New System.Drawing.Size(109, 16)
        Me.Label_gsex_auf.TabIndex = 1
        Me.Label_gsex_auf.Text = "große Sexte aufwärts"
        '
        'Label_ksep_auf
        '
        Me.Label_ksep_auf.AutoSize = True
        Me.Label_ksep_auf.Location = New System.Drawing.Point(10, 282)
        Me.Label_ksep_auf.Name = "Label_ksep_auf"
        Me.Label_ksep_auf.Size = New System.Drawing.Size(117, 16)
        Me.Label_ksep_auf.TabIndex = 1
        Me.Label_ksep_auf.Text = "kleine Septime aufwärts"
        '
        'Label_gsep_auf
        '
        Me.Label_gsep_auf.AutoSize = True
        Me.Label_gsep_auf.Location = New System.Drawing.Point(10, 312)
        Me.Label_gsep_auf.Name = "Label_gsep_auf"
        Me.Label_gsep_auf.Size = New System.Drawing.Size(119, 16)
        Me.Label_gsep_auf.TabIndex = 1
        Me.Label_gsep_auf.Text = "große Septime aufwärts"
        '
        'Label_okt_auf
        '
        Me.Label_okt_auf.AutoSize = True
        Me.Label_okt_auf.Location = New System.Drawing.Point(10, 342)
        Me.Label_okt_auf.Name = "Label_okt_auf"
        Me.Label_okt_auf.Size = New System.Drawing.Size(83, 16)
        Me.Label_okt_auf.TabIndex = 1
        Me.Label_okt_auf.Text = "Oktave aufwärts"
        '
        'Label_ksek_ab
        '
        Me.Label_ksek_ab.AutoSize = True
        Me.Label_ksek_ab.Location = New System.Drawing.Point(386, 12)
        Me.Label_ksek_ab.MaximumSize = New System.Drawing.Size(600, 900)
        Me.Label_ksek_ab.Name = "Label_ksek_ab"
        Me.Label_ksek_ab.Size = New System.Drawing.Size(120, 16)
        Me.Label_ksek_ab.TabIndex = 1
        Me.Label_ksek_ab.Text = "kleine Sekunde abwärts"
        '
        'Label_gsek_ab
        '
        Me.Label_gsek_ab.AutoSize = True
        Me.Label_gsek_ab.Location = New System.Drawing.Point(386, 42)
        Me.Label_gsek_ab.MaximumSize = New System.Drawing.Size(600, 900)
        Me.Label_gsek_ab.Name = "Label_gsek_ab"
        Me.Label_gsek_ab.Size = New System.Drawing.Size(122, 16)
        Me.Label_gsek_ab.TabIndex = 1
        Me.Label_gsek_ab.Text = "große Sekunde abwärts"
        '
        'Label_kt_ab
        '
        Me.Label_kt_ab.AutoSize = True
        Me.Label_kt_ab.Location = New System.Drawing.Point(386, 72)
        Me.Label_kt_ab.MaximumSize = New System.Drawing.Size(600, 900)
        Me.Label_kt_ab.Name = "Label_kt_ab"
        Me.Label_kt_ab.Size = New System.Drawing.Size(100, 16)
        Me.Label_kt_ab.TabIndex = 1
        Me.Label_kt_ab.Text = "kleine Terz abwärts"
        '
        'Label_gt_ab
        '
        Me.Label_gt_ab.AutoSize = True
        Me.Label_gt_ab.Location = New System.Drawing.Point(386, 102)
        Me.Label_gt_ab.MaximumSize = New System.Drawing.Size(600, 900)
        Me.Label_gt_ab.Name = "Label_gt_ab"
        Me.Label_gt_ab.Size = New System.Drawing.Size(102, 16)
        Me.Label_gt_ab.TabIndex = 1
        Me.Label_gt_ab.Text = "große Terz abwärts"
        '
        'Label_qua_ab
        '
        Me.Label_qua_ab.AutoSize = True
        Me.Label_qua_ab.Location = New System.Drawing.Point(386, 132)
        Me.Label_qua_ab.MaximumSize = New System.Drawing.Size(600, 900)
        Me.Label_qua_ab.Name = "Label_qua_ab"
        Me.Label_qua_ab.Size = New System.Drawing.Size(80, 16)
        Me.Label_qua_ab.TabIndex = 1
        Me.Label_qua_ab.Text = "Quarte abwärts"
        '
        'Label_tri_ab
        '
        Me.Label_tri_ab.AutoSize = True
        Me.Label_tri_ab.Location = New System.Drawing.Point(386, 162)
        Me.Label_tri_ab.MaximumSize = New System.Drawing.Size(600, 900)
        Me.Label_tri_ab.Name = "Label_tri_ab"
        Me.Label_tri_ab.Size = New System.Drawing.Size(86, 16)
        Me.Label_tri_ab.TabIndex = 1
        Me.Label_tri_ab.Text = "Tritonus abwärts"
        '
        'Label_qui_ab
        '
        Me.Label_qui_ab.AutoSize = True
        Me.Label_qui_ab.Location = New System.Drawing.Point(386, 192)
        Me.Label_qui_ab.MaximumSize = New System.Drawing.Size(600, 900)
        Me.Label_qui_ab.Name = "Label_qui_ab"
        Me.Label_qui_ab.Size = New System.Drawing.Size(78, 16)
        Me.Label_qui_ab.TabIndex = 1
        Me.Label_qui_ab.Text = "Quinte abwärts"
        '
        'Label_ksex_ab
        '
        Me.Label_ksex_ab.AutoSize = True
        Me.Label_ksex_ab.Location = New System.Drawing.Point(386, 222)
        Me.Label_ksex_ab.MaximumSize = New System.Drawing.Size(600, 900)
        Me.Label_ksex_ab.Name = "Label_ksex_ab"
        Me.Label_ksex_ab.Size = New System.Drawing.Size(105, 16)
        Me.Label_ksex_ab.TabIndex = 1
        Me.Label_ksex_ab.Text = "kleine Sexte abwärts"
        '
        'Label_gsex_ab
        '
        Me.Label_gsex_ab.AutoSize = True
        Me.Label_gsex_ab.Location = New System.Drawing.Point(386, 252)
        Me.Label_gsex_ab.MaximumSize = New System.Drawing.Size(600, 900)
        Me.Label_gsex_ab.Name = "Label_gsex_ab"
        Me.Label_gsex_ab.Size = New System.Drawing.Size(107, 16)
        Me.Label_gsex_ab.TabIndex = 1
        Me.Label_gsex_ab.Text = "große Sexte abwärts"
        '
        'Label_ksep_ab
        '
        Me.Label_ksep_ab.AutoSize = True
        Me.Label_ksep_ab.Location = New System.Drawing.Point(386, 282)
        Me.Label_ksep_ab.MaximumSize = New System.Drawing.Size(600, 900)
        Me.Label_ksep_ab.Name = "Label_ksep_ab"
        Me.Label_ksep_ab.Size = New System.Drawing.Size(115, 16)
        Me.Label_ksep_ab.TabIndex = 1
        Me.Label_ksep_ab.Text = "kleine Septime abwärts"
        '
        'Label_gsep_ab
        '
        Me.Label_gsep_ab.AutoSize = True
        Me.Label_gsep_ab.Location = New System.Drawing.Point(386, 312)
        Me.Label_gsep_ab.MaximumSize = New System.Drawing.Size(600, 900)
        Me.Label_gsep_ab.Name = "Label_gsep_ab"
        Me.Label_gsep_ab.Size = New System.Drawing.Size(117, 16)
        Me.Label_gsep_ab.TabIndex = 1
        Me.Label_gsep_ab.Text = "große Septime abwärts"
        '
        'Label_okt_ab
        '
        Me.Label_okt_ab.AutoSize = True
        Me.Label_okt_ab.Location = New System.Drawing.Point(386, 342)
        Me.Label_okt_ab.MaximumSize = New System.Drawing.Size(600, 900)
        Me.Label_okt_ab.Name = "Label_okt_ab"
        Me.Label_okt_ab.Size = New System.Drawing.Size(81, 16)
        Me.Label_okt_ab.TabIndex = 1
        Me.Label_okt_ab.Text = "Oktave abwärts"
        '
        'Intervalle_auswerten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(760, 417)
        Me.Controls.Add(Me.Label_ksek_auf)
        Me.Controls.Add(Me.Label_gsek_auf)
        Me.Controls.Add(Me.Label_kt_auf)
        Me.Controls.Add(Me.Label_gt_auf)
        Me.Controls.Add(Me.Label_qua_auf)
        Me.Controls.Add(Me.Label_tri_auf)
        Me.Controls.Add(Me.Label_qui_auf)
        Me.Controls.Add(Me.Label_ksex_auf)
        Me.Controls.Add(Me.Label_gsex_auf)
        Me.Controls.Add(Me.Label_ksep_auf)
        Me.Controls.Add(Me.Label_gsep_auf)
        Me.Controls.Add(Me.Label_okt_auf)
        Me.Controls.Add(Me.Label_ksek_ab)
        Me.Controls.Add(Me.Label_gsek_ab)
        Me.Controls.Add(Me.Label_kt_ab)
        Me.Controls.Add(Me.Label_gt_ab)
        Me.Controls.Add(Me.Label_qua_ab)
        Me.Controls.Add(Me.Label_tri_ab)
        Me.Controls.Add(Me.Label_qui_ab)
        Me.Controls.Add(Me.Label_ksex_ab)
        Me.Controls.Add(Me.Label_gsex_ab)
        Me.Controls.Add(Me.Label_ksep_ab)
        Me.Controls.Add(Me.Label_gsep_ab)
        Me.Controls.Add(Me.Label_okt_ab)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximumSize = New System.Drawing.Size(776, 455)
        Me.MinimumSize = New System.Drawing.Size(776, 455)
        Me.Name = "Intervalle_auswerten"
        Me.Text = "Auswertung Intervalle"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label_ksek_auf As System.Windows.Forms.Label
    Friend WithEvents Label_gsek_auf As System.Windows.Forms.Label
    Friend WithEvents Label_kt_auf As System.Windows.Forms.Label
    Friend WithEvents Label_gt_auf As System.Windows.Forms.Label
    Friend WithEvents Label_qua_auf As System.Windows.Forms.Label
    Friend WithEvents Label_tri_auf As System.Windows.Forms.Label
    Friend WithEvents Label_qui_auf As System.Windows.Forms.Label
    Friend WithEvents Label_ksex_auf As System.Windows.Forms.Label
    Friend WithEvents Label_gsex_auf As System.Windows.Forms.Label
    Friend WithEvents Label_ksep_auf As System.Windows.Forms.Label
    Friend WithEvents Label_gsep_auf As System.Windows.Forms.Label
    Friend WithEvents Label_okt_auf As System.Windows.Forms.Label
    Friend WithEvents Label_ksek_ab As System.Windows.Forms.Label
    Friend WithEvents Label_gsek_ab As System.Windows.Forms.Label
    Friend WithEvents Label_kt_ab As System.Windows.Forms.Label
    Friend WithEvents Label_gt_ab As System.Windows.Forms.Label
    Friend WithEvents Label_qua_ab As System.Windows.Forms.Label
    Friend WithEvents Label_tri_ab As System.Windows.Forms.Label
    Friend WithEvents Label_qui_ab As System.Windows.Forms.Label
    Friend WithEvents Label_ksex_ab As System.Windows.Forms.Label
    Friend WithEvents Label_gsex_ab As System.Windows.Forms.Label
    Friend WithEvents Label_ksep_ab As System.Windows.Forms.Label
    Friend WithEvents Label_gsep_ab As System.Windows.Forms.Label
    Friend WithEvents Label_okt_ab As System.Windows.Forms.Label
End Class
