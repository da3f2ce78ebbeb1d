' Runs an interval-singing drill with tasks chosen at random, weighted by a per-task level, and
' start and end tones chosen within stored tone limits. The matching mp3 files play through the
' media player control. Aufgabestellen fills the shared task state (Aufgabentext, Abstand,
' Starttondatei, Endtondatei), which the play buttons and the rating buttons then read. Each
' rating adjusts the current task's level, writes the levels into XDoc1 and saves it, then counts
' toward a cycle of Durchgangszahl ratings.
Partial Public Class Intervalle_singen

    ''' <summary>
    ''' Counts ratings in the current cycle, starting at 1 and reset to 1 once Zyklus_ende has been
    ''' shown.
    ''' </summary>
    Private Stoppzahl As Integer = 1

    Private Sub Intervalle_singen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Randomize()
        Grenztöneauslesen()
        Grenztöneberechnen()
        Aufgabenauslesen()
        lblAufgabe.Text = "Klicke den Knopf Aufgabe oder drücke die Taste G"

        ' The CR/LF splits the caption over two lines, and the ampersand makes G the access key
        ' that the label text refers to.
        cmdKadenzspielen.Text = ("Auf-" & Chr(13) & Chr(10) & "&gabe")
        Durchgangszahl_bestimmen()

    End Sub

    Private Sub cmdKadenzspielen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Aufgabestellen()

    End Sub

    Private Sub cmdKadenzwaehlen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        AxWindowsMediaPlayer1.URL = Starttondatei

    End Sub


    Private Sub cmdZielton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        AxWindowsMediaPlayer1.URL = Endtondatei

    End Sub


    Private Sub Aufgabestellen()

        Dim x As Integer
        ' The total of all 24 levels is the range that the random draw below is scaled to.
        Range = 0
        For x = 0 To 23
            Range = Range + Level(x)
        Next


        Dim z As Integer
        Dim Stufe_unten As Single
        Dim Stufe_oben As Single
        Aufgabenbestimmer = Rnd() * Range
        Aufgabentext = ""
        Abstand = 0

        ' Task z owns the band (sum of levels before z, sum through z]. With levels 2, 1, 3 the
        ' bands are (0,2], (2,3], (3,6], so a draw of 2.5 picks task 1. A level of 0 gives an
        ' empty band that is never picked, and a draw of exactly 0 matches no band, leaving
        ' Aufgabentext empty and Abstand 0.
        For z = 0 To 23

            Stufe_unten = 0
            For x = 0 To z - 1
                Stufe_unten = Stufe_unten + Level(x)
            Next
            Dim y As Integer

            Stufe_oben = 0
            For y = 0 To z
                Stufe_oben = Stufe_oben + Level(y)
            Next

            If Aufgabenbestimmer <= Stufe_oben And Aufgabenbestimmer > Stufe_unten Then
                Aufgabentext = Textaufgabe(z)
                Abstand = Distanz(z)
            End If
        Next

        ' A negative Abstand descends, so the start must be at least Tiefton - Abstand. With
        ' Tiefton 40, Hochton 60 and Abstand -5, Spanne is 15 and the start lies from 45 up to 60,
        ' keeping the end at 40 or above.
        If Abstand < 0 Then
            Spanne = Hochton - (Tiefton - Abstand)
            Startton = Tiefton - Abstand + Rnd() * Spanne
        Else
            ' An ascending interval starts no higher than Hochton - Abstand, so the end stays
            ' within Hochton.
            Spanne = Hochton - Abstand - Tiefton
            Startton = Tiefton + Rnd() * Spanne
        End If

        Endton = Startton + Abstand
        Starttondatei = Startton & ".mp3"
        Endtondatei = Endton & ".mp3"

        lblAufgabe.Text = (Aufgabentext)
        AxWindowsMediaPlayer1.URL = Starttondatei
    End Sub

    Private Sub AufgabenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OptionenIntervall.ShowDialog()
    End Sub

    Private Sub AuswertungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuswertungToolStripMenuItem.Click
        Intervalle_trainieren.ShowDialog()
    End Sub

    Private Sub AuswertungToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuswertungToolStripMenuItem1.Click
        Intervalle_auswerten.ShowDialog()
    End Sub

    Private Sub cmdKadenzspielen_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKadenzspielen.Click
        Aufgabestellen()
    End Sub

    Private Sub OptionenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionenToolStripMenuItem.Click
        OptionenIntervall.ShowDialog()
        ' Tasks and the pass count are read again so that changes made in the options dialog
        ' apply.
        Aufgabenauslesen()
        Durchgangszahl_bestimmen()
    End Sub

    Private Sub cmdKadenzwaehlen_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKadenzwaehlen.Click

        ' Before the first task the file name is empty, so a task is set first.
        If Starttondatei = "" Then
            Aufgabestellen()
        End If
        AxWindowsMediaPlayer1.URL = Starttondatei
    End Sub


    Private Sub cmdZielton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZielton.Click

        If Endtondatei = "" Then
            Aufgabestellen()
        End If
        AxWindowsMediaPlayer1.URL = Endtondatei
    End Sub

    Private Sub Cmdgut_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmdgut.Click
        Dim x As Integer
        For x = 0 To 23
            ' A good rating lowers the current task's level by 0.1 while it is above 1, making
            ' that task less likely. Levels of 0 are not written back.
            If Aufgabentext = Textaufgabe(x) And Level(x) > 1 Then
                Level(x) = Level(x) - 0.1
            End If
            If Not Level(x) = 0 Then
                XDoc1.<Intervalldaten>.<Aufgaben>.<Aufgabe>(x).<Level>.Value = Level(x)
            End If
            Call XML_Speichern()
        Next

        Stoppzahl = Stoppzahl + 1

        ' Stoppzahl starts at 1, so the cycle ends after Durchgangszahl ratings.
        If Stoppzahl >= Durchgangszahl + 1 Then
            Zyklus_ende.ShowDialog()
            lblAufgabe.Text = "Drücke die Taste G zum Weitermachen"
            Stoppzahl = 1
        Else
            Aufgabestellen()
        End If
    End Sub

    Private Sub cmdschlecht_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdschlecht.Click


        Dim x As Integer
        For x = 0 To 23
            ' A bad rating raises the level by 0.2 while it is at most 16 and hands the task's
            ' Distanz to Intervalle_trainieren through Übergabe_Intervalle.
            If Aufgabentext = Textaufgabe(x) And Level(x) <= 16 Then
                Level(x) = Level(x) + 0.2
                Übergabe_Intervalle = Distanz(x)
            End If
            If Not Level(x) = 0 Then
                XDoc1.<Intervalldaten>.<Aufgaben>.<Aufgabe>(x).<Level>.Value = Level(x)
            End If
            Call XML_Speichern()
        Next

        Intervalle_trainieren.ShowDialog()

        Stoppzahl = Stoppzahl + 1

        If Stoppzahl >= Durchgangszahl + 1 Then
            Zyklus_ende.ShowDialog()
            lblAufgabe.Text = "Drücke die Taste G zum Weitermachen"
            Stoppzahl = 1
        Else
            Aufgabestellen()
        End If


    End Sub

    Private Sub cmdEnde_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnde.Click
        ' The selection form is shown before this form closes.
        Aufgabe_wählen.Show()
        Me.Close()
    End Sub
End Class
