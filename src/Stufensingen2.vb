''' <summary>
''' A form for an ear-training drill on scale degrees: it picks a random key, plays a cadence in
''' major ("Dur") or minor ("Moll"), then plays a target tone for a task drawn at random. Each task
''' has a weight in Level_Stufen, with indices 0–9 for major and 10–19 for minor. The good and bad
''' buttons lower or raise the current task's weight and write it into XDoc_Stufen, so tasks the
''' user misses come up more often. Stoppzahl counts the answers in a round; once the configured
''' count is reached, a round-end dialog appears and the mode prompt returns.
''' </summary>
Public Class Stufensingen2
    ''' <summary>
    ''' Key number from 1 to 12, used in both the cadence and target-tone file names.
    ''' </summary>
    Dim Grundton As Integer
    Dim Stufenton As Integer
    ''' <summary>
    ''' Text of the current task; the rating handlers find its index by this text, so every task
    ''' with the same text gets adjusted.
    ''' </summary>
    Dim Aufgabentext As String
    Dim Endton_Stufen As Integer
    ''' <summary>
    ''' One-based answer counter. A round ends once it reaches Durchgangszahl_Stufen + 1, which is
    ''' after Durchgangszahl_Stufen ratings (e.g. 10 → the dialog appears after the 10th rating).
    ''' </summary>
    Dim Stoppzahl As Integer = 1
    Dim Eingangstext As String
    Private Sub Stufensingen2_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saves the weights on every close, including the close in cmdEnde_Click.
        XML_Speichern_Stufen()
    End Sub
    ''' <summary>
    ''' Shows the prompt for the current mode. G is the access key of the task button and M or D is
    ''' the access key of the mode button; Aufgabestellen_Stufe relies on the shared opening of both
    ''' prompts.
    ''' </summary>
    Private Sub Textentscheidung()
        If Geschlechtsmarker = "Dur" Then
            lblAufgabe.Text = "Drücke G für weitere Aufgabe in Dur" & vbNewLine & "oder M für weitere Aufgaben in Moll"
        Else
            lblAufgabe.Text = "Drücke G für weitere Aufgabe in Moll" & vbNewLine & "oder D für weitere Aufgaben in Dur"
        End If

    End Sub
    Private Sub Stufensingen2_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Duraufgaben_auslesen()
        Mollaufgaben_auslesen()
        Durchgangszahl_bestimmen_Stufen()
        ' Seeds Rnd before the first key is drawn, so each run starts with a different sequence.
        Randomize()
        cmdKadenzspielen.Text = "&1" & vbNewLine & "Tonart"
        cmdZielton.Text = "&2" & vbNewLine & "Stufe"
        cmdaufgabe.Text = "Auf-" & vbNewLine & "&gabe"
        cmdGeschlechtswahl.Text = "-Dur-" & vbNewLine & "&Moll"
        Geschlechtsmarker = "Dur"
        Textentscheidung()
        Grundtonbestimmen()

    End Sub
    Private Sub Play_Kadenz()
        ' The file name joins mode and key, e.g. Moll and 7 give "Moll__7.mp3".
        AxWindowsMediaPlayer1.URL = Geschlechtsmarker & "__" & Grundton & ".mp3"
    End Sub
    Private Sub DurToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Geschlechtsmarker = "Dur"
        Grundtonbestimmen()
        Aufgabestellen_Stufe()
        Play_Kadenz()
    End Sub
    Private Sub MollToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Geschlechtsmarker = "Moll"
        Grundtonbestimmen()
        Aufgabestellen_Stufe()
        Play_Kadenz()
    End Sub
    Private Sub Grundtonbestimmen()
        ' Rnd is in [0, 1), so Int(Rnd * 12) is 0..11, each as often, and the key is 1..12. For
        ' example, 0.04 gives 0.48, which becomes 0 and the key 1.
        Grundton = CInt(Int(Rnd() * 12) + 1)
    End Sub
    Private Sub Aufgabestellen_Stufe()
        Dim x_Geschlecht As Integer
        If Stoppzahl >= Durchgangszahl_Stufen + 1 Then
            Zyklus_ende.ShowDialog()
            Stoppzahl = 1
            Textentscheidung()
        Else
            If Geschlechtsmarker = "Dur" Then
                x_Geschlecht = 0
            Else
                x_Geschlecht = 10
            End If
            ' Range becomes the sum of the ten weights for the current mode.
            Range = 0
            For x = 0 + x_Geschlecht To 9 + x_Geschlecht
                'Aufgabenauswahl Start:
                Range = Range + Level_Stufen(x)
            Next
            ' Weighted draw: each task owns the interval between the sum of earlier weights and
            ' that sum plus its own weight. With weights 1, 2, 1, Range is 4; a draw of 2.5 lies
            ' in (1, 3], so the second task is chosen. A weight of 0 gives an empty interval, so
            ' that task is never chosen.
            Aufgabenbestimmer = Rnd() * Range
            Aufgabentext = ""
            Abstand = 0
            For x = 0 + x_Geschlecht To 9 + x_Geschlecht
                Dim Randstufekleiner As Single = 0
                For y = 0 + x_Geschlecht To x - 1
                    Randstufekleiner = Randstufekleiner + Level_Stufen(y)
                Next
                Dim Randstufesumme As Single = 0
                For y = 0 + x_Geschlecht To x
                    Randstufesumme += Level_Stufen(y)
                Next
                If Aufgabenbestimmer <= Randstufesumme And Aufgabenbestimmer > Randstufekleiner Then
                    Aufgabentext = Textaufgabe_Stufen(x)
                    Abstand = Distanz_Stufen(x)
                End If
            Next
            ' This literal must match the start of both prompts in Textentscheidung, or the cadence
            ' no longer plays automatically.
            If lblAufgabe.Text.StartsWith("Drücke G für weitere Aufgabe in ") Then
                Play_Kadenz()
            End If
            lblAufgabe.Text = Aufgabentext
        End If
    End Sub

    Private Sub cmdKadenzspielen_Click(sender As System.Object, e As System.EventArgs) Handles cmdKadenzspielen.Click
        ' No target tone has been played yet, so a task is set before the cadence.
        If Endtondatei = "" Then
            Aufgabestellen_Stufe()
        End If
        Play_Kadenz()
    End Sub


    Private Sub cmdaufgabe_Click(sender As System.Object, e As System.EventArgs) Handles cmdaufgabe.Click
        If lblAufgabe.Text = "" Then Play_Kadenz()
        Aufgabestellen_Stufe()
        Wiederholungsvermeidung()
    End Sub

    Private Sub cmdZielton_Click(sender As System.Object, e As System.EventArgs) Handles cmdZielton.Click
        ' The target tone lies an octave above the key plus the task's distance, e.g. key 3 and
        ' distance 4 give "18.mp3".
        Endton_Stufen = CInt(Grundton + 12 + Abstand - 1)
        Endtondatei = Endton_Stufen & ".mp3"
        If Endtondatei = "" Then Aufgabestellen_Stufe()
        AxWindowsMediaPlayer1.URL = Endtondatei
    End Sub

    Private Sub cmdKadenzwaehlen_Click(sender As System.Object, e As System.EventArgs) Handles cmdKadenzwaehlen.Click
        Grundtonbestimmen()
        Play_Kadenz()
    End Sub

    Private Sub Cmdgut_Click(sender As System.Object, e As System.EventArgs) Handles Cmdgut.Click
        ' Reread first, so a count changed in the options applies to this answer.
        Durchgangszahl_bestimmen_Stufen()
        Stoppzahl = Stoppzahl + 1
        If Geschlechtsmarker = "Dur" Then
            For f = 0 To 9
                ' Lowers the weight by 0.1 only while it is above 1, so a mastered task keeps some
                ' chance of being drawn.
                If Aufgabentext = Textaufgabe_Stufen(f) And Level_Stufen(f) > 1 Then Level_Stufen(f) -= 0.1
                ' Entries with weight 0 are not written back; saving runs on each of the ten
                ' passes.
                If Level_Stufen(f) <> 0 Then XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(f).<Level>.Value = Level_Stufen(f)
                XML_Speichern_Stufen()
            Next
        End If
        If Geschlechtsmarker = "Moll" Then
            For f = 0 To 9
                If Aufgabentext = Textaufgabe_Stufen(f + 10) And Level_Stufen(f + 10) > 1 Then Level_Stufen(f + 10) -= 0.1
                If Level_Stufen(f + 10) <> 0 Then XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(f).<Level>.Value = Level_Stufen(f + 10)
                XML_Speichern_Stufen()
            Next
        End If
        If Stoppzahl >= Durchgangszahl_Stufen + 1 Then
            Zyklus_ende.ShowDialog()
            Stoppzahl = 1
            Textentscheidung()
        Else
            Aufgabestellen_Stufe()
            Wiederholungsvermeidung()
        End If

    End Sub

    Private Sub cmdschlecht_Click(sender As System.Object, e As System.EventArgs) Handles cmdschlecht.Click
        Durchgangszahl_bestimmen_Stufen()
        Stoppzahl = Stoppzahl + 1
        If Geschlechtsmarker = "Dur" Then
            For f = 0 To 9
                ' A miss raises the weight by 0.2 while it is below 16 and opens the training
                ' dialog for this task's distance.
                If Aufgabentext = Textaufgabe_Stufen(f) And Level_Stufen(f) < 16 Then
                    Level_Stufen(f) += 0.2
                    Übergabe_Stufen = CInt(Distanz_Stufen(f))
                    Trainingslager_Stufen.ShowDialog()
                    Play_Kadenz()
                    Übergabe_Stufen = -1
                End If
                If Level_Stufen(f) <> 0 Then XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(f).<Level>.Value = Level_Stufen(f)
                XML_Speichern_Stufen()
            Next
        End If
        If Geschlechtsmarker = "Moll" Then
            For f = 0 To 9
                If Aufgabentext = Textaufgabe_Stufen(f + 10) And Level_Stufen(f + 10) < 16 Then
                    Level_Stufen(f + 10) += 0.2
                    Übergabe_Stufen = CInt(Distanz_Stufen(f + 10))
                    Trainingslager_Stufen.ShowDialog()
                    Play_Kadenz()
                    Übergabe_Stufen = -1
                End If
                If Level_Stufen(f + 10) <> 0 Then XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(f).<Level>.Value = Level_Stufen(f + 10)
                XML_Speichern_Stufen()
            Next
        End If
        If Stoppzahl >= Durchgangszahl_Stufen + 1 Then
            Zyklus_ende.ShowDialog()
            Stoppzahl = 1
            Textentscheidung()
        Else
            Aufgabestellen_Stufe()
            Wiederholungsvermeidung()
        End If
    End Sub

    Private Sub TrainingslagerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TrainingslagerToolStripMenuItem.Click
        Trainingslager_Stufen.ShowDialog()
    End Sub

    Private Sub AuswertungToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AuswertungToolStripMenuItem.Click
        Höre_Stufen_auswerten.ShowDialog()
    End Sub

    Private Sub OptionenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OptionenToolStripMenuItem.Click
        formoptionenstufen.ShowDialog()
        ' The modal dialog has closed by this point, so tasks are reread to apply any changed
        ' options.
        Duraufgaben_auslesen()
        Mollaufgaben_auslesen()
    End Sub

    Private Sub cmdGeschlechtswahl_Click(sender As System.Object, e As System.EventArgs) Handles cmdGeschlechtswahl.Click
        If Geschlechtsmarker = "Dur" Then
            Geschlechtsmarker = "Moll"
            cmdGeschlechtswahl.Text = "&Dur" & vbNewLine & "-Moll-"
            ' Switching mode restarts the answer count and sets a new task in the new mode.
            Stoppzahl = 1
            Aufgabestellen_Stufe()
            Play_Kadenz()

        ElseIf Geschlechtsmarker = "Moll" Then
            Geschlechtsmarker = "Dur"
            cmdGeschlechtswahl.Text = "-Dur-" & vbNewLine & "&Moll"
            Stoppzahl = 1
            Aufgabestellen_Stufe()
            Play_Kadenz()


        End If
    End Sub

    Private Sub cmdEnde_Click(sender As System.Object, e As System.EventArgs) Handles cmdEnde.Click
        ' The selection form is shown before this one closes, so the app keeps a visible window.
        Aufgabe_wählen.Show()
        Me.Close()
    End Sub
    Dim Vorherige_Aufgabe As String
    ''' <summary>
    ''' If the new task matches the previous one, it draws just once more; on that path
    ''' Vorherige_Aufgabe keeps its old value.
    ''' </summary>
    Private Sub Wiederholungsvermeidung()
        If Aufgabentext = Vorherige_Aufgabe Then
            Aufgabestellen_Stufe()
        Else
            Vorherige_Aufgabe = Aufgabentext
        End If
    End Sub
End Class
