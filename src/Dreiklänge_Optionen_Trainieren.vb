''' <summary>
''' Loads the triad training pass count into a numeric control and, on closing, writes it back into
''' the triad XML and saves it.
''' </summary>
Public Class Dreiklänge_Optionen_Trainieren
    Private Sub Dreiklänge_Optionen_Trainieren_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        DurchgangszahlTraining_bestimmen_Dreiklänge()
        ' Index 1 targets the second Durchgang element under durchgangszahl.
        XDoc_Dreiklänge.<Dreiklangdaten>.<durchgangszahl>.<Durchgang>(1).Value = NumDurchgangszahlTraining_Dreiklänge.Value
        XML_Speichern_Dreiklänge()
    End Sub

    Private Sub Dreiklänge_Optionen_Trainieren_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        DurchgangszahlTraining_bestimmen_Dreiklänge()
        NumDurchgangszahlTraining_Dreiklänge.Value = DurchgangszahlTraining_Dreiklänge
    End Sub

    Private Sub cmdOptspeichernIntervalle_Click(sender As System.Object, e As System.EventArgs) Handles cmdOptspeichernIntervalle.Click
        ' Closing raises FormClosing, which performs the save.
        Close()
    End Sub
End Class
