''' <summary>
''' Edits the training pass count kept in the second Durchgang element of the shared XML document:
''' Load copies it into the numeric control, and closing writes it back and saves.
''' </summary>
Public Class Tonalimaginieren_Training_OPtionen
    Private Sub Tonalimaginieren_Training_OPtionen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        DurchgangszahlTraining_bestimmen_Tonalimaginieren()
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<durchgangszahl>.<Durchgang>(1).Value = NumDurchgangszahlTraining_Tonalimaginieren.Value
        XML_Speichern_Tonalimaginieren()
    End Sub
    Private Sub Tonalimaginieren_Training_OPtionen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        DurchgangszahlTraining_bestimmen_Tonalimaginieren()

        NumDurchgangszahlTraining_Tonalimaginieren.Value = DurchgangszahlTraining_Tonalimaginieren

    End Sub

    ''' <summary>
    ''' Only closes the form. Saving happens in FormClosing, so every way of closing saves.
    ''' </summary>
    Private Sub cmdOptspeichernIntervalle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOptspeichernIntervalle.Click
        Me.Close()
    End Sub

End Class
