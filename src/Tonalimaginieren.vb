''' <summary>
''' Runs an ear-training drill that picks a weighted-random exercise from 38 slots, chooses a random
''' root tone inside the learner's range and plays it through a media player. The shared array
''' Level_Tonalimaginieren holds the weights. A good rating lowers the weight of the current
''' exercise and a bad one raises it, and each new value is written back to the XML document, so
''' exercises rated bad come up more often. The range limits must be read and computed at load
''' before any task is set. After Durchgangszahl_Tonalimaginieren ratings a cycle-end dialog appears
''' and no new task is set until one is requested.
''' </summary>
Public Class Tonalimaginieren
    ''' <summary>
    ''' Counts ratings in the current cycle, starting at 1.
    ''' </summary>
    Dim Stoppzahl As Integer = 1

    Private Sub Tonalimaginieren_singen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Randomize()
        Aufgabenauslesen_Tonalimaginieren()
        Grenztöneauslesen_Tonalimaginieren()
        Grenztöneberechnen_Tonalimaginieren()
        lblAufgabe.Text = "Klicke den Knopf Aufgabe oder drücke die Taste G"
        cmdAufgaben_Tonalimaginieren.Text = "Auf-" & vbNewLine & "&gabe"
        Durchgangszahl_bestimmen_Tonalimaginieren()


    End Sub

    Private Sub Aufgabestellen_Tonalimaginieren()
        Dim g As Integer
        Dim Suchsumme As Single
        Dim Suchsumme_1 As Single
        Dim e As Integer
        Dim t As Integer
        ' Range is the sum of all 38 weights, so Rnd() * Range lands somewhere in [0, Range).
        Range = 0
        For t = 0 To 37
            Range = Range + Level_Tonalimaginieren(t)
        Next
        Aufgabenbestimmer_Tonalimaginieren = Rnd() * Range
        Aufgabentext_Tonalimaginieren = ""
        Abstand_Tonalimaginieren = 0
        ' Slot g wins when the drawn value lies in (sum of weights 0..g-1, sum of weights 0..g].
        ' With weights 2, 1, 3 the bands are (0,2], (2,3] and (3,6], so 2.5 picks slot 1. A slot
        ' with weight 0 has an empty band and cannot be picked. A draw of exactly 0 matches no
        ' band, which leaves the text empty and the distance 0.
        For g = 0 To 37
            Suchsumme_1 = 0
            For e = 0 To g - 1
                Suchsumme_1 = Suchsumme_1 + Level_Tonalimaginieren(e)
            Next e
            Suchsumme = 0
            For t = 0 To g

                Suchsumme = Suchsumme + Level_Tonalimaginieren(t)
            Next t


            If Aufgabenbestimmer_Tonalimaginieren <= Suchsumme And Aufgabenbestimmer_Tonalimaginieren > Suchsumme_1 Then
                Aufgabentext_Tonalimaginieren = Textaufgabe_Tonalimaginieren(g)
                Abstand_Tonalimaginieren = Distanz_1_Tonalimaginieren(g)
                Abstand_Terz_Tonalimaginieren = Distanz_1_Tonalimaginieren(g)
            End If
        Next
        ' For a downward interval the lowest root is raised by the distance so the last tone stays
        ' at or above Tiefton. For example, with Tiefton 40, Hochton 70 and distance -5, the root
        ' falls in 45..70. For an upward interval the root stays at or below Hochton minus the
        ' distance.
        If Abstand_Tonalimaginieren < 0 Then
            Spanne_Tonalimaginieren = Hochton_Tonalimaginieren - (Tiefton_Tonalimaginieren - Abstand_Tonalimaginieren)
            Grundton_Tonalimaginieren = Tiefton_Tonalimaginieren - Abstand_Tonalimaginieren + Rnd() * Spanne_Tonalimaginieren

        Else
            Spanne_Tonalimaginieren = Hochton_Tonalimaginieren - Abstand_Tonalimaginieren - Tiefton_Tonalimaginieren
            Grundton_Tonalimaginieren = Tiefton_Tonalimaginieren + Rnd() * Spanne_Tonalimaginieren

        End If

        ' The last tone is the root plus the chosen distance, and both numbers become file names
        ' of the form number.mp3.
        Terzton_Tonalimaginieren = Grundton_Tonalimaginieren + Abstand_Terz_Tonalimaginieren
        Grundtondatei_Tonalimaginieren = Grundton_Tonalimaginieren & ".mp3"
        Terzdatei_Tonalimaginieren = Terzton_Tonalimaginieren & ".mp3"
        lblAufgabe.Text = "Stelle dir die Töne bis auf den letzen vor, den letzten singst Du." & vbNewLine & Aufgabentext_Tonalimaginieren
        ' Only the root is played here; cmdTerz plays the file for the last tone.
        AxWindowsMediaPlayer1.URL = Grundtondatei_Tonalimaginieren

    End Sub
    Private Sub cmdGrundton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' If no task exists yet, one is set first, and the jump then goes straight on to playback.
        If Grundtondatei_Tonalimaginieren = "" Then
            Aufgabestellen_Tonalimaginieren()


            GoTo 10

        End If
10:
        Tonalimaginieren_Trainingslager.AxWindowsMediaPlayer1.URL = Grundtondatei_Tonalimaginieren
    End Sub
    Private Sub cmdEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub AuswertungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Tonalimaginieren_Trainingslager.ShowDialog()

    End Sub

    Private Sub AuswertungToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub OptionenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionenToolStripMenuItem.Click
        Tonalimaginieren_Optionen.ShowDialog()
        ' Exercises are read again after the options dialog closes, so changed settings apply to
        ' the next task.
        Aufgabenauslesen_Tonalimaginieren()

    End Sub

    ''' <summary>
    ''' Plays the current root on the training dialog's player, and unlike cmdTerz it sets no task
    ''' when none exists.
    ''' </summary>
    Private Sub cmdGrundton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrundton.Click
        Tonalimaginieren_Trainingslager.AxWindowsMediaPlayer4.URL = Grundtondatei_Tonalimaginieren
    End Sub

    ''' <summary>
    ''' Read order matters, because Aufgabestellen relies on Tiefton and Hochton being computed
    ''' here.
    ''' </summary>
    Private Sub Tonalimaginieren_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Randomize()
        Aufgabenauslesen_Tonalimaginieren()
        Grenztöneauslesen_Tonalimaginieren()
        Grenztöneberechnen_Tonalimaginieren()
        lblAufgabe.Text = "Klicke den Knopf Aufgabe oder drücke die Taste G"
        cmdAufgaben_Tonalimaginieren.Text = "Auf-" & vbNewLine & "&gabe"
        Durchgangszahl_bestimmen_Tonalimaginieren()

    End Sub

    Private Sub cmdTerz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerz.Click
        ' Sets a task first if none exists, then plays the last tone on the training dialog's
        ' player.
        If Terzdatei_Tonalimaginieren = "" Then
            Aufgabestellen_Tonalimaginieren()
            GoTo 10

        End If
10:
        Tonalimaginieren_Trainingslager.AxWindowsMediaPlayer2.URL = Terzdatei_Tonalimaginieren
    End Sub

    Private Sub cmdAufgaben_Tonalimaginieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAufgaben_Tonalimaginieren.Click
        Aufgabestellen_Tonalimaginieren()
    End Sub

    Private Sub Cmdgut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmdgut.Click
        Dim t As Integer

        For t = 0 To 37
            ' The current exercise is found by its text, so every slot with the same text loses
            ' 0.1 while its weight is above 1.
            If Aufgabentext_Tonalimaginieren = Textaufgabe_Tonalimaginieren(t) And Level_Tonalimaginieren(t) > 1 Then Level_Tonalimaginieren(t) -= 0.1
            ' Slots with weight 0 are not written back. The document is saved on each pass of the
            ' loop.
            If Not Level_Tonalimaginieren(t) = 0 Then XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(t).<Level>.Value = Level_Tonalimaginieren(t)
            XML_Speichern_Tonalimaginieren()

        Next
        Stoppzahl = Stoppzahl + 1
        ' Stoppzahl starts at 1 and is reset to 1, so every cycle takes Durchgangszahl ratings.
        ' At the pause no new task is set, so the learner must press G.
        If Stoppzahl >= Durchgangszahl_Tonalimaginieren + 1 Then
            Zyklus_ende.ShowDialog()
            lblAufgabe.Text = "Drücke die Taste G zum Weitermachen"
            Stoppzahl = 1

            GoTo 6666

        End If
        Aufgabestellen_Tonalimaginieren()

6666:
    End Sub

    Private Sub cmdschlecht_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdschlecht.Click
        Dim t As Integer


        For t = 0 To 37
            ' A bad rating adds 0.2 while the weight is under 16. It then opens the training
            ' dialog with the one-based slot number in Übergabe and resets Übergabe to 1 once the
            ' dialog closes.
            If Aufgabentext_Tonalimaginieren = Textaufgabe_Tonalimaginieren(t) And Level_Tonalimaginieren(t) < 16 Then
                Level_Tonalimaginieren(t) += 0.2
                Übergabe_Tonalimaginieren = t + 1
                Tonalimaginieren_Trainingslager.ShowDialog()
                Übergabe_Tonalimaginieren = 1

            End If
            If Not Level_Tonalimaginieren(t) = 0 Then XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(t).<Level>.Value = Level_Tonalimaginieren(t)
            XML_Speichern_Tonalimaginieren()

        Next

        Stoppzahl = Stoppzahl + 1
        ' Same cycle check as Cmdgut: after Durchgangszahl ratings the counter returns to 1 and no
        ' new task is set.
        If Stoppzahl >= Durchgangszahl_Tonalimaginieren + 1 Then

            Zyklus_ende.ShowDialog()
            lblAufgabe.Text = "Drücke die Taste G zum Weitermachen"
            Stoppzahl = 1


            GoTo 7777

        End If

        Aufgabestellen_Tonalimaginieren()
7777:
    End Sub
    Private Sub cmdEnde_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnde.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Opens the evaluation dialog modally.
    ''' </summary>
    Private Sub AuswertungToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuswertungToolStripMenuItem1.Click
        Tonalimaginieren_auswerten.ShowDialog()

    End Sub

    Private Sub AuswertungToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuswertungToolStripMenuItem.Click
        Tonalimaginieren_Trainingslager.ShowDialog()
    End Sub
End Class
