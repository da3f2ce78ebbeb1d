''' <summary>
''' Runs a training dialog in which a radio button picks one of 38 tasks and two buttons play a
''' first tone and a second tone a set distance from it. The checked button's Tag goes into taginfo.
''' Aufgabe copies it into Aufgabenüberprüfer when it builds a round. Both tone buttons compare the
''' two values, so a changed choice builds a new round before anything plays. The tones, their
''' distance and their file names live in shared fields that Aufgabe fills and the tone buttons
''' read.
''' </summary>
Public Class Tonalimaginieren_Trainingslager
    ''' <summary>
    ''' Task number of the checked button, counted from 1; Aufgabe subtracts 1 to pick the distance
    ''' from Distanz_1_Tonalimaginieren.
    ''' </summary>
    Private taginfo As Integer
    ''' <summary>
    ''' Task number the current round was built for; it is still 0 after Load checks a button, so
    ''' the first tone click builds a round.
    ''' </summary>
    Private Aufgabenüberprüfer As Integer

    ''' <summary>
    ''' Builds one round for the chosen task: places the first tone so that it and the sung tone
    ''' stay within Tiefton..Hochton, as Tonalimaginieren does, and plays the first tone. The call
    ''' after the last round of the training count only shows Zyklus_ende.
    ''' </summary>
    Private Sub Aufgabe()
        Static Durchgang As Integer
        DurchgangszahlTraining_bestimmen_Tonalimaginieren()
        ' This is set even on the closing call, so after Zyklus_ende the tone buttons replay the
        ' last round's files until the task changes.
        Aufgabenüberprüfer = taginfo
        Durchgang = Durchgang + 1
        ' With a count of 10, calls 1 to 10 build rounds, call 11 shows Zyklus_ende and resets
        ' Durchgang to 0, and call 12 starts again at round 1.
        If Durchgang >= DurchgangszahlTraining_Tonalimaginieren + 1 Then
            Zyklus_ende.ShowDialog()
            Durchgang = 0
        Else
            Abstand_Tonalimaginieren = Distanz_1_Tonalimaginieren(taginfo - 1)
            If Abstand_Tonalimaginieren < 0 Then
                ' Example with Tiefton 40 and Hochton 70: a distance of -4 gives Spanne 26 and a
                ' first tone from 44 toward 70, so the second tone falls from 40 toward 66; Rnd()
                ' yields at least 0 and less than 1.
                Spanne_Tonalimaginieren = Hochton_Tonalimaginieren - (Tiefton_Tonalimaginieren - Abstand_Tonalimaginieren)
                Grundton_Tonalimaginieren = Tiefton_Tonalimaginieren - Abstand_Tonalimaginieren + Rnd() * Spanne_Tonalimaginieren
            Else
                Spanne_Tonalimaginieren = Hochton_Tonalimaginieren - Abstand_Tonalimaginieren - Tiefton_Tonalimaginieren
                ' A distance of 4 with the same bounds also gives Spanne 26, a first tone from 40
                ' toward 66 and a second tone from 44 toward 70.
                Grundton_Tonalimaginieren = Tiefton_Tonalimaginieren + Rnd() * Spanne_Tonalimaginieren
            End If
            Terzton_Tonalimaginieren = Grundton_Tonalimaginieren + Abstand_Tonalimaginieren
            ' The file name is the tone value followed by .mp3, so a first tone of 52 names the
            ' file 52.mp3.
            Grundtondatei_Tonalimaginieren = Grundton_Tonalimaginieren & ".mp3"
            Terzdatei_Tonalimaginieren = Terzton_Tonalimaginieren & ".mp3"
            AxWindowsMediaPlayer1.URL = Grundtondatei_Tonalimaginieren
        End If
    End Sub

    ''' <summary>
    ''' Only the checked button writes its Tag (1 to 38) into taginfo.
    ''' </summary>
    Private Sub RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, RadioButton7.CheckedChanged, RadioButton8.CheckedChanged, RadioButton9.CheckedChanged, RadioButton10.CheckedChanged, RadioButton11.CheckedChanged, RadioButton12.CheckedChanged, RadioButton13.CheckedChanged, RadioButton14.CheckedChanged, RadioButton15.CheckedChanged, RadioButton16.CheckedChanged, RadioButton17.CheckedChanged, RadioButton18.CheckedChanged, RadioButton19.CheckedChanged, RadioButton20.CheckedChanged, RadioButton21.CheckedChanged, RadioButton22.CheckedChanged, RadioButton23.CheckedChanged, RadioButton24.CheckedChanged, RadioButton25.CheckedChanged, RadioButton26.CheckedChanged, RadioButton27.CheckedChanged, RadioButton28.CheckedChanged, RadioButton29.CheckedChanged, RadioButton30.CheckedChanged, RadioButton31.CheckedChanged, RadioButton32.CheckedChanged, RadioButton33.CheckedChanged, RadioButton34.CheckedChanged, RadioButton35.CheckedChanged, RadioButton36.CheckedChanged, RadioButton37.CheckedChanged, RadioButton38.CheckedChanged
        Dim var As RadioButton = CType(sender, RadioButton)
        If var.Checked Then
            taginfo = CType(var.Tag, Integer)
        End If
    End Sub

    ''' <summary>
    ''' Checks the button whose Tag equals Übergabe_Tonalimaginieren and shows its tab; the first
    ''' task stays checked when none matches.
    ''' </summary>
    Private Sub Tonalimaginieren_Trainingslager_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        RadioButton1.Checked = True
        For Each Seite As TabPage In TabControl1.TabPages
            For Each Knopf As RadioButton In Seite.Controls
                ' The loop casts every control on each page to RadioButton, so any other control
                ' placed on a page throws InvalidCastException. When several Tags match, the last
                ' one visited sets taginfo and the shown tab.
                If Knopf.Tag = Übergabe_Tonalimaginieren Then
                    Knopf.Checked = True
                    TabControl1.SelectedTab = Seite
                End If
            Next
        Next
    End Sub

    Private Sub cmdAufgabe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAufgabe.Click
        Aufgabe()
    End Sub

    Private Sub cmdGrundton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrundton.Click
        If Aufgabenüberprüfer <> taginfo Then
            Aufgabe()
        Else
            AxWindowsMediaPlayer4.URL = Grundtondatei_Tonalimaginieren
        End If
    End Sub

    Private Sub cmdTerz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerz.Click
        If Aufgabenüberprüfer <> taginfo Then
            Aufgabe()
        Else
            AxWindowsMediaPlayer2.URL = Terzdatei_Tonalimaginieren
        End If
    End Sub

    Private Sub OptionenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionenToolStripMenuItem.Click
        Tonalimaginieren_Training_OPtionen.ShowDialog()
    End Sub

    Private Sub AuswertungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuswertungToolStripMenuItem.Click
        Tonalimaginieren_auswerten.ShowDialog()
    End Sub

    Private Sub cmdEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnde.Click
        Me.Close()
    End Sub
End Class
