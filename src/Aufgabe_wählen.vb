''' <summary>
''' A menu form in which each button except the end button hides this window, opens another form
''' modally, and shows this window again once that form closes, while the end button stops the whole
''' program.
''' </summary>
Public Class Aufgabe_wählen

    ''' <summary>
    ''' The End statement halts the process at once, so no closing events of open forms run.
    ''' </summary>
    Private Sub cmdEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnde.Click
        End
    End Sub

    Private Sub cmdIntervallesingen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIntervallesingen.Click
        ' Hiding first leaves only the opened form on screen.
        Me.Visible = False
        ' ShowDialog blocks until that form closes, so the restore below runs only afterwards.
        Intervalle_singen.ShowDialog()
        Me.Visible = True
    End Sub

    Private Sub cmdDreiklängesingen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDreiklängesingen.Click
        Me.Visible = False
        Dreiklänge_singen.ShowDialog()
        Me.Visible = True
    End Sub

    Private Sub cmdVierklängesingen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVierklängesingen.Click
        Me.Visible = False
        Vierklänge_singen.ShowDialog()
        Me.Visible = True
    End Sub

    Private Sub cmdStufensingen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStufensingen.Click
        Me.Visible = False
        Stufensingen2.ShowDialog()
        Me.Visible = True
    End Sub

    Private Sub cmdStufenhören_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStufenhören.Click
        Me.Visible = False
        Stufen_hören.ShowDialog()
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' New exercise buttons should repeat this hide, show and restore sequence so the menu comes
    ''' back.
    ''' </summary>
    Private Sub cmdTonalimaginieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTonalimaginieren.Click
        Me.Visible = False
        Tonalimaginieren.ShowDialog()
        Me.Visible = True
    End Sub
End Class
