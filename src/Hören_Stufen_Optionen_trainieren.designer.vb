<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hören_Stufen_Optionen_trainieren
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
        Me.cmdOptspeichern = New System.Windows.Forms.Button()
        Me.LblTrainingAnzahlStufen = New System.Windows.Forms.Label()
        Me.NumDurchgangszahl_Stufenhoeren_Trainieren = New System.Windows.Forms.NumericUpDown()
        CType(Me.NumDurchgangszahl_Stufenhoeren_Trainieren, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdOptspeichern
        '
        Me.cmdOptspeichern.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.cmdOptspeichern.Location = New System.Drawing.Point(105, 55)
        Me.cmdOptspeichern.Name = "cmdOptspeichern"
        Me.cmdOptspeichern.Size = New System.Drawing.Size(75, 23)
        Me.cmdOptspeichern.TabIndex = 49
        Me.cmdOptspeichern.Text = "Speichern"
        Me.cmdOptspeichern.UseVisualStyleBackColor = True
        '
        'LblTrainingAnzahlStufen
        '
        Me.LblTrainingAnzahlStufen.AutoSize = True
        Me.LblTrainingAnzahlStufen.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTrainingAnzahlStufen.Location = New System.Drawing.Point(74, 16)
        Me.LblTrainingAnzahlStufen.Name = "LblTrainingAnzahlStufen"
        Me.LblTrainingAnzahlStufen.Size = New System.Drawing.Size(121, 16)
        Me.LblTrainingAnzahlStufen.TabIndex = 48
        Me.LblTrainingAnzahlStufen.Text = "Wie viele Durchgänge? "
        '
        'NumDurchgangszahl_Stufenhoeren_Trainieren
        '
        Me.NumDurchgangszahl_Stufenhoeren_Trainieren.Location = New System.Drawing.Point(12, 12)
        Me.NumDurchgangszahl_Stufenhoeren_Trainieren.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumDurchgangszahl_Stufenhoeren_Trainieren.Name = "NumDurchgangszahl_Stufenhoeren_Trainieren"
        Me.NumDurchgangszahl_Stufenhoeren_Trainieren.Size = New System.Drawing.Size(56, 20)
        Me.NumDurchgangszahl_Stufenhoeren_Trainieren.TabIndex = 47
        Me.NumDurchgangszahl_Stufenhoeren_Trainieren.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Hören_Stufen_Optionen_trainieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 96)
        Me.Controls.Add(Me.cmdOptspeichern)
        Me.Controls.Add(Me.LblTrainingAnzahlStufen)
        Me.Controls.Add(Me.NumDurchgangszahl_Stufenhoeren_Trainieren)
        Me.MaximumSize = New System.Drawing.Size(300, 134)
        Me.MinimumSize = New System.Drawing.Size(300, 134)
        Me.Name = "Hören_Stufen_Optionen_trainieren"
        Me.Text = "Optionen Stufenhören trainieren"
        CType(Me.NumDurchgangszahl_Stufenhoeren_Trainieren, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdOptspeichern As System.Windows.Forms.Button
    Friend WithEvents LblTrainingAnzahlStufen As System.Windows.Forms.Label
    Friend WithEvents NumDurchgangszahl_Stufenhoeren_Trainieren As System.Windows.Forms.NumericUpDown
End Class
