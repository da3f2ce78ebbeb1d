Public Class Hören_Stufen_Trainieren
    ''' <summary>
    ''' Semitone offset of the degree checked on the tab shown from the key.
    ''' </summary>
    Dim taginfo As Integer
    Dim Geschlechtsmarker As String
    Dim Grundton As Integer
    Dim DurchgangszahlDur As Integer
    Dim DurchgangszahlMoll As Integer


    Private Sub Play_Kadenz()

        ' The file name is the marker, two underscores and the key, e.g. "Moll__7.mp3". Until the
        ' first task of this form, Grundton is still 0, so the cadence buttons then ask for
        ' "Dur__0.mp3" or "Moll__0.mp3".
        AxWindowsMediaPlayer1.URL = Geschlechtsmarker & "__" & Grundton & ".mp3"

    End Sub
    ''' <summary>
    ''' Draws the key for a new task. Rnd() lies in [0,1), so Int(Rnd()*12) is 0..11, each as
    ''' often, and the key is 1..12. Example: 0.03 gives 0, so 1; 0.99 gives 11, so 12.
    ''' </summary>
    Private Sub Grundtonbestimmen()
        ' die Bestimmung des Grundtones zufällig und erfolgt zwischen 1 und 12 
        Grundton = Int(Rnd() * 12) + 1 'zufällig
    End Sub

    ''' <summary>
    ''' Tag holds the degree's semitone offset above the key as text and is converted to Integer on
    ''' assignment. Leitton uses -1, one semitone below the key.
    ''' </summary>
    Private Sub Radd1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radd1.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb1 As RadioButton = sender
        ' The event fires for both the button being unchecked and the one being checked; only the
        ' checked one writes, so taginfo follows the current choice.
        If rb1.Checked Then
            taginfo = rb1.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tagnummer

    End Sub

    Private Sub RadD2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadD2.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb2 As RadioButton = sender
        If rb2.Checked Then
            taginfo = rb2.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tagnummer

    End Sub

    Private Sub RadD2ha_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadD2ha.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb As RadioButton = sender
        If rb.Checked Then
            taginfo = rb.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tagnummer

    End Sub
    Private Sub RadD3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadD3.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb As RadioButton = sender
        If rb.Checked Then
            taginfo = rb.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tagnummer

    End Sub
    Private Sub RadD4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadD4.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb As RadioButton = sender
        If rb.Checked Then
            taginfo = rb.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tagnummer

    End Sub

    Private Sub RadD4ha_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadD4ha.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb As RadioButton = sender
        If rb.Checked Then
            taginfo = rb.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tagnummer

    End Sub
    Private Sub RadD5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadD5.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb As RadioButton = sender
        If rb.Checked Then
            taginfo = rb.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tagnummer

    End Sub

    Private Sub RadD6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadD6.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb As RadioButton = sender
        If rb.Checked Then
            taginfo = rb.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tag
    End Sub
    Private Sub RadD7ta_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadD7ta.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb As RadioButton = sender
        If rb.Checked Then
            taginfo = rb.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tagnummer
    End Sub

    Private Sub RadD7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadD7.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb As RadioButton = sender
        If rb.Checked Then
            taginfo = rb.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tagnummer
    End Sub

    Private Sub cmdKadenzspielen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKadenzDur.Click
        Geschlechtsmarker = "Dur"
        Play_Kadenz()
    End Sub


    ''' <summary>
    ''' Starts the next Dur task or ends the cycle. The counter starts at -1, so the first click
    ''' makes it 0. With a limit of 10, clicks play tasks 0 to 9, and the eleventh click only shows
    ''' Zyklus_ende and resets the counter, playing nothing.
    ''' </summary>
    Private Sub CmdAufgabe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAufgabeDur.Click
        DurchgangszahlDur += 1
        If DurchgangszahlDur >= DurchgangszahlTraining_Stufenhoeren Then
            Zyklus_ende.ShowDialog()
            DurchgangszahlDur = -1 ' Neustart beim nächsten Durchgang
        Else

            Grundtonbestimmen()

            Geschlechtsmarker = "Dur"
            Play_Kadenz()

            ' This is a one-shot delay: Interval is 7000 ms and Tick stops the timer, so the
            ' target tone follows the cadence after 7 s. Start on a timer that is already running
            ' does not restart the count, so a second click within 7 s gets its tone sooner, using
            ' the new key.
            Timer1.Start()

        End If

    End Sub

    Private Sub cmdZielton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZieltonDur.Click
        ' The target file number is Grundton + 11 + taginfo, ranging from 11 (key 1, Leitton -1)
        ' to 33 (key 12, tag 10). Example: key 3 with fünfte Stufe (tag 7) plays "21.mp3". taginfo
        ' is read at click time, so changing the degree after a task changes the tone heard.
        AxWindowsMediaPlayer1.URL = (Grundton + 11 + taginfo) & ".mp3"

    End Sub
    Private Sub cmdEnde_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Hören_Stufen_Trainieren_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every way of closing, whether by the Ende buttons or the window frame.
        XML_Speichern_Stufen() ' Aufruf der Sub beim Schließen des Fensters

    End Sub
    Private Sub Hören_Stufen_Trainieren_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        cmdTonartMoll.Text = "&1" & vbNewLine & "Tonart"
        cmdZieltonMoll.Text = "&2" & vbNewLine & "Stufe"
        cmdNeueTonartMoll.Text = "Auf-" & vbNewLine & "&gabe"

        cmdKadenzDur.Text = "&1" & vbNewLine & "Tonart"
        cmdZieltonDur.Text = "&2" & vbNewLine & "Stufe"
        CmdAufgabeDur.Text = "Auf-" & vbNewLine & "&gabe"

        DurchgangszahlTraining_bestimmen_Stufenhoeren()
        ' Both counters start at -1 so the first Aufgabe click brings them to 0. The Zyklus_ende
        ' branches reset to the same value.
        DurchgangszahlDur = -1
        DurchgangszahlMoll = -1

        ' Any marker other than "Dur" selects the Moll tab.
        If Geschlechtsmarker_Stufenhören = "Dur" Then
            TabControl1.SelectedIndex = 0
        Else

            TabControl1.SelectedIndex = 1
        End If

        ' Preselects the degree passed in Übergabe_Stufenhoeren, but only on the tab of the passed
        ' key. Checking a button fires its CheckedChanged and so also sets taginfo. If no Tag
        ' matches, the designer default Grundton stays checked.
        If Radd1.Tag = Übergabe_Stufenhoeren And
                Geschlechtsmarker_Stufenhören = "Dur" Then Radd1.Checked = True

        If RadD2.Tag = Übergabe_Stufenhoeren And
                Geschlechtsmarker_Stufenhören = "Dur" Then RadD2.Checked = True

        If RadD2ha.Tag = Übergabe_Stufenhoeren And
            Geschlechtsmarker_Stufenhören = "Dur" Then RadD2ha.Checked = True

        If RadD3.Tag = Übergabe_Stufenhoeren And
           Geschlechtsmarker_Stufenhören = "Dur" Then RadD3.Checked = True

        If RadD4.Tag = Übergabe_Stufenhoeren And
            Geschlechtsmarker_Stufenhören = "Dur" Then RadD4.Checked = True

        If RadD4ha.Tag = Übergabe_Stufenhoeren And
           Geschlechtsmarker_Stufenhören = "Dur" Then RadD4ha.Checked = True

        If RadD5.Tag = Übergabe_Stufenhoeren And
            Geschlechtsmarker_Stufenhören = "Dur" Then RadD5.Checked = True

        If RadD6.Tag = Übergabe_Stufenhoeren And
           Geschlechtsmarker_Stufenhören = "Dur" Then RadD6.Checked = True

        If RadD7ta.Tag = Übergabe_Stufenhoeren And
            Geschlechtsmarker_Stufenhören = "Dur" Then RadD7ta.Checked = True
        If RadD7.Tag = Übergabe_Stufenhoeren And
            Geschlechtsmarker_Stufenhören = "Dur" Then RadD7.Checked = True

        If Radm1.Tag = Übergabe_Stufenhoeren And
            Geschlechtsmarker_Stufenhören = "Moll" Then Radm1.Checked = True

        If Radm2.Tag = Übergabe_Stufenhoeren And
           Geschlechtsmarker_Stufenhören = "Moll" Then Radm2.Checked = True
        If Radm3.Tag = Übergabe_Stufenhoeren And
           Geschlechtsmarker_Stufenhören = "Moll" Then Radm3.Checked = True
        If Radm4.Tag = Übergabe_Stufenhoeren And
          Geschlechtsmarker_Stufenhören = "Moll" Then Radm4.Checked = True

        If Radm4ha.Tag = Übergabe_Stufenhoeren And
          Geschlechtsmarker_Stufenhören = "Moll" Then Radm4ha.Checked = True

        If Radm5.Tag = Übergabe_Stufenhoeren And
          Geschlechtsmarker_Stufenhören = "Moll" Then Radm5.Checked = True
        If Radm6.Tag = Übergabe_Stufenhoeren And
          Geschlechtsmarker_Stufenhören = "Moll" Then Radm6.Checked = True
        If Radm6ha.Tag = Übergabe_Stufenhoeren And
          Geschlechtsmarker_Stufenhören = "Moll" Then Radm6ha.Checked = True
        If Radm7.Tag = Übergabe_Stufenhoeren And
          Geschlechtsmarker_Stufenhören = "Moll" Then Radm7.Checked = True

        If Radm7ha.Tag = Übergabe_Stufenhoeren And
          Geschlechtsmarker_Stufenhören = "Moll" Then Radm7ha.Checked = True

    End Sub

    ''' <summary>
    ''' Moll counterpart of CmdAufgabe_Click with its own counter, so Dur and Moll rounds are
    ''' counted separately under the same end-of-cycle rule.
    ''' </summary>
    Private Sub cmdNeueTonartMoll_Click(sender As Object, e As EventArgs) Handles cmdNeueTonartMoll.Click
        DurchgangszahlMoll += 1
        If DurchgangszahlMoll >= DurchgangszahlTraining_Stufenhoeren Then
            Zyklus_ende.ShowDialog()
            DurchgangszahlMoll = -1 ' Neustart beim nächsten Durchgang
        Else

            Grundtonbestimmen()

            Geschlechtsmarker = "Moll"
            Play_Kadenz()

            Timer1.Start()

        End If
    End Sub

    Private Sub cmdZieltonMoll_Click(sender As Object, e As EventArgs) Handles cmdZieltonMoll.Click
        AxWindowsMediaPlayer1.URL = (Grundton + 11 + taginfo) & ".mp3"
    End Sub

    Private Sub cmdEndeMoll_Click(sender As Object, e As EventArgs) Handles cmdEndeMoll.Click
        Stufensingen2.lblAufgabe.Text = "Drücke G wenn Du Aufgaben in Dur gestellt haben willst," & vbNewLine &
            "M wenn Aufgaben in Moll."
        Me.Close()
    End Sub

    Private Sub Radm1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radm1.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb1 As RadioButton = sender
        If rb1.Checked Then
            taginfo = rb1.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tag
    End Sub

    Private Sub Radm2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radm2.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb2 As RadioButton = sender
        If rb2.Checked Then
            taginfo = rb2.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tag
    End Sub

    Private Sub Radm3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radm3.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb As RadioButton = sender
        If rb.Checked Then
            taginfo = rb.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tag
    End Sub

    Private Sub Radm4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radm4.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb As RadioButton = sender
        If rb.Checked Then
            taginfo = rb.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tag
    End Sub

    Private Sub Radm4ha_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radm4ha.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb As RadioButton = sender
        If rb.Checked Then
            taginfo = rb.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tag
    End Sub

    Private Sub Radm5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radm5.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb As RadioButton = sender
        If rb.Checked Then
            taginfo = rb.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tag
    End Sub

    Private Sub Radm6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radm6.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb As RadioButton = sender
        If rb.Checked Then
            taginfo = rb.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tag
    End Sub

    Private Sub Radm6ha_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radm6ha.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb As RadioButton = sender
        If rb.Checked Then
            taginfo = rb.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tag
    End Sub

    Private Sub Radm7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radm7.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb As RadioButton = sender
        If rb.Checked Then
            taginfo = rb.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tag
    End Sub

    Private Sub Radm7ha_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radm7ha.CheckedChanged
        ' Transponieren der Hilfstöne für die einzelnen Stufen ausgehend vom Grundton
        Dim rb As RadioButton = sender
        If rb.Checked Then
            taginfo = rb.Tag
        End If
        ' Zu jeder Zeit gibt es jetzt einen Zielton: die Summe von Grundton und Tag
    End Sub

    Private Sub OptionenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionenToolStripMenuItem.Click
        Hören_Stufen_Optionen_trainieren.ShowDialog()
    End Sub

    Private Sub cmdEndeDur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEndeDur.Click
        ' Resets the prompt on Stufensingen2 before closing; cmdEndeMoll_Click sets the same text.
        Stufensingen2.lblAufgabe.Text = "Drücke G wenn Du Aufgaben in Dur gestellt haben willst," & vbNewLine &
            "M wenn Aufgaben in Moll."
        Me.Close() 'Schließen des Formulars
    End Sub

    Private Sub AuswertungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuswertungToolStripMenuItem.Click
        Stufen_hören_Auswerten.ShowDialog()
    End Sub

    Private Sub cmdTonartMoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTonartMoll.Click
        Geschlechtsmarker = "Moll"
        Play_Kadenz()
    End Sub

    ''' <summary>
    ''' Plays the target tone for the current key and degree, then stops, so each Start yields
    ''' exactly one tone. Setting URL replaces whatever the player is still playing, including the
    ''' cadence.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        AxWindowsMediaPlayer1.URL = (Grundton + 11 + taginfo) & ".mp3"

        Timer1.Stop()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Each tab keeps its own checked degree, so taginfo follows the tab that is shown.
        taginfo = TabControl1.SelectedTab.Controls.OfType(Of RadioButton)().First(Function(r) r.Checked).Tag
    End Sub
End Class
