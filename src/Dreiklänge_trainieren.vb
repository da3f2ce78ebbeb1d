''' <summary>
''' Runs a triad ear-training drill. The radio buttons store the chosen triad type in taginfo.
''' Aufgabe then picks a random root so that the whole triad stays between Tiefton_Dreiklänge and
''' Hochton_Dreiklänge, builds one mp3 file name for each note, and plays the root. The replay
''' buttons first compare Aufgabenüberprüfer with taginfo: if the selection changed since the last
''' task, they build a new task rather than replay files from the old type. Button2 plays the three
''' notes one after another by chaining Timer1 and Timer2, and a static counter ends each cycle with
''' the Zyklus_ende dialog.
''' </summary>
Public Class Dreiklänge_trainieren
    ''' <summary>
    ''' Tag value of the checked radio button. Aufgabe reads the distance arrays at taginfo - 1, so
    ''' it must be at least 1 before a task is built. It stays 0 until some button is checked.
    ''' </summary>
    Private taginfo As Integer
    ''' <summary>
    ''' The taginfo value that was in effect when the last task was built. The replay buttons
    ''' compare it with taginfo to tell whether the stored file names still match the current
    ''' selection.
    ''' </summary>
    Private Aufgabenüberprüfer As Integer
    Private Sub Aufgabe()
        ' Static, so the count persists between calls on this form instance. It counts the tasks
        ' built in the current cycle.
        Static Durchgang As Integer
        DurchgangszahlTraining_bestimmen_Dreiklänge()
        ' Recorded before the cycle check, so it is updated even on the call that only shows the
        ' end-of-cycle dialog.
        Aufgabenüberprüfer = taginfo
        Durchgang = Durchgang + 1
        ' With a limit of 10, calls 1 to 10 each build a task. Call 11 only shows the dialog and
        ' leaves the previous file names in place.
        If Durchgang >= DurchgangszahlTraining_Dreiklänge + 1 Then
            Zyklus_ende.ShowDialog()
            ' Resetting to 0 lets the next cycle build its full count of tasks again.
            Durchgang = 0
        Else
            ' A negative distance puts the upper note below the root, so the root's lower bound
            ' rises by that amount. Example: Tiefton 40, Hochton 70, distance -7 gives Spanne 70 -
            ' 47 = 23 and a root of 47 + Rnd()*23, so the note at -7 starts at 40 or higher.
            If Distanz_2_Dreiklänge(taginfo - 1) < 0 Then
                Spanne_Dreiklänge = Hochton_Dreiklänge - (Tiefton_Dreiklänge - Distanz_2_Dreiklänge(taginfo - 1))
                Grundton_Dreiklänge = Tiefton_Dreiklänge - Distanz_2_Dreiklänge(taginfo - 1) + Rnd() * Spanne_Dreiklänge
            Else
                ' For a positive distance the root's upper bound drops instead. Example: 70 - 7 -
                ' 40 = 23, so the root is 40 + Rnd()*23 and root + 7 reaches 70 at most. Rnd() is
                ' in [0, 1), so before any conversion the root stays below the upper bound.
                Spanne_Dreiklänge = Hochton_Dreiklänge - Distanz_2_Dreiklänge(taginfo - 1) - Tiefton_Dreiklänge
                Grundton_Dreiklänge = Tiefton_Dreiklänge + Rnd() * Spanne_Dreiklänge
            End If

            ' Both notes use the same triad-type index. The range check above only uses Distanz_2,
            ' so the third stays within range only when Distanz_1 lies between 0 and Distanz_2 for
            ' that type.
            Quintton_Dreiklänge = Grundton_Dreiklänge + Distanz_2_Dreiklänge(taginfo - 1)
            Terzton_Dreiklänge = Grundton_Dreiklänge + Distanz_1_Dreiklänge(taginfo - 1)


            ' Each file name is just the note number plus ".mp3", so a root of 47 gives "47.mp3".
            ' The sound files must exist under these numeric names where the player resolves
            ' relative paths.
            Grundtondatei_Dreiklänge = Grundton_Dreiklänge & ".mp3"

            Terzdatei_Dreiklänge = Terzton_Dreiklänge & ".mp3"

            Quintdatei_Dreiklänge = Quintton_Dreiklänge & ".mp3"

            ' A new task plays only the root. The other notes wait for their own buttons.
            AxWindowsMediaPlayer1.URL = Grundtondatei_Dreiklänge

        End If
    End Sub
    ''' <summary>
    ''' CheckedChanged fires both for the button being unchecked and for the one being checked. Only
    ''' the checked one writes taginfo. Its Tag must convert to Integer, or CType throws. The other
    ''' nineteen handlers below repeat this exact logic for their own buttons.
    ''' </summary>
    Private Sub RadioButton_Dur_GS_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Dur_GS_auf.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_Moll_GS_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Moll_GS_auf.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_ver_GS_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ver_GS_auf.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_über_Auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_über_Auf.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_Dur_1UK_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Dur_1UK_auf.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_Moll_1UK_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Moll_1UK_auf.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_ver_1UK_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ver_1UK_auf.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_Dur_2UK_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Dur_2UK_auf.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_Moll_2UK_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Moll_2UK_auf.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_ver_2UK_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ver_2UK_auf.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    ''' <summary>
    ''' First handler of the second group of ten buttons, which mirrors the first group.
    ''' </summary>
    Private Sub RadioButton_Dur_GS_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Dur_GS_ab.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_Moll_GS_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Moll_GS_ab.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_ver_GS_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ver_GS_ab.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_über_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_über_ab.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_Dur_1UK_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Dur_1UK_ab.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_Moll_1UK_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Moll_1UK_ab.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_ver_1UK_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ver_1UK_ab.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_Dur_2UK_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Dur_2UK_ab.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_Moll_2UK_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Moll_2UK_ab.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub RadioButton_ver_2UK_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ver_2UK_ab.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    Private Sub cmdAufgabe_Dreiklänge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAufgabe_Dreiklänge.Click
        ' Always builds a new task, whether or not the selection changed.
        Aufgabe()
    End Sub

    Private Sub cmdKadenzwaehlen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKadenzwaehlen.Click

        ' If the triad type changed since the last task, a new task is built; it plays its root on
        ' AxWindowsMediaPlayer1. Otherwise the current root is replayed on AxWindowsMediaPlayer3.
        If Aufgabenüberprüfer <> taginfo Then
            Aufgabe()
        Else
            AxWindowsMediaPlayer3.URL = Grundtondatei_Dreiklänge
        End If
    End Sub

    Private Sub cmdZielton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZielton.Click

        ' Same guard as the root button. Here the replay plays the third.
        If Aufgabenüberprüfer <> taginfo Then
            Aufgabe()
        Else
            AxWindowsMediaPlayer2.URL = Terzdatei_Dreiklänge
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Same guard again. Here the replay plays the fifth.
        If Aufgabenüberprüfer <> taginfo Then
            Aufgabe()
        Else
            AxWindowsMediaPlayer1.URL = Quintdatei_Dreiklänge
        End If
    End Sub

    Private Sub Dreiklänge_trainieren_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Called when the form loads, before the default radio button is chosen.
        DurchgangszahlTraining_bestimmen_Dreiklänge()

        ' The ampersand makes G the access key, and vbCrLf splits the caption over two lines.
        cmdAufgabe_Dreiklänge.Text = "Auf-" & vbCrLf & "&gabe"
        ' Checks the button whose Tag equals Übergabe_Dreiklänge. Setting Checked fires that
        ' button's CheckedChanged handler, which sets taginfo. The comparison is on the
        ' Object-typed Tag, so the value is converted at run time. If no Tag matches, nothing is
        ' checked and taginfo keeps its previous value.
        If RadioButton_Dur_GS_auf.Tag = Übergabe_Dreiklänge Then
            RadioButton_Dur_GS_auf.Checked = True
        End If
        If RadioButton_Moll_GS_auf.Tag = Übergabe_Dreiklänge Then
            RadioButton_Moll_GS_auf.Checked = True
        End If
        If RadioButton_ver_GS_auf.Tag = Übergabe_Dreiklänge Then
            RadioButton_ver_GS_auf.Checked = True
        End If
        If RadioButton_über_Auf.Tag = Übergabe_Dreiklänge Then
            RadioButton_über_Auf.Checked = True
        End If
        If RadioButton_Dur_1UK_auf.Tag = Übergabe_Dreiklänge Then
            RadioButton_Dur_1UK_auf.Checked = True
        End If
        If RadioButton_Moll_1UK_auf.Tag = Übergabe_Dreiklänge Then
            RadioButton_Moll_1UK_auf.Checked = True
        End If
        If RadioButton_ver_1UK_auf.Tag = Übergabe_Dreiklänge Then
            RadioButton_ver_1UK_auf.Checked = True
        End If
        If RadioButton_Dur_2UK_auf.Tag = Übergabe_Dreiklänge Then
            RadioButton_Dur_2UK_auf.Checked = True
        End If
        If RadioButton_Moll_2UK_auf.Tag = Übergabe_Dreiklänge Then
            RadioButton_Moll_2UK_auf.Checked = True
        End If
        If RadioButton_ver_2UK_auf.Tag = Übergabe_Dreiklänge Then
            RadioButton_ver_2UK_auf.Checked = True
        End If
        If RadioButton_Dur_GS_ab.Tag = Übergabe_Dreiklänge Then
            RadioButton_Dur_GS_ab.Checked = True
        End If
        If RadioButton_Moll_GS_ab.Tag = Übergabe_Dreiklänge Then
            RadioButton_Moll_GS_ab.Checked = True
        End If
        If RadioButton_ver_GS_ab.Tag = Übergabe_Dreiklänge Then
            RadioButton_ver_GS_ab.Checked = True
        End If
        If RadioButton_über_ab.Tag = Übergabe_Dreiklänge Then
            RadioButton_über_ab.Checked = True
        End If
        If RadioButton_Dur_1UK_ab.Tag = Übergabe_Dreiklänge Then
            RadioButton_Dur_1UK_ab.Checked = True
        End If
        If RadioButton_Moll_1UK_ab.Tag = Übergabe_Dreiklänge Then
            RadioButton_Moll_1UK_ab.Checked = True
        End If
        If RadioButton_ver_1UK_ab.Tag = Übergabe_Dreiklänge Then
            RadioButton_ver_1UK_ab.Checked = True
        End If
        If RadioButton_Dur_2UK_ab.Tag = Übergabe_Dreiklänge Then
            RadioButton_Dur_2UK_ab.Checked = True
        End If
        If RadioButton_Moll_2UK_ab.Tag = Übergabe_Dreiklänge Then
            RadioButton_Moll_2UK_ab.Checked = True
        End If
        If RadioButton_ver_2UK_ab.Tag = Übergabe_Dreiklänge Then
            RadioButton_ver_2UK_ab.Checked = True
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Same stale-selection guard. The broken chord below only plays for an unchanged
        ' selection.
        If Aufgabenüberprüfer <> taginfo Then
            Aufgabe()
        Else
            ' The three notes go to three different players. A new URL on one player does not cut
            ' off a note still sounding on another.
            AxWindowsMediaPlayer4.URL = Grundtondatei_Dreiklänge
            ' Starts the chain: root now, third on Timer1's first tick, fifth on Timer2's first
            ' tick.
            Timer1.Start()
        End If

    End Sub

    Public Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        AxWindowsMediaPlayer3.URL = Terzdatei_Dreiklänge
        ' Stopping here limits the third to a single play per press. Starting Timer2 schedules the
        ' fifth.
        Timer1.Stop()
        Timer2.Start()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        AxWindowsMediaPlayer2.URL = Quintdatei_Dreiklänge
        ' Stopping here keeps the fifth from repeating on every later tick.
        Timer2.Stop()
    End Sub

    Private Sub AuswertungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuswertungToolStripMenuItem.Click
        ' Opens the evaluation form modally. The drill waits until it closes.
        Dreiklänge_auswerten.ShowDialog()
    End Sub

    Private Sub OptionenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionenToolStripMenuItem.Click
        ' Opens the options modally. The counter and the current task are left as they are.
        Dreiklänge_Optionen_Trainieren.ShowDialog()
    End Sub

    Private Sub cmdEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnde.Click
        ' Closes only this form. The static counter in Aufgabe belongs to this form instance.
        Me.Close()
    End Sub
End Class
