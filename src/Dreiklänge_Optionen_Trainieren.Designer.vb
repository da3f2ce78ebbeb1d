<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dreiklänge_Optionen_Trainieren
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
        Me.cmdOptspeichernIntervalle = New System.Windows.Forms.Button()
        Me.LblTrainingAnzahlIntervalle = New System.Windows.Forms.Label()
        Me.NumDurchgangszahlTraining_Dreiklänge = New System.Windows.Forms.NumericUpDown()
        CType(Me.NumDurchgangszahlTraining_Dreiklänge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdOptspeichernIntervalle
        '
        Me.cmdOptspeichernIntervalle.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.cmdOptspeichernIntervalle.Location = New System.Drawing.Point(105, 61)
        Me.cmdOptspeichernIntervalle.Name = "cmdOptspeichernIntervalle"
        Me.cmdOptspeichernIntervalle.Size = New System.Drawing.Size(75, 23)
        Me.cmdOptspeichernIntervalle.TabIndex = 50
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
        Me.LblTrainingAnzahlIntervalle.TabIndex = 49
        Me.LblTrainingAnzahlIntervalle.Text = "Wie viele Durchgänge?"
        '
        'NumDurchgangszahlTraining_Dreiklänge
        '
        Me.NumDurchgangszahlTraining_Dreiklänge.Location = New System.Drawing.Point(12, 12)
        Me.NumDurchgangszahlTraining_Dreiklänge.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumDurchgangszahlTraining_Dreiklänge.Name = "NumDurchgangszahlTraining_Dreiklänge"
        Me.NumDurchgangszahlTraining_Dreiklänge.Size = New System.Drawing.Size(56, 20)
        Me.NumDurchgangszahlTraining_Dreiklänge.TabIndex = 48
        Me.NumDurchgangszahlTraining_Dreiklänge.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Dreiklänge_Optionen_Trainieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 96)
        Me.Controls.Add(Me.cmdOptspeichernIntervalle)
        Me.Controls.Add(Me.LblTrainingAnzahlIntervalle)
        Me.Controls.Add(Me.NumDurchgangszahlTraining_Dreiklänge)
        Me.MaximumSize = New System.Drawing.Size(300, 134)
        Me.MinimumSize = New System.Drawing.Size(300, 134)
        Me.Name = "Dreiklänge_Optionen_Trainieren"
        Me.Text = "Optionen Dreiklänge Trainieren"
        CType(Me.NumDurchgangszahlTraining_Dreiklänge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdOptspeichernIntervalle As System.Windows.Forms.Button
    Friend WithEvents LblTrainingAnzahlIntervalle As System.Windows.Forms.Label
    Friend WithEvents NumDurchgangszahlTraining_Dreiklänge As System.Windows.Forms.NumericUpDown
End Class
