''' <summary>
''' Offers the next step after a cycle. CmdDurWahl and CmdMollwahl set Geschlechtsmarker to "Dur" or
''' "Moll", relabel Stufensingen2's toggle button so the chosen mode appears between dashes and the
''' other keeps the ampersand access key, reset its task prompt, then close. CmdTrainingslager
''' closes this form before showing Trainingslager_Stufen modally, and Cmdbeenden stops the whole
''' program via End.
''' </summary>
Public Class Übungszyklus_Stufen_Ende

    Private Sub CmdMollwahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdMollwahl.Click
        Geschlechtsmarker = "Moll"
        Stufensingen2.lblAufgabe.Text = "Drücke den Aufgabeknopf oder die Taste G"
        Stufensingen2.cmdGeschlechtswahl.Text = "&Dur" & vbCrLf & "-Moll-"
        Me.Close()
    End Sub

    Private Sub Cmdbeenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmdbeenden.Click
        End
    End Sub

    Private Sub CmdTrainingslager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTrainingslager.Click
        Me.Close()
        Trainingslager_Stufen.ShowDialog()
    End Sub

    Private Sub CmdDurWahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDurWahl.Click
        Geschlechtsmarker = "Dur"
        Stufensingen2.cmdGeschlechtswahl.Text = "-Dur-" & vbCrLf & "&Moll"
        Stufensingen2.lblAufgabe.Text = "Drücke den Aufgabeknopf oder die Taste G"
        Me.Close()

    End Sub
End Class
