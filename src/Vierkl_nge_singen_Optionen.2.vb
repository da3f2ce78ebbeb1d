Partial Public Class Vierklänge_singen_Optionen
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumDurchgangszahl_Vierklänge As System.Windows.Forms.NumericUpDown

    Private Sub Vierklänge_singen_Optionen_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs)
        ' Saves however the window is closed.
        Daten_abspeichern()
    End Sub

    Private Sub Vierklänge_singen_Optionen_Load(sender As System.Object, e As System.EventArgs)
        Checkbox_Bestimmen_Vierklänge()

        Vierklänge_gemeinsame_Schritte.Durchgangszahl_bestimmen_Vierklänge()
        ' Setting Value throws ArgumentOutOfRangeException if the stored round count lies outside
        ' the control's Minimum and Maximum.
        NumDurchgangszahl_Vierklänge.Value = Vierklänge_gemeinsame_Schritte.Durchgangszahl_Vierklänge
    End Sub
End Class
