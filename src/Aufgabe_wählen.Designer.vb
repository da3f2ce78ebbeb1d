<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Aufgabe_wählen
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
        Me.cmdIntervallesingen = New System.Windows.Forms.Button()
        Me.cmdStufensingen = New System.Windows.Forms.Button()
        Me.cmdDreiklängesingen = New System.Windows.Forms.Button()
        Me.cmdStufenhören = New System.Windows.Forms.Button()
        Me.cmdVierklängesingen = New System.Windows.Forms.Button()
        Me.cmdEnde = New System.Windows.Forms.Button()
        Me.cmdTonalimaginieren = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdIntervallesingen
        '
        Me.cmdIntervallesingen.Location = New System.Drawing.Point(18, 13)
        Me.cmdIntervallesingen.Name = "cmdIntervallesingen"
        Me.cmdIntervallesingen.Size = New System.Drawing.Size(132, 23)
        Me.cmdIntervallesingen.TabIndex = 0
        Me.cmdIntervallesingen.Text = "&1 Intervalle singen"
        Me.cmdIntervallesingen.UseVisualStyleBackColor = True
        '
        'cmdStufensingen
        '
        Me.cmdStufensingen.Location = New System.Drawing.Point(208, 13)
        Me.cmdStufensingen.Name = "cmdStufensingen"
        Me.cmdStufensingen.Size = New System.Drawing.Size(132, 23)
        Me.cmdStufensingen.TabIndex = 1
        Me.cmdStufensingen.Text = "&4 Stufen singen"
        Me.cmdStufensingen.UseVisualStyleBackColor = True
        '
        'cmdDreiklängesingen
        '
        Me.cmdDreiklängesingen.Location = New System.Drawing.Point(18, 69)
        Me.cmdDreiklängesingen.Name = "cmdDreiklängesingen"
        Me.cmdDreiklängesingen.Size = New System.Drawing.Size(132, 23)
        Me.cmdDreiklängesingen.TabIndex = 2
        Me.cmdDreiklängesingen.Text = "&2 Dreiklänge singen"
        Me.cmdDreiklängesingen.UseVisualStyleBackColor = True
        '
        'cmdStufenhören
        '
        Me.cmdStufenhören.Location = New System.Drawing.Point(208, 69)
        Me.cmdStufenhören.Name = "cmdStufenhören"
        Me.cmdStufenhören.Size = New System.Drawing.Size(132, 23)
        Me.cmdStufenhören.TabIndex = 3
        Me.cmdStufenhören.Text = "&5 Stufen hören"
        Me.cmdStufenhören.UseVisualStyleBackColor = True
        '
        'cmdVierklängesingen
        '
        Me.cmdVierklängesingen.Location = New System.Drawing.Point(18, 125)
        Me.cmdVierklängesingen.Name = "cmdVierklängesingen"
        Me.cmdVierklängesingen.Size = New System.Drawing.Size(132, 23)
        Me.cmdVierklängesingen.TabIndex = 4
        Me.cmdVierklängesingen.Text = "&3 Vierklänge singen"
        Me.cmdVierklängesingen.UseVisualStyleBackColor = True
        '
        'cmdEnde
        '
        Me.cmdEnde.Location = New System.Drawing.Point(115, 178)
        Me.cmdEnde.Name = "cmdEnde"
        Me.cmdEnde.Size = New System.Drawing.Size(132, 23)
        Me.cmdEnde.TabIndex = 5
        Me.cmdEnde.Text = "&Wirrklang beenden"
        Me.cmdEnde.UseVisualStyleBackColor = True
        '
        'cmdTonalimaginieren
        '
        Me.cmdTonalimaginieren.Location = New System.Drawing.Point(208, 125)
        Me.cmdTonalimaginieren.Name = "cmdTonalimaginieren"
        Me.cmdTonalimaginieren.Size = New System.Drawing.Size(132, 23)
        Me.cmdTonalimaginieren.TabIndex = 6
        Me.cmdTonalimaginieren.Text = "&6 Tonal imaginieren"
        Me.cmdTonalimaginieren.UseVisualStyleBackColor = True
        '
        'Aufgabe_wählen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(358, 213)
        Me.Controls.Add(Me.cmdTonalimaginieren)
        Me.Controls.Add(Me.cmdEnde)
        Me.Controls.Add(Me.cmdVierklängesingen)
        Me.Controls.Add(Me.cmdStufenhören)
        Me.Controls.Add(Me.cmdDreiklängesingen)
        Me.Controls.Add(Me.cmdStufensingen)
        Me.Controls.Add(Me.cmdIntervallesingen)
        Me.MaximumSize = New System.Drawing.Size(374, 251)
        Me.MinimumSize = New System.Drawing.Size(374, 251)
        Me.Name = "Aufgabe_wählen"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Aufgabe wählen"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdIntervallesingen As System.Windows.Forms.Button
    Friend WithEvents cmdStufensingen As System.Windows.Forms.Button
    Friend WithEvents cmdDreiklängesingen As System.Windows.Forms.Button
    Friend WithEvents cmdStufenhören As System.Windows.Forms.Button
    Friend WithEvents cmdVierklängesingen As System.Windows.Forms.Button
    Friend WithEvents cmdEnde As System.Windows.Forms.Button
    Friend WithEvents cmdTonalimaginieren As System.Windows.Forms.Button
End Class
