<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Optionen_Vierklänge_trainieren
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdOptspeichernIntervalle = New System.Windows.Forms.Button()
        Me.LblTrainingAnzahlIntervalle = New System.Windows.Forms.Label()
        Me.NumDurchgangszahlTraining_vierklänge = New System.Windows.Forms.NumericUpDown()
        CType(Me.NumDurchgangszahlTraining_vierklänge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdOptspeichernIntervalle
        '
        Me.cmdOptspeichernIntervalle.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.cmdOptspeichernIntervalle.Location = New System.Drawing.Point(105, 61)
        Me.cmdOptspeichernIntervalle.Name = "cmdOptspeichernIntervalle"
        Me.cmdOptspeichernIntervalle.Size = New System.Drawing.Size(75, 23)
        Me.cmdOptspeichernIntervalle.TabIndex = 53
        Me.cmdOptspeichernIntervalle.Text = "Speichern"
        Me.cmdOptspeichernIntervalle.UseVisualStyleBackColor = True
        '
        'LblTrainingAnzahlIntervalle
        '
        Me.LblTrainingAnzahlIntervalle.AutoSize = True
        Me.LblTrainingAnzahlIntervalle.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTrainingAnzahlIntervalle.Location = New System.Drawing.Point(74, 16)
        Me.LblTrainingAnzahlIntervalle.Name = "LblTrainingAnzahlIntervalle"
        Me.LblTrainingAnzahlIntervalle.Size = New System.Drawing.Size(118, 16)
        Me.LblTrainingAnzahlIntervalle.TabIndex = 52
        Me.LblTrainingAnzahlIntervalle.Text = "Wie viele Durchgänge?"
        '
        'NumDurchgangszahlTraining_vierklänge
        '
        Me.NumDurchgangszahlTraining_vierklänge.Location = New System.Drawing.Point(12, 12)
        Me.NumDurchgangszahlTraining_vierklänge.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumDurchgangszahlTraining_vierklänge.Name = "NumDurchgangszahlTraining_vierklänge"
        Me.NumDurchgangszahlTraining_vierklänge.Size = New System.Drawing.Size(56, 20)
        Me.NumDurchgangszahlTraining_vierklänge.TabIndex = 51
        Me.NumDurchgangszahlTraining_vierklänge.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Optionen_Vierklänge_trainieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 96)
        Me.Controls.Add(Me.cmdOptspeichernIntervalle)
        Me.Controls.Add(Me.LblTrainingAnzahlIntervalle)
        Me.Controls.Add(Me.NumDurchgangszahlTraining_vierklänge)
        Me.MaximumSize = New System.Drawing.Size(300, 134)
        Me.MinimumSize = New System.Drawing.Size(300, 134)
        Me.Name = "Optionen_Vierklänge_trainieren"
        Me.Text = "Optionen Vierklänge trainieren"
        CType(Me.NumDurchgangszahlTraining_vierklänge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdOptspeichernIntervalle As System.Windows.Forms.Button
    Friend WithEvents LblTrainingAnzahlIntervalle As System.Windows.Forms.Label
    Friend WithEvents NumDurchgangszahlTraining_vierklänge As System.Windows.Forms.NumericUpDown
End Class
