''' <summary>
''' Handles the choices after a stage training cycle. The Dur and Moll buttons store the mode in
''' gemeinsameaufgaben_Stufen.Geschlechtsmarker, mark it with dashes on Stufensingen2's toggle
''' caption (the other mode keeps its &amp; access key), show Stufensingen2, then close
''' Trainingslager_Stufen and this form. Cmdbeenden ends the program, and CmdTrainingslager closes
''' only this dialog.
''' </summary>
Public Class Trainingszyklus_Stufen_Ende

    Private Sub CmdDurWahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDurWahl.Click
        gemeinsameaufgaben_Stufen.Geschlechtsmarker = "Dur"
        Stufensingen2.cmdGeschlechtswahl.Text = "-Dur-" & vbCrLf & "&Moll"


        Stufensingen2.Show()

        Trainingslager_Stufen.Close()
        Close()


    End Sub

    Private Sub CmdMollwahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdMollwahl.Click


        gemeinsameaufgaben_Stufen.Geschlechtsmarker = "Moll"
        Stufensingen2.cmdGeschlechtswahl.Text = "&Dur" & vbCrLf & "-Moll-"


        Stufensingen2.Show()

        Trainingslager_Stufen.Close()

        Close()


    End Sub

    Private Sub Cmdbeenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmdbeenden.Click
        End
    End Sub

    Private Sub CmdTrainingslager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTrainingslager.Click
        Close()


    End Sub
End Class
