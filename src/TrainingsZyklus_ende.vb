''' <summary>
''' Offers three exits when a training cycle ends: Button2 terminates the whole program with End,
''' Button1 closes Intervalle_trainieren and then this form, and Button3 closes only this dialog.
''' </summary>
Public Class TrainingsZyklus_ende


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Intervalle_trainieren.Close()
        Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Close()
    End Sub
End Class
