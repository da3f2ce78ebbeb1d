''' <summary>
''' Runs a seventh-chord singing drill. It draws one of 80 tasks at random, weighted by per-task
''' levels kept in shared arrays. From a random root inside the configured note range it derives
''' four note file names and plays them on media players of the Vierklänge_trainieren form. The good
''' and bad buttons lower or raise the task's level, copy all levels into the shared XML document
''' and save it. Then they either pose the next task or close a round after
''' Durchgangszahl_Vierklänge ratings. Tasks and boundary notes must be read, as Load does, before a
''' task can be posed.
''' </summary>
Public Class Vierklänge_singen
    ''' <summary>
    ''' Counts ratings in the current round and is checked against Durchgangszahl_Vierklänge after
    ''' each rating.
    ''' </summary>
    Private Stoppzahl As Integer = 1

    Private Sub Vierklänge_singen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Randomize seeds Rnd so that task and root choices differ between runs.
        Randomize()
        Aufgabenauslesen_Vierklänge()
        Grenztöneauslesen_Vierklänge()
        Grenztöneberechnen_Vierklänge()
        lblAufgabe.Text = "Klicke den Knopf Aufgabe oder drücke die Taste G"
        cmdAufgaben_Vierklänge.Text = "Auf-" & vbCrLf & "&gabe"
        Durchgangszahl_bestimmen_Vierklänge()
    End Sub
    ''' <summary>
    ''' Each task owns a slice (Range1, Range2] of the level total, as wide as its level. For levels
    ''' 1, 2, 1 the slices are (0,1], (1,3], (3,4], so a draw of 2.5 picks task 1. A draw of 0
    ''' matches no slice, so the text stays empty and Abstand_Vierklänge stays 0.
    ''' </summary>
    Private Sub Aufgabestellen_Vierklänge()
        Dim i As Integer
        Range = 0
        For i = 0 To 79
            Range = Range + Level_Vierklänge(i)
        Next i
        Aufgabenbestimmer_Vierklänge = Rnd() * Range
        Aufgabentext_Vierklänge = ""
        Abstand_Vierklänge = 0
        Dim Range1, Range2 As Single
        For i = 0 To 79
            Range1 = 0
            For s = 0 To i - 1
                Range1 = Range1 + Level_Vierklänge(s)
            Next s
            Range2 = 0
            For s = 0 To i
                Range2 = Range2 + Level_Vierklänge(s)
            Next s
            If Aufgabenbestimmer_Vierklänge <= Range2 And Aufgabenbestimmer_Vierklänge > Range1 Then
                Aufgabentext_Vierklänge = Textaufgabe_Vierklänge(i)
                Abstand_Vierklänge = Distanz_3_Vierklänge(i)
                Abstand_Terz_Vierklänge = Distanz_1_Vierklänge(i)
                Abstand_Quint_Vierklänge = Distanz_2_Vierklänge(i)
            End If
        Next i
        ' Places the root so the seventh stays within Tiefton..Hochton. With Tiefton 40, Hochton
        ' 70 and distance 10, the root falls in 40..60. With distance -10 it falls in 50..70,
        ' putting the seventh at 40..60. The third and fifth are not range-checked.
        If Abstand_Vierklänge < 0 Then
            Spanne_Vierklänge = (Hochton_Vierklänge - (Tiefton_Vierklänge - Abstand_Vierklänge))
            Grundton_Vierklänge = (Tiefton_Vierklänge - Abstand_Vierklänge + Rnd() * Spanne_Vierklänge)
        Else
            Spanne_Vierklänge = (Hochton_Vierklänge - Abstand_Vierklänge - Tiefton_Vierklänge)
            Grundton_Vierklänge = (Tiefton_Vierklänge + Rnd() * Spanne_Vierklänge)
        End If

        ' Notes are numbers, and each file name is its note number plus ".mp3".
        Terzton_Vierklänge = (Grundton_Vierklänge + Abstand_Terz_Vierklänge)
        Quintton_Vierklänge = (Grundton_Vierklänge + Abstand_Quint_Vierklänge)
        Septton_Vierklänge = (Grundton_Vierklänge + Abstand_Vierklänge)
        Grundtondatei_Vierklänge = CStr(Grundton_Vierklänge) & ".mp3"
        Terzdatei_Vierklänge = CStr(Terzton_Vierklänge) & ".mp3"
        Quintdatei_Vierklänge = CStr(Quintton_Vierklänge) & ".mp3"
        Septdatei_Vierklänge = CStr(Septton_Vierklänge) & ".mp3"
        lblAufgabe.Text = Aufgabentext_Vierklänge
        ' The root is played at once on this form's own player.
        AxWindowsMediaPlayer1.URL = Grundtondatei_Vierklänge
    End Sub
    Private Sub cmdAufgaben_Vierklänge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAufgaben_Vierklänge.Click
        Aufgabestellen_Vierklänge()
    End Sub
    Private Sub cmdGrundton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrundton.Click
        ' An empty file name means no task has been posed yet, so one is posed before playing.
        If Grundtondatei_Vierklänge = "" Then
            Aufgabestellen_Vierklänge()
        End If
        Vierklänge_trainieren.AxWindowsMediaPlayer1.URL = Grundtondatei_Vierklänge
    End Sub
    Private Sub cmdTerz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerz.Click
        If Terzdatei_Vierklänge = "" Then
            Aufgabestellen_Vierklänge()
        End If
        Vierklänge_trainieren.AxWindowsMediaPlayer2.URL = Terzdatei_Vierklänge
    End Sub
    Private Sub CmdQuinte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdQuinte.Click
        If Quintdatei_Vierklänge = "" Then
            Aufgabestellen_Vierklänge()
        End If
        Vierklänge_trainieren.AxWindowsMediaPlayer3.URL = Quintdatei_Vierklänge
    End Sub
    Private Sub Cmdgut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmdgut.Click
        Dim i As Integer
        For i = 0 To 79
            ' Only the current task is lowered, by 0.1 and only while above 1, so its weight stops
            ' near 1. Every nonzero level is written to its XML element by index, and the file is
            ' saved on each pass of the loop.
            If Aufgabentext_Vierklänge = Textaufgabe_Vierklänge(i) And Level_Vierklänge(i) > 1 Then
                Level_Vierklänge(i) = Level_Vierklänge(i) - 0.1
            End If
            If Level_Vierklänge(i) <> 0 Then
                XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>.ElementAtOrDefault(i).<Level>.Value = Level_Vierklänge(i)
            End If
            XML_Speichern_Vierklänge()
        Next i
        Stoppzahl = Stoppzahl + 1
        ' Stoppzahl starts at 1 and is reset to 1, so every cycle is Durchgangszahl ratings.
        If Stoppzahl >= Durchgangszahl_Vierklänge + 1 Then
            Zyklus_ende.ShowDialog()
            lblAufgabe.Text = "Drücke die Taste G zum Weitermachen"
            Stoppzahl = 1
        Else
            Aufgabestellen_Vierklänge()
        End If
    End Sub
    Private Sub cmdschlecht_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdschlecht.Click
        Dim i As Integer
        For i = 0 To 79
            ' A bad rating raises the task by 0.2 while below 16, then opens the training dialog
            ' modally with the task's 1-based index in Übergabe_Vierklänge, which is reset to 1
            ' after it closes.
            If Aufgabentext_Vierklänge = Textaufgabe_Vierklänge(i) And Level_Vierklänge(i) < 16 Then
                Level_Vierklänge(i) = Level_Vierklänge(i) + 0.2
                Übergabe_Vierklänge = i + 1
                Vierklänge_trainieren.ShowDialog()
                Übergabe_Vierklänge = 1
            End If
            If Level_Vierklänge(i) <> 0 Then
                XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>.ElementAtOrDefault(i).<Level>.Value = Level_Vierklänge(i)
            End If
            XML_Speichern_Vierklänge()
        Next i
        Stoppzahl = Stoppzahl + 1
        ' Same round check as for a good rating: after Durchgangszahl_Vierklänge ratings the end
        ' dialog shows and the counter restarts.
        If Stoppzahl >= Durchgangszahl_Vierklänge + 1 Then
            Zyklus_ende.ShowDialog()
            lblAufgabe.Text = "Drücke die Taste G zum Weitermachen"
            Stoppzahl = 1
        Else
            Aufgabestellen_Vierklänge()
        End If
    End Sub
    Private Sub cmdEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnde.Click
        Close()
    End Sub
    Private Sub AuswertungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuswertungToolStripMenuItem.Click
        Vierklänge_trainieren.ShowDialog()
    End Sub
    Private Sub AuswertungToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuswertungToolStripMenuItem1.Click
        Vierklänge_auswerten.ShowDialog()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Starts an arpeggio. The root plays now, and each timer tick plays the next note (third,
        ' fifth, seventh), stops its own timer and starts the next one, so the spacing depends on
        ' the timers' intervals.
        Vierklänge_trainieren.AxWindowsMediaPlayer4.URL = Grundtondatei_Vierklänge
        Timer1.Start()
    End Sub
    Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Vierklänge_trainieren.AxWindowsMediaPlayer3.URL = Terzdatei_Vierklänge
        Timer1.Stop()
        Timer2.Start()
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Vierklänge_trainieren.AxWindowsMediaPlayer2.URL = Quintdatei_Vierklänge
        Timer2.Stop()
        Timer3.Start()
    End Sub
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Vierklänge_trainieren.AxWindowsMediaPlayer5.URL = Septdatei_Vierklänge
        Timer3.Stop()
    End Sub
    Private Sub OptionenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionenToolStripMenuItem.Click
        Vierklänge_singen_Optionen.ShowDialog()
        ' Task data and round count are reread so that changes made in the options dialog take
        ' effect.
        Aufgabenauslesen_Vierklänge()
        Durchgangszahl_bestimmen_Vierklänge()
    End Sub
    Private Sub CmdSepte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSepte.Click
        ' Plays the seventh of the current task, reusing the player the arpeggio uses for the
        ' root.
        Vierklänge_trainieren.AxWindowsMediaPlayer4.URL = Septdatei_Vierklänge
    End Sub
End Class
