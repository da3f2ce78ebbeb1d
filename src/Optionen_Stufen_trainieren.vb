''' <summary>
''' On load, calls the routine that determines the training pass count and shows that count in a
''' numeric field; the save button writes the field value into the second Durchgang element of
''' XDoc_Stufen, then stores the XML.
''' </summary>
Public Class Optionen_Stufen_Trainieren

    Private Sub Optionen_Stufen_Trainieren_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        gemeinsameaufgaben_Stufen.DurchgangszahlTraining_bestimmen_Stufen()
        NumDurchgangszahl_Stufen_Trainieren.Value = gemeinsameaufgaben_Stufen.DurchgangszahlTraining_Stufen

    End Sub

    Private Sub cmdOptspeichern_Click(sender As System.Object, e As System.EventArgs) Handles cmdOptspeichern.Click
        XDoc_Stufen.<Intervalldaten>.<durchgangszahl>.<Durchgang>(1).Value = NumDurchgangszahl_Stufen_Trainieren.Value
        XML_Speichern_Stufen()

    End Sub
End Class
