''' <summary>
''' Runs an ear-training drill on a form: it plays a cadence for a random root (Grundton), then,
''' when Timer1 ticks, plays one scale degree that the user must recognise. Aufgabestellen_Stufe
''' draws the next task by weighted chance from Level_Stufenhoeren, using indices 0–9 in Dur and
''' 10–19 in Moll. The good and bad buttons lower or raise that weight, copy it into
''' XDoc_Stufenhoeren and save it. The text of lblAufgabe doubles as state: Eingangstext means no
''' task has started yet, and an empty text means a task is running. Stoppzahl counts the ratings
''' within a cycle.
''' </summary>
Public Class Stufen_hören

    Dim Grundton As Integer
    Dim Stufenton As Integer
    Dim Aufgabentext As String
    Dim Endton_Stufenhoeren As Integer
    ''' <summary>
    ''' Starts at 1, so a cycle ends once Stoppzahl reaches Durchgangszahl_Stufenhoeren + 1. With a
    ''' count of 10, that is after ten ratings.
    ''' </summary>
    Dim Stoppzahl As Integer = 1

    Dim Eingangstext As String

    ''' <summary>
    ''' Writes the adjusted levels to storage whenever the form closes, including the close from
    ''' cmdEnde_Click.
    ''' </summary>
    Private Sub Stufen_hören_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        XML_Speichern_Stufenhoeren()

    End Sub

    Private Sub Endton_spielen()
        'Bestimmung des Endtons, der gespielt wird auf Basis des Abstands zwischen Grundton und Stufenton als Gleitkommazahl

        Endton_Stufenhoeren = Grundton + 12 + Abstand - 1
        Endtondatei = CStr(Endton_Stufenhoeren) + ".mp3"
        If Endtondatei = "" Then Aufgabestellen_Stufe()

        ' Setting URL starts playback of the file, relative to the working directory.
        AxWindowsMediaPlayer1.URL = Endtondatei

    End Sub

    Private Sub Textentscheidung()
        'Auswahl des Ausgabetextfeldtexts in Abhängigkeit der Geschlechtsmarkerstellung
        If Geschlechtsmarker_Stufenhören = "Dur" Then
            lblAufgabe.Text = "Drücke G für eine weitere Aufgabe in Dur" & vbCrLf & "oder M für eine weitere Aufgaben in Moll"
        Else
            lblAufgabe.Text = "Drücke G für eine weitere Aufgabe in Moll" & vbCrLf & "oder D für eine weitere Aufgaben in Dur"
        End If
    End Sub

    Private Sub Stufen_hören_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both task lists are read before Durchgangszahl_bestimmen_Stufenhoeren and before any
        ' task is drawn, because the drawing depends on them.
        Duraufgaben_Stufenhören_auslesen()
        Mollaufgaben_Stufenhören_auslesen()
        'Bestimmung der Aufgabenanzahl
        Durchgangszahl_bestimmen_Stufenhoeren()

        ' Seeds Rnd from the system timer, so the root and the tasks differ between sessions.
        Randomize()
        Eingangstext = "Drücke G wenn Du Aufgaben in Dur gestellt haben willst," & vbCrLf & "M wenn Aufgaben in Moll."
        cmdKadenzspielen.Text = "&1" & vbCrLf & "Tonart"
        cmdZielton.Text = "&2" & vbCrLf & "Stufe"
        cmdaufgabe.Text = "Auf-" & vbCrLf & "&gabe"
        cmdGeschlechtswahl.Text = "-Dur-" & vbCrLf & "&Moll"


        ' The form always opens in Dur mode, matching the "-Dur-" caption set above.
        Geschlechtsmarker_Stufenhören = "Dur"
        'Erzeugung des zufälligen Grundtons
        Grundtonbestimmen()


        ' Aufgabestellen_Stufe compares the label with this exact text to detect the first task
        ' and play its cadence.
        lblAufgabe.Text = Eingangstext

    End Sub

    Private Sub Play_Kadenz()

        'zunächst wird die Kadenz mithilfe der Dateinamensbestimmung abgespielt
        AxWindowsMediaPlayer1.URL = Geschlechtsmarker_Stufenhören & "__" _
                  & CStr(Grundton) & ".mp3"

    End Sub

    Private Sub Grundtonbestimmen()
        'Erzeugung des zufälligen Grundtons
        Grundton = CInt(Int(Rnd() * 12) + 1)

    End Sub

    Private Sub Aufgabestellen_Stufe()

        'Ermittlung des Zufallszahl, die auf die einzelnen Aufgaben bezogen wir, Summe die die einzelnen Aufgabenwahr. entspricht.
        'Funktion zur Sicherung der Vielfalt der Abfrage mittels der Erhöhung der Anzahl der Leveleinheiten pro Aufgabe.

        If Stoppzahl >= Durchgangszahl_Stufenhoeren + 1 Then
            Zyklus_ende.ShowDialog()
            Textentscheidung()
            Stoppzahl = 1

        Else

            Dim Dur_Aufgaben As Integer
            ' Dur_Aufgaben is the offset into the shared arrays: 0 selects the ten Dur tasks and
            ' 10 selects the ten Moll tasks.
            If Geschlechtsmarker_Stufenhören = "Dur" Then
                Dur_Aufgaben = 0
            Else
                Dur_Aufgaben = 10
            End If

            Range = 0
            For i = 0 + Dur_Aufgaben To 9 + Dur_Aufgaben
                Range += Level_Stufenhoeren(i)

            Next

            ' The draw falls somewhere in the total weight, so a task with a larger level is
            ' chosen more often.
            Aufgabenbestimmer = Rnd() * Range

            Aufgabentext = ""

            Abstand = 0

            For u = 0 + Dur_Aufgaben To 9 + Dur_Aufgaben
                Dim Subtotal1 As Single = 0

                ' Subtotal1 is the cumulative weight before task u, and Subtotal2 is the
                ' cumulative weight up to and including u.
                For j = 0 + Dur_Aufgaben To u - 1
                    Subtotal1 += Level_Stufenhoeren(j)
                Next

                Dim Subtotal2 As Single = 0
                For m = 0 + Dur_Aufgaben To u
                    Subtotal2 += Level_Stufenhoeren(m)
                Next


                ' Task u wins if the draw lies in the interval (Subtotal1, Subtotal2]. With
                ' weights 1, 2, 1… a draw of 2.5 lies in (1, 3] and picks the second task. A draw
                ' in no interval leaves Aufgabentext empty and Abstand 0.
                If Aufgabenbestimmer <= Subtotal2 And Aufgabenbestimmer > Subtotal1 Then
                    Aufgabentext = Textaufgabe_Stufenhoeren(u)
                    Abstand = Distanz_Stufenhoeren(u)

                End If


            Next

            ' On the very first task the cadence is played here, and the timer plays the degree
            ' after it.
            If lblAufgabe.Text = Eingangstext Then
                Play_Kadenz()
                Timer1.Start()
                lblAufgabe.Text = ""

            Else

                ' An empty label marks a running task; cmdaufgabe_Click checks for it to replay the
                ' cadence. While Timer1 runs, a cadence is playing and its tick plays the degree.
                lblAufgabe.Text = ""

                If Not Timer1.Enabled Then Endton_spielen()

            End If

        End If

    End Sub

    Private Sub cmdKadenzspielen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKadenzspielen.Click
        ' Endtondatei is filled only by Endton_spielen, so if no degree has been played yet, a
        ' task is drawn first.
        If Endtondatei = "" Then
            Aufgabestellen_Stufe()
        End If


        'zunächst wird die Kadenz mithilfe der Dateinamensbestimmung abgespielt
        Play_Kadenz()

    End Sub

    Private Sub cmdaufgabe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdaufgabe.Click
        ' While a task is running, its cadence is replayed. Because Timer1 is then enabled, the
        ' Aufgabestellen_Stufe call below skips Endton_spielen, and the tick plays the degree of
        ' the newly drawn task.
        If lblAufgabe.Text = "" Then
            Play_Kadenz()
            Timer1.Start()
        End If


        Aufgabestellen_Stufe()
        Wiederholungsvermeidung()
    End Sub

    Private Sub cmdZielton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZielton.Click
        'Ruft die Funktion zur Bestimmung und zum Spielen des Endtons auf


        Endton_spielen()
    End Sub

    Private Sub cmdKadenzwaehlen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKadenzwaehlen.Click
        ' Reveals the answer by showing the current task text.
        lblAufgabe.Text = Aufgabentext
    End Sub

    Private Sub Cmdgut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmdgut.Click
        'Bestimmung der Aufgabenanzahl
        Durchgangszahl_bestimmen_Stufenhoeren()

        ' Stoppzahl is counted up before the end-of-cycle check below, so this rating counts
        ' toward the cycle.
        Stoppzahl = Stoppzahl + 1
        If Geschlechtsmarker_Stufenhören = "Dur" Then
            For i = 0 To 9
                ' The current task is matched by its text, and its weight only sinks while it is
                ' above 1, making it rarer but never below about 1.
                If Aufgabentext = Textaufgabe_Stufenhoeren(i) And Level_Stufenhoeren(i) > 1 Then
                    Level_Stufenhoeren(i) -= 0.1
                End If
                'Verringerung des Level-Wertes um 0,1 bei der aktuellen Aufgabe, wenn nach Drücken der Taste gut das Level größer als 1 ist.
                If Level_Stufenhoeren(i) <> 0 Then _
                XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(i).<Level>.Value _
                = CStr(Level_Stufenhoeren(i))

                ' This save runs once per loop pass, ten times per rating.
                XML_Speichern_Stufenhoeren()

            Next

        End If

        If Geschlechtsmarker_Stufenhören = "Moll" Then
            For i = 0 To 9

                ' In Moll the arrays are offset by 10, while the XML element index stays 0..9
                ' under <Moll>.
                If Aufgabentext = Textaufgabe_Stufenhoeren(i + 10) And Level_Stufenhoeren(i + 10) > 1 Then
                    Level_Stufenhoeren(i + 10) -= 0.1
                End If

                'Verringerung des Level-Wertes um 0,1 bei der aktuellen Aufgabe, wenn nach Drücken der Taste gut das Level größer als 1 ist.


                If Level_Stufenhoeren(i + 10) <> 0 Then _
                 XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(i).<Level>.Value _
                = CStr(Level_Stufenhoeren(i + 10))

                XML_Speichern_Stufenhoeren()

            Next

        End If
        If Stoppzahl >= Durchgangszahl_Stufenhoeren + 1 Then
            'Zyklusende kann als gesonderter Dialog betrachtet werden
            Zyklus_ende.ShowDialog()
            Textentscheidung()
            Stoppzahl = 1

        Else
            Aufgabestellen_Stufe()
            Wiederholungsvermeidung()
        End If

    End Sub

    Private Sub cmdschlecht_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdschlecht.Click
        'Bestimmung der Aufgabenanzahl
        Durchgangszahl_bestimmen_Stufenhoeren()

        Stoppzahl = Stoppzahl + 1
        If Geschlechtsmarker_Stufenhören = "Dur" Then
            For i = 0 To 9
                ' A missed task gains 0.2 while its level is below 16, which makes it more likely
                ' in later draws than a correct answer's loss of 0.1.
                If Aufgabentext = Textaufgabe_Stufenhoeren(i) And Level_Stufenhoeren(i) < 16 Then
                    Level_Stufenhoeren(i) += 0.2

                    Übergabe_Stufenhoeren = Distanz_Stufenhoeren(i)

                    ' Übergabe_Stufenhoeren passes the task's distance to the training dialog
                    ' while it is open, and it is set to -1 afterwards.
                    Hören_Stufen_Trainieren.ShowDialog()
                    Übergabe_Stufenhoeren = -1


                    'Bedingtes Festell-Unterprogramm zur Wiederholung der Aufgabe 

                    Play_Kadenz()
                    ' The replay runs only when the level was below 16. At 16 or more, no replay
                    ' starts and the check at the end draws a new task instead.
                    Timer1.Start()


                End If

                If Level_Stufenhoeren(i) <> 0 Then _
                XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(i).<Level>.Value _
                = CStr(Level_Stufenhoeren(i))

                XML_Speichern_Stufenhoeren()

            Next

        End If

        If Geschlechtsmarker_Stufenhören = "Moll" Then
            For i = 0 To 9

                If Aufgabentext = Textaufgabe_Stufenhoeren(i + 10) And Level_Stufenhoeren(i + 10) < 16 Then
                    Level_Stufenhoeren(i + 10) += 0.2

                    Übergabe_Stufenhoeren = Distanz_Stufenhoeren(i + 10)

                    Hören_Stufen_Trainieren.ShowDialog()
                    Übergabe_Stufenhoeren = -1


                    'Bedingtes Festell-Unterprogramm zur Wiederholung der Aufgabe 

                    Play_Kadenz()
                    Timer1.Start()

                End If


                If Level_Stufenhoeren(i + 10) <> 0 Then _
                 XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(i).<Level>.Value _
                = CStr(Level_Stufenhoeren(i + 10))

                XML_Speichern_Stufenhoeren()

            Next

        End If
        If Stoppzahl >= Durchgangszahl_Stufenhoeren + 1 Then
            Zyklus_ende.ShowDialog()
            Textentscheidung()
            Stoppzahl = 1

        ElseIf Not Timer1.Enabled Then
            ' While Timer1 runs, the missed task is being played again above, so no new one is
            ' drawn.
            Aufgabestellen_Stufe()
            Wiederholungsvermeidung()
        End If
    End Sub

    Private Sub TrainingslagerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrainingslagerToolStripMenuItem.Click
        ' The training dialog opened from the menu does not set Übergabe_Stufenhoeren here.
        Hören_Stufen_Trainieren.ShowDialog()
    End Sub

    Private Sub AuswertungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuswertungToolStripMenuItem.Click
        Stufen_hören_Auswerten.ShowDialog()
    End Sub

    Private Sub OptionenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionenToolStripMenuItem.Click
        Hören_Stufen_Optionen.ShowDialog()
        ' The lists are re-read after the options dialog closes, so changes made there apply to
        ' the next draw.
        Duraufgaben_Stufenhören_auslesen()
        Mollaufgaben_Stufenhören_auslesen()
    End Sub

    Private Sub cmdGeschlechtswahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGeschlechtswahl.Click
        If Geschlechtsmarker_Stufenhören = "Dur" Then
            Geschlechtsmarker_Stufenhören = "Moll"
            ' The caption marks the active mode with dashes and puts the mnemonic on the other
            ' mode.
            cmdGeschlechtswahl.Text = "&Dur" & vbCrLf & "-Moll-"
            ' Switching mode starts a new cycle, then draws a task from the new mode's range and
            ' plays its cadence with the degree following on the timer.
            Stoppzahl = 1

            Aufgabestellen_Stufe()
            Play_Kadenz()
            Timer1.Start()
        ElseIf Geschlechtsmarker_Stufenhören = "Moll" Then
            Geschlechtsmarker_Stufenhören = "Dur"
            cmdGeschlechtswahl.Text = "-Dur-" & vbCrLf & "&Moll"

            Stoppzahl = 1
            'Festell-Unterprogramm damit ein neuer Durchgang beginnt.

            Aufgabestellen_Stufe()
            Play_Kadenz()
            Timer1.Start()
        End If


    End Sub

    Private Sub cmdEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnde.Click
        Aufgabe_wählen.Show()
        ' Closing the form raises FormClosing, which saves the levels.
        Me.Close()
    End Sub

    Private Sub Wiederholungsvermeidung()
        ' The Static local keeps the previous task text between calls.
        Static Aufgabentext_b_Stufenhoeren As String

        If Aufgabentext = Aufgabentext_b_Stufenhoeren Then
            ' A repeat triggers exactly one more draw, and that result is not checked again.
            Aufgabestellen_Stufe()
        Else
            Aufgabentext_b_Stufenhoeren = Aufgabentext
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Timer1 acts as a one-shot delay: the degree plays once after the cadence has started,
        ' and then the timer stops, which also signals to the other handlers that no replay is
        ' pending.
        Endton_spielen()
        Timer1.Stop()
    End Sub

End Class
