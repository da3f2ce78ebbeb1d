Partial Public Class Vierklänge_trainieren

    ''' <summary>
    ''' Holds the Tag of the most recently checked option button, converted to Integer. With no
    ''' initializer it starts at 0, so before any option is checked it reads as 0.
    ''' </summary>
    Private taginfo As Integer
    ''' <summary>
    ''' The play buttons compare this with taginfo. Any difference, in either direction, starts a
    ''' new task instead of playing a tone, so both must use the same numbering as the option
    ''' buttons' Tag values.
    ''' </summary>
    Private Aufgabenüberprüfer As Integer

    ''' <summary>
    ''' Every option-button handler up to RadioButton80 has this same body and differs only in the
    ''' control it handles. A new option button needs its own handler or an entry in a Handles
    ''' clause, or choosing it leaves taginfo at the previous choice.
    ''' </summary>
    Private Sub RadioButton12_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton12.CheckedChanged
        ' CType throws InvalidCastException if this handler is ever wired to a control that is not
        ' a RadioButton.
        Dim rb As RadioButton = CType(sender, RadioButton)
        ' CheckedChanged fires both for the button that becomes checked and for the one in the
        ' same group that becomes unchecked. Without this guard, the button being cleared could
        ' overwrite taginfo with the old choice, depending on event order.
        If rb.Checked Then
            ' Tag is an Object set on each option button. CInt turns numeric text or a number into
            ' an Integer, gives 0 for a Tag left as Nothing, and throws InvalidCastException for
            ' non-numeric text. Two buttons with equal Tags cannot be told apart by the play
            ' buttons.
            taginfo = CInt(rb.Tag)

        End If
    End Sub

    ''' <summary>
    ''' Picking an option only records its Tag here. No task is built and nothing sounds until a
    ''' play or task button finds that taginfo differs from Aufgabenüberprüfer and calls Aufgabe.
    ''' </summary>
    Private Sub RadioButton13_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton13.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            ' Aufgabe reads the Distanz arrays at index taginfo - 1, so a Tag of 13 reads element
            ' 12. A Tag of 0 only brings up the message, and a Tag must not exceed the length of
            ' those arrays if a chord is to be built from it.
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    ''' <summary>
    ''' Load sets Checked on the button whose Tag equals Übergabe_Vierklänge. When that changes the
    ''' value, it raises this event, so taginfo already holds the passed-in group before any button
    ''' is pressed.
    ''' </summary>
    Private Sub RadioButton14_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton14.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            ' Only taginfo changes here, and p, Aufgabenüberprüfer and the tone files stay as they
            ' are. Switching options therefore counts no round by itself; the round is counted by
            ' the Aufgabe call that the next button press makes.
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton15_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton15.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            ' If the user switches away and then back to the option of the current task before
            ' pressing anything, taginfo gets its old value again. It then equals
            ' Aufgabenüberprüfer once more, and the next press replays the existing task instead
            ' of building a new one.
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton16_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton16.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            ' The play buttons look only at the number. Two options on different tabs with the
            ' same Tag count as the same chord type, and switching between them starts no new
            ' task.
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton17_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton17.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton18_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton18.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            ' This handler never touches TabControl1. The tab is chosen once in Load from
            ' Übergabe_Vierklänge, so checking an option later leaves the visible tab as it is.
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton19_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton19.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            ' The value chosen here fixes all four tones of the next task, because the Distanz_1,
            ' Distanz_2 and Distanz_3 entries at index taginfo - 1 are added to the root. If those
            ' entries were 4, 7 and 10 and the root came out 50, the files would be 50.mp3,
            ' 54.mp3, 57.mp3 and 60.mp3.
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton20_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton20.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            ' Checking an option while a PLay_alle sequence is running does not stop Timer1 to
            ' Timer3, so they keep playing the file names they read at each tick. Only the next
            ' button press compares the new taginfo.
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton21_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton21.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton22_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton22.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton23_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton23.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton24_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton24.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton25_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton25.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton26_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton26.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            ' CInt rounds a fractional numeric Tag to the nearest integer and sends halves to the
            ' even neighbour, so a Tag of 2.5 would give 2 and select the same chord type as Tag
            ' 2.
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton27_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton27.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton28_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton28.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton29_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton29.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            ' Tags must be unique among the option buttons. Load assigns Checked to every button
            ' whose Tag matches Übergabe_Vierklänge, and each such assignment that changes the
            ' value runs its handler, so the last one that fires decides taginfo.
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton30_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton30.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton31_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton31.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton32_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton32.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            ' A Tag set as the text "32" converts to the same Integer as a numeric 32, so designer
            ' Tags may be entered either way.
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton33_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton33.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton34_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton34.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton35_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton35.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton36_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton36.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton37_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton37.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton38_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton38.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton39_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton39.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton40_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton40.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            ' Nothing here checks the Tag against the tab ranges in Load. A button whose Tag falls
            ' in another tab's range still sets taginfo normally, because the play buttons look
            ' only at the number.
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton41_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton41.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton42_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton42.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton43_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton43.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton44_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton44.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton45_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton45.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton46_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton46.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton47_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton47.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton48_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton48.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton49_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton49.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton50_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton50.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton51_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton51.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton52_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton52.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            ' Changing a Tag in the designer changes which Distanz entries this option uses.
            ' Through Load, it also changes which Übergabe_Vierklänge value preselects this
            ' option.
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton53_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton53.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton54_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton54.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton55_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton55.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton56_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton56.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton57_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton57.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton58_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton58.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            ' On the next press, Aufgabe uses this taginfo both for the Distanz lookup and as the
            ' new Aufgabenüberprüfer, so the two stay in step until the option is switched again.
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton59_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton59.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton60_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton60.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton61_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton61.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            ' taginfo stores only the value and no reference to the button that set it, so no
            ' later code can tell which tab the choice was made on.
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton62_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton62.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton63_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton63.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton64_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton64.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton65_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton65.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton66_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton66.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton67_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton67.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            ' Load checks RadioButton1 before it compares Tags. When no Tag matches
            ' Übergabe_Vierklänge, RadioButton1 is the starting choice, and this option takes
            ' effect only once the user checks it.
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton68_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton68.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton69_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton69.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton70_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton70.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton71_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton71.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton72_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton72.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton73_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton73.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton74_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton74.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton75_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton75.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton76_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton76.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton77_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton77.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton78_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton78.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    Private Sub RadioButton79_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton79.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    ''' <summary>
    ''' RadioButton80 is the last option. Load compares Tags up to this button and its tab mapping
    ''' ends at 80, so a further option needs its own Tag comparison in Load, a matching Case range
    ''' and a handler like this one.
    ''' </summary>
    Private Sub RadioButton80_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton80.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Checked Then
            taginfo = CInt(rb.Tag)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves four buttons, each of which plays the root. Removing a name from the
    ''' Handles list silently disconnects that button.
    ''' </summary>
    Private Sub cmd1_Click(sender As Object, e As EventArgs) Handles cmd1.Click, Button6.Click, Button13.Click, Button20.Click
        ' A choice that differs from the current task starts a new task instead of playing. So the
        ' first press after changing the option plays no root from this branch, and only a later
        ' press with matching values does.
        If Aufgabenüberprüfer <> taginfo Then
            ' Aufgabe sets Aufgabenüberprüfer to taginfo and counts one round. From then on, every
            ' play button takes its match branch until the option changes. When a chord is built,
            ' its root sounds on AxWindowsMediaPlayer1.
            Aufgabe()
        Else
            ' Reached only when the chosen option matches the current task.
            Call Play_Grundton()
        End If
    End Sub

    ''' <summary>
    ''' Starts a new task no matter what is chosen, unlike the play buttons, which start one only on
    ''' a mismatch. This handler is also bound to four buttons.
    ''' </summary>
    Private Sub cmdAufgabe_Dreiklänge_Click(sender As Object, e As EventArgs) Handles cmdAufgabe_Dreiklänge.Click, Button7.Click, Button14.Click, Button21.Click
        ' Every call counts one round. Example: with DurchgangszahlTraining_Vierklänge at 10 and p
        ' at 0, ten presses build tasks and leave p at 10. The eleventh press makes p 11, which
        ' reaches 10 + 1, so only the summary dialog opens and p is set back to 0.
        Aufgabe()
    End Sub

    ''' <summary>
    ''' Bound to four buttons, and any of them closes this form.
    ''' </summary>
    Private Sub cmdEnde_Click(sender As Object, e As EventArgs) Handles cmdEnde.Click, Button5.Click, Button12.Click, Button19.Click
        ' Closing mid-round shows no summary, because Zyklus_ende is opened only from Aufgabe. p,
        ' taginfo and Aufgabenüberprüfer are not reset here.
        Close()
    End Sub


    ''' <summary>
    ''' Same rule as the root handler, for the third: a mismatch starts a new task, and a match
    ''' plays the tone. Four buttons share it.
    ''' </summary>
    Private Sub cmd2_Click(sender As Object, e As EventArgs) Handles cmd2.Click, Button4.Click, Button11.Click, Button18.Click
        ' Aufgabenüberprüfer holds the taginfo of the last Aufgabe call, so this compares the
        ' current choice with the chord type the present task was built from.
        If Aufgabenüberprüfer <> taginfo Then
            ' The new task sounds only its root, on AxWindowsMediaPlayer1. Its third is heard only
            ' when this button is pressed again without changing the option.
            Aufgabe()
        Else
            ' Play_Terzton sets AxWindowsMediaPlayer2's URL to the third's file name. The task
            ' stays the same, so repeated presses replay the same third and count no further
            ' round.
            Call Play_Terzton()
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the fifth: a mismatch between task and choice starts a new task, otherwise the
    ''' fifth is played. Four buttons share it.
    ''' </summary>
    Private Sub cmd3_Click(sender As Object, e As EventArgs) Handles cmd3.Click, Button3.Click, Button10.Click, Button17.Click
        ' After one switch of the option, presses on two different play buttons build only one
        ' task, because the first press already brings Aufgabenüberprüfer back in line with
        ' taginfo.
        If Aufgabenüberprüfer <> taginfo Then
            ' As with the other play buttons, this press counts a round and sounds the new root
            ' instead of a fifth.
            Aufgabe()
        Else
            ' Play_Quintton plays on AxWindowsMediaPlayer1, which also sounds the root of each new
            ' task and the seventh in the Timer3 step. A fifth started here replaces whatever that
            ' player is playing at the moment.
            Call Play_Quintton()
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the seventh: a mismatch between task and choice starts a new task, otherwise
    ''' the seventh is played. Four buttons share it.
    ''' </summary>
    Private Sub Cmd5_Click(sender As Object, e As EventArgs) Handles Cmd5.Click, Button1.Click, Button8.Click, Button15.Click
        ' Same check as the other play buttons. On a mismatch, the new task's root is drawn from
        ' the range that Aufgabe derives from this chord type's Distanz_3 entry.
        If Aufgabenüberprüfer <> taginfo Then
            Aufgabe()
        Else
            ' Play_Septton uses AxWindowsMediaPlayer5, which none of the other play routines or
            ' timers use, so a seventh started here does not cut off a root, third or fifth that
            ' another button started.
            Call Play_Septton()
        End If
    End Sub


End Class
