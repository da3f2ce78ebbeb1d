<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Optionen_Stufen_Trainieren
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
        Me.LblTrainingAnzahlStufen = New System.Windows.Forms.Label()
        Me.NumDurchgangszahl_Stufen_Trainieren = New System.Windows.Forms.NumericUpDown()
        Me.cmdOptspeichern = New System.Windows.Forms.Button()
        CType(Me.NumDurchgangszahl_Stufen_Trainieren, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTrainingAnzahlStufen
        '
        Me.LblTrainingAnzahlStufen.AutoSize = True
        Me.LblTrainingAnzahlStufen.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTrainingAnzahlStufen.Location = New System.Drawing.Point(74, 16)
        Me.LblTrainingAnzahlStufen.Name = "LblTrainingAnzahlStufen"
        Me.LblTrainingAnzahlStufen.Size = New System.Drawing.Size(121, 16)
        Me.LblTrainingAnzahlStufen.TabIndex = 5
        Me.LblTrainingAnzahlStufen.Text = "Wie viele Durchgänge? "
        '
        'NumDurchgangszahl_Stufen_Trainieren
        '
        Me.NumDurchgangszahl_Stufen_Trainieren.Location = New System.Drawing.Point(12, 12)
        Me.NumDurchgangszahl_Stufen_Trainieren.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumDurchgangszahl_Stufen_Trainieren.Name = "NumDurchgangszahl_Stufen_Trainieren"
        Me.NumDurchgangszahl_Stufen_Trainieren.Size = New System.Drawing.Size(56, 20)
        Me.NumDurchgangszahl_Stufen_Trainieren.TabIndex = 4
        Me.NumDurchgangszahl_Stufen_Trainieren.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmdOptspeichern
        '
        Me.cmdOptspeichern.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.cmdOptspeichern.Location = New System.Drawing.Point(105, 55)
        Me.cmdOptspeichern.Name = "cmdOptspeichern"
        Me.cmdOptspeichern.Size = New System.Drawing.Size(75, 23)
        Me.cmdOptspeichern.TabIndex = 46
        Me.cmdOptspeichern.Text = "Speichern"
        Me.cmdOptspeichern.UseVisualStyleBackColor = True
        '
        'Optionen_Stufen_Trainieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 96)
        Me.Controls.Add(Me.cmdOptspeichern)
        Me.Controls.Add(Me.LblTrainingAnzahlStufen)
        Me.Controls.Add(Me.NumDurchgangszahl_Stufen_Trainieren)
        Me.MaximumSize = New System.Drawing.Size(300, 134)
        Me.MinimumSize = New System.Drawing.Size(300, 134)
        Me.Name = "Optionen_Stufen_Trainieren"
        Me.Text = "Optionen Stufen Trainieren"
        CType(Me.NumDurchgangszahl_Stufen_Trainieren, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTrainingAnzahlStufen As System.Windows.Forms.Label
    Friend WithEvents NumDurchgangszahl_Stufen_Trainieren As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdOptspeichern As System.Windows.Forms.Button
End Class
