' Options form for four-note chord singing: loading sets the checkboxes and shows the shared round
' count, closing saves the data, and the reset button sets each task's Level to 6 before writing
' the XML.
Partial Public Class Vierklänge_singen_Optionen

    Friend WithEvents NumDurchgangszahl_Vierklänge As System.Windows.Forms.NumericUpDown

    Private Sub Vierklänge_singen_Optionen_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Daten_abspeichern()
    End Sub

    Private Sub Vierklänge_singen_Optionen_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Checkbox_Bestimmen_Vierklänge()

        ' The round count must be computed first, because the next line reads it.
        Vierklänge_gemeinsame_Schritte.Durchgangszahl_bestimmen_Vierklänge()
        NumDurchgangszahl_Vierklänge.Value = Vierklänge_gemeinsame_Schritte.Durchgangszahl_Vierklänge
    End Sub

    Private Sub cmdVierklänge_Rücksetzen_Click(sender As Object, e As System.EventArgs) Handles cmdVierklänge_Rücksetzen.Click
        ' Only Level of all 80 tasks is reset; the options and the round count are saved on close.
        For x = 0 To 79
            XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(x).<Level>.Value = 6
        Next
        ' Persists the reset at once, independently of the save on close.
        XML_Speichern_Vierklänge()
    End Sub
End Class
