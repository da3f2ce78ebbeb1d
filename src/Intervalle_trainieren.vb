''' <summary>
''' Runs interval ear-training: choosing one of the up/down radio buttons stores its Tag in taginfo
''' as a signed interval. Each task picks a random start tone so that both the start tone and the
''' start plus the interval stay between Tiefton and Hochton, then loads the matching mp3 file into
''' the media player. The Load handler checks the button whose Tag equals Übergabe_Intervalle, and
''' through CheckedChanged this sets taginfo before any task runs. The replay buttons build a new
''' task first when the stored tones no longer span the selected interval, while the task button
''' always builds one. Aufgabe counts its calls, and after DurchgangszahlTraining tasks it shows
''' Zyklus_ende instead of a task.
''' </summary>
Public Class Intervalle_trainieren

    '**************formulargebundene Variablen
    Dim taginfo As Single
    '**************formulargebundene Funktionen

    ' aufgabe wird so oft aufgerufen, wie die variable durchgang

    Private Sub Aufgabe()
        ' Static keeps c between calls for this form instance, so it counts tasks across button
        ' clicks. With DurchgangszahlTraining 10, calls 1 to 10 build tasks and call 11 shows
        ' Zyklus_ende instead.
        Static c As Integer
        c = c + 1
        If c >= DurchgangszahlTraining + 1 Then
            Zyklus_ende.ShowDialog()
            ' The counter restarts at 0, as this summary call made no task, so the next cycle has
            ' its full count of rounds.
            c = 0
        Else

            ' A negative taginfo is a downward interval, so the start tone must sit at least
            ' -taginfo above Tiefton or the end tone would fall below it. With Tiefton 40, Hochton
            ' 60 and taginfo -5, Spanne is 15, Startton lies from 45 up to 60, and Endton lies
            ' from 40 up to 55.
            If taginfo < 0 Then
                Spanne = Hochton - (Tiefton - taginfo)
                Startton = Tiefton - taginfo + Rnd() * Spanne
            Else
                ' For an upward or zero interval, the start tone must leave taginfo of room below
                ' Hochton. With Tiefton 40, Hochton 60 and taginfo 7, Spanne is 13, Startton lies
                ' from 40 up to 53, and Endton lies from 47 up to 60.
                Spanne = Hochton - taginfo - Tiefton
                Startton = Tiefton + Rnd() * Spanne
            End If

            ' The end tone differs from the start by exactly taginfo, and both replay buttons
            ' compare this difference with taginfo to detect that the selected interval has
            ' changed.
            Endton = Startton + taginfo
            ' File names are the tone numbers turned into text plus the extension, so an mp3 must
            ' exist for every tone that can be drawn between Tiefton and Hochton.
            Starttondatei = Startton & ".mp3"
            Endtondatei = Endton & ".mp3"
            ' A new task presents only the start tone; the end tone is heard through cmdZielton.
            AxWindowsMediaPlayer1.URL = Starttondatei
        End If


    End Sub

    ''' <summary>
    ''' CheckedChanged also fires for the button being unchecked, but only the newly checked one
    ''' writes its Tag, so taginfo holds the current choice. The Tag object is converted implicitly
    ''' to Single, so each Tag must hold a number.
    ''' </summary>
    Private Sub RadioButton_ksek_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ksek_auf.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag
    End Sub


    Private Sub RadioButton_gsek_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_gsek_auf.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub


    Private Sub RadioButton_kt_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_kt_auf.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub


    Private Sub RadioButton_gt_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_gt_auf.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    Private Sub RadioButton_qua_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_qua_auf.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub


    Private Sub RadioButton_tri_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_tri_auf.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub


    Private Sub RadioButton_qui_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_qui_auf.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub


    Private Sub RadioButton_ksex_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ksex_auf.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub


    Private Sub RadioButton_gsex_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_gsex_auf.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    Private Sub RadioButton_ksep_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ksep_auf.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    Private Sub RadioButton_gsep_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_gsep_auf.CheckedChanged

        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    Private Sub RadioButton_okt_auf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_okt_auf.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    ''' <summary>
    ''' The downward handlers follow the same pattern; Aufgabe takes its downward branch only when
    ''' the stored Tag is negative.
    ''' </summary>
    Private Sub RadioButton_ksek_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ksek_ab.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    Private Sub RadioButton_gsek_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_gsek_ab.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    Private Sub RadioButton_kt_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_kt_ab.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    Private Sub RadioButton_gt_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_gt_ab.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    Private Sub RadioButton_qua_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_qua_ab.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    Private Sub RadioButton_tri_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_tri_ab.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    Private Sub RadioButton_qui_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_qui_ab.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    Private Sub RadioButton_ksex_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ksex_ab.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    Private Sub RadioButton_gsex_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_gsex_ab.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    Private Sub RadioButton_ksep_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ksep_ab.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    Private Sub RadioButton_gsep_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_gsep_ab.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    Private Sub RadioButton_okt_ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_okt_ab.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked = True Then taginfo = rb.Tag

    End Sub

    Private Sub cmdKadenzwaehlen_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKadenzwaehlen.Click
        ' This is true once the user picks a different interval after a task. In that case a new
        ' task is made, so the replayed start tone belongs to the selected interval. Example: if
        ' the last task spanned 7 and the user now picks Tag -3, 7 <> -3, so Aufgabe runs and
        ' counts a round.
        If Endton - Startton <> taginfo Then

            Aufgabe()

        End If
        ' This line also runs when Aufgabe has just shown Zyklus_ende and made no new tones, so
        ' the previous start file is played again.
        AxWindowsMediaPlayer1.URL = Starttondatei

    End Sub

    Private Sub cmdZielton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZielton.Click
        If Endton - Startton <> taginfo Then

            Aufgabe()

        End If

        ' Plays the end tone of the current task. Together with cmdKadenzwaehlen, both tones can
        ' be replayed as often as wanted without counting rounds, as long as the interval is
        ' unchanged.
        AxWindowsMediaPlayer1.URL = Endtondatei

    End Sub

    Private Sub cmdKadenzspielen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKadenzspielen.Click

        ' Always builds a new task, so every click counts toward the cycle length.
        Aufgabe()

    End Sub

    Private Sub cmdEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnde.Click
        Close()

    End Sub
    Private Sub Intervalle_trainieren_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' vbCrLf splits the caption over two lines, and the ampersand before "g" makes it the
        ' button's access key.
        cmdKadenzspielen.Text = "Auf-" & vbCrLf & "&gabe"
        DurchgangszahlTraining_bestimmen()
        ' Setting Checked raises CheckedChanged, which copies the Tag into taginfo; this is how
        ' the interval handed in through Übergabe_Intervalle reaches Aufgabe. If no Tag matches,
        ' taginfo keeps its default 0, and each task then has the same start and end tone.
        If RadioButton_ksek_auf.Tag = Übergabe_Intervalle Then RadioButton_ksek_auf.Checked = True

        If RadioButton_gsek_auf.Tag = Übergabe_Intervalle Then RadioButton_gsek_auf.Checked = True

        If RadioButton_kt_auf.Tag = Übergabe_Intervalle Then RadioButton_kt_auf.Checked = True

        If RadioButton_gt_auf.Tag = Übergabe_Intervalle Then RadioButton_gt_auf.Checked = True

        If RadioButton_qua_auf.Tag = Übergabe_Intervalle Then RadioButton_qua_auf.Checked = True

        If RadioButton_tri_auf.Tag = Übergabe_Intervalle Then RadioButton_tri_auf.Checked = True

        If RadioButton_qui_auf.Tag = Übergabe_Intervalle Then RadioButton_qui_auf.Checked = True

        If RadioButton_ksex_auf.Tag = Übergabe_Intervalle Then RadioButton_ksex_auf.Checked = True

        If RadioButton_gsex_auf.Tag = Übergabe_Intervalle Then RadioButton_gsex_auf.Checked = True

        If RadioButton_ksep_auf.Tag = Übergabe_Intervalle Then RadioButton_ksep_auf.Checked = True

        If RadioButton_gsep_auf.Tag = Übergabe_Intervalle Then RadioButton_gsep_auf.Checked = True

        If RadioButton_okt_auf.Tag = Übergabe_Intervalle Then RadioButton_okt_auf.Checked = True

        If RadioButton_ksek_ab.Tag = Übergabe_Intervalle Then RadioButton_ksek_ab.Checked = True

        If RadioButton_gsek_ab.Tag = Übergabe_Intervalle Then RadioButton_gsek_ab.Checked = True

        If RadioButton_kt_ab.Tag = Übergabe_Intervalle Then RadioButton_kt_ab.Checked = True

        If RadioButton_gt_ab.Tag = Übergabe_Intervalle Then RadioButton_gt_ab.Checked = True

        If RadioButton_qua_ab.Tag = Übergabe_Intervalle Then RadioButton_qua_ab.Checked = True

        If RadioButton_tri_ab.Tag = Übergabe_Intervalle Then RadioButton_tri_ab.Checked = True

        If RadioButton_qui_ab.Tag = Übergabe_Intervalle Then RadioButton_qui_ab.Checked = True

        If RadioButton_ksex_ab.Tag = Übergabe_Intervalle Then RadioButton_ksex_ab.Checked = True

        If RadioButton_gsex_ab.Tag = Übergabe_Intervalle Then RadioButton_gsex_ab.Checked = True

        If RadioButton_ksep_ab.Tag = Übergabe_Intervalle Then RadioButton_ksep_ab.Checked = True

        If RadioButton_gsep_ab.Tag = Übergabe_Intervalle Then RadioButton_gsep_ab.Checked = True

        If RadioButton_okt_ab.Tag = Übergabe_Intervalle Then RadioButton_okt_ab.Checked = True

    End Sub

    Private Sub AuswertungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuswertungToolStripMenuItem.Click
        ' The dialog is shown modally, so this form waits until it closes.
        Intervalle_auswerten.ShowDialog()
    End Sub

    Private Sub OptionenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionenToolStripMenuItem.Click
        ' Opened modally, like the evaluation dialog.
        Optionen_Intervalle_trainieren.ShowDialog()
    End Sub

End Class
