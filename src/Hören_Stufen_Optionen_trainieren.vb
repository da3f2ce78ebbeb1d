''' <summary>
''' Shows the training pass count from the shared XML document in a numeric control on load, and
''' writes the edited value back to the file when saved.
''' </summary>
Public Class Hören_Stufen_Optionen_trainieren

    Private Sub Hören_Stufen_Optionen_trainieren_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DurchgangszahlTraining_bestimmen_Stufenhoeren()
        NumDurchgangszahl_Stufenhoeren_Trainieren.Value = DurchgangszahlTraining_Stufenhoeren
    End Sub

    Private Sub cmdOptspeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOptspeichern.Click
        ' Index 1 is the training pass count entry; index 0 holds the regular pass count.
        XDoc_Stufenhoeren.<Intervalldaten>.<durchgangszahl>.ElementAtOrDefault(1).<Durchgang>.Value = NumDurchgangszahl_Stufenhoeren_Trainieren.Value
        XML_Speichern_Stufenhoeren()
    End Sub
End Class
