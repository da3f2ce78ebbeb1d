''' <summary>
''' A form for practising sung triads. Loading it reads the task data and note bounds. Each new task
''' picks one of 20 tasks at random, weighted by its Level_Dreiklänge value, and places a root note
''' so the whole chord fits between Tiefton_Dreiklänge and Hochton_Dreiklänge. The root, third and
''' fifth become "&lt;note&gt;.mp3" file names that the buttons play through media players on
''' Dreiklänge_trainieren. The good and bad ratings lower or raise the current task's level, write
''' all levels into XDoc_Dreiklänge and save it, then set the next task until Stoppzahl reaches the
''' cycle length.
''' </summary>
Public Class Dreiklänge_singen

    ''' <summary>
    ''' Counts ratings in the current cycle, starting at 1.
    ''' </summary>
    Dim Stoppzahl As Integer = 1

    Private Sub Dreiklänge_singen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeds Rnd so that task choice and root note differ between runs.
        Randomize()
        Aufgabenauslesen_Dreiklänge()
        Grenztöneauslesen_Dreiklänge()
        Grenztöneberechnen_Dreiklänge()
        lblAufgabe.Text = "Klicke den Knopf Aufgabe oder drücke die Taste G"
        Durchgangszahl_bestimmen_Dreiklänge()
    End Sub

    Private Sub Aufgabestellen_Dreiklänge()

        Dim i, k As Integer
        Dim Summeoben As Single
        Dim Summeunten As Single

        ' Range is the sum of all 20 levels, which act as selection weights.
        Range = 0
        k = 0
        Do
            Range = Range + Level_Dreiklänge(k)
            k = k + 1
        Loop Until k > 19

        ' Rnd() returns a value in [0, 1), so the chooser falls in [0, Range).
        Aufgabenbestimmer_Dreiklänge = Rnd() * Range    'Zufallsgenerator für Aufgabenbestimmung
        Aufgabentext_Dreiklänge = ""
        'Abstandaufstellen
        Abstand_Dreiklänge = 0
        ' Task i owns the interval (sum of levels before i, sum up to i]. With levels 1, 2, 3… a
        ' chooser of 2.5 lands in (1, 3] and picks task 1. A level of 0 gives an empty interval,
        ' so that task is never chosen. A chooser of exactly 0 matches no task and leaves the text
        ' empty and the distance 0.
        For i = 0 To 19  'Durchläuft die Aufgaben und sucht eine aus
            Summeunten = 0
            For k = 0 To i - 1
                Summeunten = Summeunten + Level_Dreiklänge(k)   'Ergibt Grenzwert unten
            Next

            Summeoben = 0
            For k = 0 To i
                Summeoben = Summeoben + Level_Dreiklänge(k)   'Ergibt Grenzwert oben
            Next

            If Aufgabenbestimmer_Dreiklänge <= Summeoben And Aufgabenbestimmer_Dreiklänge > Summeunten Then  'Weist eine Aufgabe zu
                Aufgabentext_Dreiklänge = Textaufgabe_Dreiklänge(i)
                Abstand_Dreiklänge = Distanz_2_Dreiklänge(i)
                Abstand_Terz_Dreiklänge = Distanz_1_Dreiklänge(i)
            End If

        Next

        ' A negative distance means the fifth lies below the root, so the root must start at
        ' Tiefton − distance. With Tiefton 40, Hochton 60 and distance −7, Spanne is 13 and the
        ' root is drawn from 47 upward. With distance +7, Spanne is 60 − 7 − 40 = 13 and the root
        ' is drawn from 40 upward, keeping the fifth below 60.
        If Abstand_Dreiklänge < 0 Then
            Spanne_Dreiklänge = Hochton_Dreiklänge - (Tiefton_Dreiklänge - Abstand_Dreiklänge)
            Grundton_Dreiklänge = Tiefton_Dreiklänge - Abstand_Dreiklänge + Rnd() * Spanne_Dreiklänge
        Else : Spanne_Dreiklänge = Hochton_Dreiklänge - Abstand_Dreiklänge - Tiefton_Dreiklänge
            Grundton_Dreiklänge = Tiefton_Dreiklänge + Rnd() * Spanne_Dreiklänge
        End If

        ' The third and fifth are offsets from the same root, keeping the task's interval signs.
        Terzton_Dreiklänge = Grundton_Dreiklänge + Abstand_Terz_Dreiklänge
        Quintton_Dreiklänge = Grundton_Dreiklänge + Abstand_Dreiklänge

        ' Note numbers become media file names, such as 52 giving "52.mp3".
        Grundtondatei_Dreiklänge = CStr(Grundton_Dreiklänge) & ".mp3"
        Terzdatei_Dreiklänge = CStr(Terzton_Dreiklänge) & ".mp3"
        Quintdatei_Dreiklänge = CStr(Quintton_Dreiklänge) & ".mp3"

        lblAufgabe.Text = Aufgabentext_Dreiklänge 'Abstandaufstellen
        ' The root plays at once on this form's own player.
        AxWindowsMediaPlayer1.URL = Grundtondatei_Dreiklänge

    End Sub


    Private Sub cmdAufgaben_Dreiklänge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAufgaben_Dreiklänge.Click
        Aufgabestellen_Dreiklänge()
    End Sub


    Private Sub cmdGrundton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrundton.Click
        ' If no task has been set yet, one is set before playing.
        If Grundtondatei_Dreiklänge = "" Then
            Aufgabestellen_Dreiklänge()
        End If
        Dreiklänge_trainieren.AxWindowsMediaPlayer1.URL = Grundtondatei_Dreiklänge
    End Sub

    Private Sub cmdTerz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerz.Click
        If Terzdatei_Dreiklänge = "" Then
            Aufgabestellen_Dreiklänge()
        End If
        Dreiklänge_trainieren.AxWindowsMediaPlayer2.URL = Terzdatei_Dreiklänge
    End Sub

    Private Sub CmdQuinte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdQuinte.Click
        If Quintdatei_Dreiklänge = "" Then
            Aufgabestellen_Dreiklänge()
        End If
        Dreiklänge_trainieren.AxWindowsMediaPlayer3.URL = Quintdatei_Dreiklänge
    End Sub

    Private Sub Cmdgut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmdgut.Click

        Dim i As Integer
        i = 0
        Do
            ' Good ratings lower the current task's level by 0.1, only while it is above 1, so the
            ' task becomes less likely.
            If Aufgabentext_Dreiklänge = Textaufgabe_Dreiklänge(i) And Level_Dreiklänge(i) > 1 Then
                Level_Dreiklänge(i) = Level_Dreiklänge(i) - 0.1
            End If
            ' Every non-zero level is written back, and the document is saved once per loop pass.
            If Level_Dreiklänge(i) <> 0 Then
                XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(i).<Level>.Value = Level_Dreiklänge(i)
            End If
            XML_Speichern_Dreiklänge()
            i = i + 1
        Loop Until i > 19

        Stoppzahl = Stoppzahl + 1
        ' Stoppzahl starts at 1 and is reset to 1, so every cycle ends after Durchgangszahl
        ' ratings.
        If Stoppzahl >= Durchgangszahl_Dreiklänge + 1 Then
            Zyklus_ende.ShowDialog()
            Stoppzahl = 1
            Exit Sub
        Else
            Aufgabestellen_Dreiklänge()
        End If

    End Sub

    Private Sub cmdschlecht_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdschlecht.Click
        Dim i As Integer

        i = 0
        Do
            ' Bad ratings raise the level by 0.2 while it is below 16 and open the training form
            ' with the 1-based task number.
            If Aufgabentext_Dreiklänge = Textaufgabe_Dreiklänge(i) And Level_Dreiklänge(i) < 16 Then
                Level_Dreiklänge(i) = Level_Dreiklänge(i) + 0.2
                Übergabe_Dreiklänge = i + 1
                Dreiklänge_trainieren.ShowDialog()
            End If
            If Level_Dreiklänge(i) <> 0 Then
                XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(i).<Level>.Value = Level_Dreiklänge(i)
            End If
            XML_Speichern_Dreiklänge()
            i = i + 1
        Loop Until i > 19

        Stoppzahl = Stoppzahl + 1
        ' The cycle ends the same way as for good ratings, and the label then points to the G key.
        If Stoppzahl >= Durchgangszahl_Dreiklänge + 1 Then
            Zyklus_ende.ShowDialog()
            lblAufgabe.Text = "Drücke die Taste G zum Weitermachen"
            Stoppzahl = 1
            Exit Sub
        Else
            Aufgabestellen_Dreiklänge()
        End If

    End Sub

    Private Sub cmdEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnde.Click
        Aufgabe_wählen.Show()
        Me.Close()
    End Sub

    Private Sub AuswertungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuswertungToolStripMenuItem.Click
        Dreiklänge_trainieren.ShowDialog()
    End Sub

    Private Sub AuswertungToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuswertungToolStripMenuItem1.Click
        Dreiklänge_auswerten.ShowDialog()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Button1 plays the chord as an arpeggio: the root now, the third when Timer1 fires, and
        ' the fifth when Timer2 fires after that.
        Dreiklänge_trainieren.AxWindowsMediaPlayer4.URL = Grundtondatei_Dreiklänge
        Timer1.Start()
    End Sub

    Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dreiklänge_trainieren.AxWindowsMediaPlayer3.URL = Terzdatei_Dreiklänge
        ' Each timer stops itself so that each note plays only once per click.
        Timer1.Stop()
        Timer2.Start()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dreiklänge_trainieren.AxWindowsMediaPlayer2.URL = Quintdatei_Dreiklänge
        Timer2.Stop()
    End Sub

    Private Sub OptionenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionenToolStripMenuItem.Click
        Dreiklänge_singen_Optionen.ShowDialog()
        ' The options dialog may change task data or the pass count, so both are read again.
        Aufgabenauslesen_Dreiklänge()
        Durchgangszahl_bestimmen_Dreiklänge()
    End Sub

End Class
