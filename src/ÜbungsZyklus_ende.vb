''' <summary>
''' Offers three exits after an exercise cycle: Button2 stops the whole program via End, Button1
''' closes only this form, and Button3 opens Intervalle_trainieren modally above it.
''' </summary>
Public Class ÜbungsZyklus_ende

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Intervalle_trainieren.ShowDialog()

    End Sub
End Class
