<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Übungszyklus_Stufen_Ende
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
        Me.CmdTrainingslager = New System.Windows.Forms.Button()
        Me.Cmdbeenden = New System.Windows.Forms.Button()
        Me.CmdDurWahl = New System.Windows.Forms.Button()
        Me.CmdMollwahl = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CmdTrainingslager
        '
        Me.CmdTrainingslager.Location = New System.Drawing.Point(11, 96)
        Me.CmdTrainingslager.Name = "CmdTrainingslager"
        Me.CmdTrainingslager.Size = New System.Drawing.Size(126, 23)
        Me.CmdTrainingslager.TabIndex = 5
        Me.CmdTrainingslager.Text = "&Trainingslager!"
        Me.CmdTrainingslager.UseVisualStyleBackColor = True
        '
        'Cmdbeenden
        '
        Me.Cmdbeenden.Location = New System.Drawing.Point(11, 67)
        Me.Cmdbeenden.Name = "Cmdbeenden"
        Me.Cmdbeenden.Size = New System.Drawing.Size(126, 23)
        Me.Cmdbeenden.TabIndex = 4
        Me.Cmdbeenden.Text = "&Schluß jetzt!"
        Me.Cmdbeenden.UseVisualStyleBackColor = True
        '
        'CmdDurWahl
        '
        Me.CmdDurWahl.Location = New System.Drawing.Point(12, 9)
        Me.CmdDurWahl.Name = "CmdDurWahl"
        Me.CmdDurWahl.Size = New System.Drawing.Size(126, 23)
        Me.CmdDurWahl.TabIndex = 3
        Me.CmdDurWahl.Text = "Eine Runde &Dur!"
        Me.CmdDurWahl.UseVisualStyleBackColor = True
        '
        'CmdMollwahl
        '
        Me.CmdMollwahl.Location = New System.Drawing.Point(11, 38)
        Me.CmdMollwahl.Name = "CmdMollwahl"
        Me.CmdMollwahl.Size = New System.Drawing.Size(126, 23)
        Me.CmdMollwahl.TabIndex = 6
        Me.CmdMollwahl.Text = "EIne Runde &Moll!"
        Me.CmdMollwahl.UseVisualStyleBackColor = True
        '
        'Übungszyklus_Stufen_Ende
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(149, 129)
        Me.Controls.Add(Me.CmdMollwahl)
        Me.Controls.Add(Me.CmdTrainingslager)
        Me.Controls.Add(Me.Cmdbeenden)
        Me.Controls.Add(Me.CmdDurWahl)
        Me.Name = "Übungszyklus_Stufen_Ende"
        Me.Text = "Übungszyklus_Stufen_Ende"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CmdTrainingslager As System.Windows.Forms.Button
    Friend WithEvents Cmdbeenden As System.Windows.Forms.Button
    Friend WithEvents CmdDurWahl As System.Windows.Forms.Button
    Friend WithEvents CmdMollwahl As System.Windows.Forms.Button
End Class
