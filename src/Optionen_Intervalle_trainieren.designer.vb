<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Optionen_Intervalle_trainieren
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
        Me.LblTrainingAnzahlIntervalle = New System.Windows.Forms.Label
        Me.NumDurchgangszahlTrainingINtervalle = New System.Windows.Forms.NumericUpDown
        Me.cmdOptspeichernIntervalle = New System.Windows.Forms.Button
        CType(Me.NumDurchgangszahlTrainingINtervalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTrainingAnzahlIntervalle
        '
        Me.LblTrainingAnzahlIntervalle.AutoSize = True
        Me.LblTrainingAnzahlIntervalle.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTrainingAnzahlIntervalle.Location = New System.Drawing.Point(74, 16)
        Me.LblTrainingAnzahlIntervalle.Name = "LblTrainingAnzahlIntervalle"
        Me.LblTrainingAnzahlIntervalle.Size = New System.Drawing.Size(118, 16)
        Me.LblTrainingAnzahlIntervalle.TabIndex = 5
        Me.LblTrainingAnzahlIntervalle.Text = "Wie viele Durchgänge?"
        '
        'NumDurchgangszahlTrainingINtervalle
        '
        Me.NumDurchgangszahlTrainingINtervalle.Location = New System.Drawing.Point(12, 12)
        Me.NumDurchgangszahlTrainingINtervalle.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumDurchgangszahlTrainingINtervalle.Name = "NumDurchgangszahlTrainingINtervalle"
        Me.NumDurchgangszahlTrainingINtervalle.Size = New System.Drawing.Size(56, 20)
        Me.NumDurchgangszahlTrainingINtervalle.TabIndex = 4
        Me.NumDurchgangszahlTrainingINtervalle.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmdOptspeichernIntervalle
        '
        Me.cmdOptspeichernIntervalle.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.cmdOptspeichernIntervalle.Location = New System.Drawing.Point(105, 61)
        Me.cmdOptspeichernIntervalle.Name = "cmdOptspeichernIntervalle"
        Me.cmdOptspeichernIntervalle.Size = New System.Drawing.Size(75, 23)
        Me.cmdOptspeichernIntervalle.TabIndex = 47
        Me.cmdOptspeichernIntervalle.Text = "Speichern"
        Me.cmdOptspeichernIntervalle.UseVisualStyleBackColor = True
        '
        'Optionen_Intervalle_trainieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 96)
        Me.Controls.Add(Me.cmdOptspeichernIntervalle)
        Me.Controls.Add(Me.LblTrainingAnzahlIntervalle)
        Me.Controls.Add(Me.NumDurchgangszahlTrainingINtervalle)
        Me.MaximumSize = New System.Drawing.Size(300, 134)
        Me.MinimumSize = New System.Drawing.Size(300, 134)
        Me.Name = "Optionen_Intervalle_trainieren"
        Me.Text = "Optionen Intervalle trainieren"
        CType(Me.NumDurchgangszahlTrainingINtervalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTrainingAnzahlIntervalle As System.Windows.Forms.Label
    Friend WithEvents NumDurchgangszahlTrainingINtervalle As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdOptspeichernIntervalle As System.Windows.Forms.Button
End Class
