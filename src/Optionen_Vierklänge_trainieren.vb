''' <summary>
''' On load, calls the routine that determines the training pass count and shows
''' DurchgangszahlTraining_Vierklänge in the numeric field. The save button only closes the form, so
''' the write happens in FormClosing, which also runs when the form is closed other ways than the
''' button. There the determine routine runs again, then the field value goes into the second
''' Durchgang element of XDoc_Vierklänge before the XML is saved.
''' </summary>
Public Class Optionen_Vierklänge_trainieren

    Private Sub Optionen_Vierklänge_trainieren_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        DurchgangszahlTraining_bestimmen_Vierklänge()
        ' Index 1 is the second Durchgang element, the training count that
        ' DurchgangszahlTraining_bestimmen_Vierklänge reads.
        XDoc_Vierklänge.<Vierklängedaten>.<durchgangszahl>.<Durchgang>(1).Value = NumDurchgangszahlTraining_vierklänge.Value
        XML_Speichern_Vierklänge()

    End Sub
    Private Sub Optionen_Vierklänge_trainieren_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DurchgangszahlTraining_bestimmen_Vierklänge()
        NumDurchgangszahlTraining_vierklänge.Value = DurchgangszahlTraining_Vierklänge
    End Sub

    Private Sub cmdOptspeichernIntervalle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOptspeichernIntervalle.Click
        Me.Close()
    End Sub

    Private Sub NumDurchgangszahlTraining_vierklänge_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumDurchgangszahlTraining_vierklänge.ValueChanged

    End Sub

    Private Sub LblTrainingAnzahlIntervalle_Click(sender As System.Object, e As System.EventArgs) Handles LblTrainingAnzahlIntervalle.Click

    End Sub
End Class
