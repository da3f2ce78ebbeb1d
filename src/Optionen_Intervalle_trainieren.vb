''' <summary>
''' Edits the interval-training pass count: loading fills the numeric control from
''' DurchgangszahlTraining, and both the button and closing write it into the second Durchgang
''' element (index 1 is zero-based) of XDoc1, then save.
''' </summary>
Public Class Optionen_Intervalle_trainieren

    Private Sub cmdOptspeichernIntervalle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOptspeichernIntervalle.Click
        XDoc1.<Intervalldaten>.<durchgangszahl>.<Durchgang>(1).Value = NumDurchgangszahlTrainingINtervalle.Value
        XML_Speichern()
        ' Closing raises FormClosing, which writes and saves the same value again.
        Me.Close()
    End Sub

    Private Sub Optionen_Intervalle_trainieren_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        XDoc1.<Intervalldaten>.<durchgangszahl>.<Durchgang>(1).Value = NumDurchgangszahlTrainingINtervalle.Value
        XML_Speichern()
    End Sub

    Private Sub Optionen_Intervalle_trainieren_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run first so DurchgangszahlTraining holds the current count.
        DurchgangszahlTraining_bestimmen()
        NumDurchgangszahlTrainingINtervalle.Value = DurchgangszahlTraining
    End Sub
End Class
