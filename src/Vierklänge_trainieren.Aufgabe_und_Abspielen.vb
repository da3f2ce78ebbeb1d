' Runs ear-training rounds for four-note chords: the radio-button handlers store the chosen
' chord's Tag in taginfo, and Aufgabe uses taginfo - 1 to index the Distanz arrays. Aufgabe picks
' a random root so the whole chord stays within Tiefton_Vierklänge..Hochton_Vierklänge, derives
' the other three notes and builds their mp3 file names. The Play methods replay a stored note
' while Aufgabenüberprüfer still equals taginfo; otherwise they start a new task. PLay_alle plays
' the notes one after another through a Timer1 → Timer2 → Timer3 chain. The counter p ends a cycle
' with the Zyklus_ende dialog.
Partial Public Class Vierklänge_trainieren

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses on these controls can bind to their events.
    ''' </summary>
    Friend WithEvents RadioButton69 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton70 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton71 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton72 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton73 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton74 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton75 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton76 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton77 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton78 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton79 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton80 As System.Windows.Forms.RadioButton
    Friend WithEvents Cmd5 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button

#Region "Play-Button"
    ''' <summary>
    ''' Aufgabenüberprüfer is set to taginfo only in Aufgabe, so any later change of the selected
    ''' chord makes the two differ; the button then makes a new task instead of replaying an
    ''' outdated note. The other single-note Play methods work the same way.
    ''' </summary>
    Private Sub Play_Grundton()
        If Aufgabenüberprüfer = taginfo Then
            AxWindowsMediaPlayer3.URL = Vierklänge_gemeinsame_Schritte.Grundtondatei_Vierklänge
        Else
            Aufgabe()
        End If
    End Sub

    Private Sub Play_Terzton()
        If Aufgabenüberprüfer = taginfo Then
            AxWindowsMediaPlayer2.URL = Vierklänge_gemeinsame_Schritte.Terzdatei_Vierklänge
        Else
            Aufgabe()
        End If
    End Sub

    Private Sub Play_Quintton()
        If Aufgabenüberprüfer = taginfo Then
            AxWindowsMediaPlayer1.URL = Vierklänge_gemeinsame_Schritte.Quintdatei_Vierklänge
        Else
            Aufgabe()
        End If
    End Sub

    Private Sub Play_Septton()
        If Aufgabenüberprüfer = taginfo Then
            AxWindowsMediaPlayer5.URL = Vierklänge_gemeinsame_Schritte.Septdatei_Vierklänge
        Else
            Aufgabe()
        End If
    End Sub

    ''' <summary>
    ''' Starts the arpeggio with the root on player 4; the timer chain then plays third, fifth and
    ''' seventh on players 3, 2 and 1, each after its timer's interval.
    ''' </summary>
    Private Sub PLay_alle()
        If Aufgabenüberprüfer = taginfo Then
            AxWindowsMediaPlayer4.URL = Vierklänge_gemeinsame_Schritte.Grundtondatei_Vierklänge
            Timer1.Start()
        Else
            Aufgabe()
        End If
    End Sub

    ''' <summary>
    ''' Each tick stops its own timer before starting the next, so every step fires once per
    ''' PLay_alle call.
    ''' </summary>
    Public Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        AxWindowsMediaPlayer3.URL = Vierklänge_gemeinsame_Schritte.Terzdatei_Vierklänge
        Timer1.Stop()
        Timer2.Start()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        AxWindowsMediaPlayer2.URL = Vierklänge_gemeinsame_Schritte.Quintdatei_Vierklänge
        Timer2.Stop()
        Timer3.Start()
    End Sub

    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        AxWindowsMediaPlayer1.URL = Vierklänge_gemeinsame_Schritte.Septdatei_Vierklänge
        ' Last step of the chain: no further timer is started, so the sequence ends here until
        ' PLay_alle runs again.
        Timer3.Stop()
    End Sub
#End Region

    ''' <summary>
    ''' Counts calls of Aufgabe within one training cycle; it is reset to 0 only when the cycle
    ''' ends.
    ''' </summary>
    Private p As Integer

    'Bestimmen des Grundtons und der Töne, die um die Distanz von der Grundtone abweichen
    Private Sub Aufgabe()

        ' Called on every task request, before p is compared with
        ' DurchgangszahlTraining_Vierklänge.
        DurchgangszahlTraining_bestimmen_Vierklänge()


        'Sobald die Aufgaben alle ist, wird diese erneut aufgerufen, bestimmt einen neuen Grundton usw.
        Aufgabenüberprüfer = taginfo

        ' The counter goes up even when no chord is selected, so a "choose a chord" message still
        ' uses up one round.
        p = p + 1

        ' With DurchgangszahlTraining_Vierklänge = 10, calls 1 to 10 create tasks, and call 11
        ' shows the end dialog and resets p without creating a task. The file names from the last
        ' task stay set.
        If p >= DurchgangszahlTraining_Vierklänge + 1 Then
            Zyklus_ende.ShowDialog()
            p = 0
        Else

            'Wenn bevor bei play-button kein Radiobutton gecklickt wurde, erscheint folgende Msg:
            If taginfo = 0 Then
                ' taginfo 0 means no radio button has set a Tag yet; no notes are computed and the
                ' previous file names stay unchanged.
                MessageBox.Show("Wähle einen Akkord")
            Else

                ' A negative Distanz_3 puts the seventh below the root, so the root's lowest value
                ' is raised by that amount. Example: Tiefton 40, Hochton 80, Distanz_3 -10 gives
                ' Spanne 30 and a root from 50 to 80, so the seventh lands between 40 and 70.
                If Distanz_3_Vierklänge(taginfo - 1) < 0 Then
                    Spanne_Vierklänge = Hochton_Vierklänge - (Tiefton_Vierklänge - Distanz_3_Vierklänge(taginfo - 1))
                    'Zufällige Positionierung des Grundtons
                    Grundton_Vierklänge = Tiefton_Vierklänge - Distanz_3_Vierklänge(taginfo - 1) + Rnd() * Spanne_Vierklänge
                Else
                    'Selbiger Berechnungsgang wie oben, nur invertiert
                    Spanne_Vierklänge = Hochton_Vierklänge - Distanz_3_Vierklänge(taginfo - 1) - Tiefton_Vierklänge
                    ' With Distanz_3 positive, the top of the range is lowered instead. Example:
                    ' Tiefton 40, Hochton 80, Distanz_3 10 gives Spanne 30 and a root from 40 to
                    ' 70, so the seventh stays at most 80. Only Distanz_3 limits the range, so the
                    ' third and fifth are assumed to fit between root and seventh.
                    Grundton_Vierklänge = Tiefton_Vierklänge + Rnd() * Spanne_Vierklänge
                End If

                'Die Distanz 2 gibt an, welcher Ton Quint im Klang ist
                Quintton_Vierklänge = Grundton_Vierklänge + Distanz_2_Vierklänge(taginfo - 1)

                'Die Distanz 1 gibt an, welcher Ton Terz im Klang ist
                'Bei einem MajorKlang ist dies der Ton mit der Distanz 4 zum Grundton
                'Bei einem Minorklang ist das der Ton mit der Distanz 3
                Terzton_Vierklänge = Grundton_Vierklänge + Distanz_1_Vierklänge(taginfo - 1)

                ' The seventh uses the same Distanz_3 entry that bounded the root, which keeps it
                ' inside the Tiefton/Hochton range.
                Septton_Vierklänge = Grundton_Vierklänge + Distanz_3_Vierklänge(taginfo - 1)

                'Weisung der zur Verfügung stehenden Dateinamen, um mittels
                'Timer diese abzuspielen. Wichtig, da wav ein Stereoverfahren hat
                'und ogg verzerrt spielt.
                Grundtondatei_Vierklänge = Grundton_Vierklänge & ".mp3"
                ' Each file name is the computed note value followed by ".mp3". The Play methods
                ' and the timer chain read these names, so they must be set before any replay.
                Terzdatei_Vierklänge = Terzton_Vierklänge & ".mp3"
                Quintdatei_Vierklänge = Quintton_Vierklänge & ".mp3"
                Septdatei_Vierklänge = Septton_Vierklänge & ".mp3"

                ' A new task is announced at once by playing its root file on player 1.
                AxWindowsMediaPlayer1.URL = Grundtondatei_Vierklänge

            End If
        End If
    End Sub


#Region "Identifikation der gespielten Töne"
    ''' <summary>
    ''' CheckedChanged fires for the button being unchecked as well as the one being checked, so
    ''' only the newly checked one writes its Tag to taginfo. The Tag must convert to Integer, and
    ''' because Aufgabe indexes with taginfo - 1, a Tag of 1 selects the first array entry. The
    ''' other radio handlers work the same way.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        Dim radio As RadioButton = CType(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        Dim radio As RadioButton = CType(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged

        Dim radio As RadioButton = CType(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If

    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged

        Dim radio As RadioButton = CType(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If

    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged

        Dim radio As RadioButton = CType(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If

    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged

        Dim radio As RadioButton = CType(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If

    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged

        Dim radio As RadioButton = CType(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If

    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        Dim radio As RadioButton = CType(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If

    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged

        Dim radio As RadioButton = CType(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If

    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged

        Dim radio As RadioButton = CType(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If

    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged

        Dim radio As RadioButton = CType(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If

    End Sub

#End Region


End Class
