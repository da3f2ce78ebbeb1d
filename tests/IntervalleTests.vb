''' <summary>
''' Drives the Intervalle_singen exercise, its training form, its options and its evaluation through
''' their buttons on the UI thread that Ausführen provides. Each test checks the tone files handed
''' to the player and the Level, Option and Durchgang values saved to intervalle.xml. Where a test
''' needs a set state, it edits XDoc1 before showing a form. Beim_Zeigen is registered before the
''' click that opens a dialog, because its step only runs inside that dialog's modal loop. The task
''' index comes from finding lblAufgabe's text in Textaufgabe; it is used to look up Distanz and to
''' tell which Level should move.
''' </summary>
Public Class IntervalleTests

    <Fact>
    Sub Aufgabe_spielt_Starttton_und_Ton_2_das_Intervall_und_Plus_senkt_nur_diese_Aufgabe()
        Ausführen(Sub()
                      Dim Übung = Formulare.Intervalle_singen
                      Übung.Show()
                      Übung.cmdKadenzspielen.PerformClick()
                      ' The index ties the shown text to its Distanz and its Level in the file;
                      ' the range 0 to 23 asserts it is one of 24 tasks.
                      Dim i = Array.IndexOf(Textaufgabe, Übung.lblAufgabe.Text)
                      Assert.InRange(i, 0, 23)
                      ' Ton strips .mp3 from the URL, so a start file 40.mp3 gives note 40; with a
                      ' Distanz of 7, the target must then be 47.mp3.
                      Dim Start = Ton(Übung.AxWindowsMediaPlayer1.URL)
                      Übung.cmdZielton.PerformClick()
                      Assert.Equal(CInt(Distanz(i)), Ton(Übung.AxWindowsMediaPlayer1.URL) - Start)
                      Übung.cmdKadenzwaehlen.PerformClick()
                      ' After the target, cmdKadenzwaehlen must put the player back on the same
                      ' start tone rather than a new one.
                      Assert.Equal(Start, Ton(Übung.AxWindowsMediaPlayer1.URL))
                      ' The Levels are read from the file before the rating, so Nur_geändert can
                      ' demand that + moved task i by -0.1 and left all 23 others exactly as they
                      ' were.
                      Dim Vorher = Levels("intervalle.xml")
                      Übung.Cmdgut.PerformClick()
                      Nur_geändert(Vorher, Levels("intervalle.xml"), i, -0.1)
                      Übung.cmdEnde.PerformClick()
                      ' Ending hands control back to the task menu and hides the exercise.
                      Assert.True(Formulare.Aufgabe_wählen.Visible)
                      Assert.False(Übung.Visible)
                  End Sub)
    End Sub

    <Fact>
    Sub Minus_hebt_nur_diese_Aufgabe_und_öffnet_das_Trainingslager_auf_ihr()
        Ausführen(Sub()
                      Dim Übung = Formulare.Intervalle_singen
                      Übung.Show()
                      Übung.cmdKadenzspielen.PerformClick()
                      Dim i = Array.IndexOf(Textaufgabe, Übung.lblAufgabe.Text)
                      Dim Gewählt As Object = Nothing
                      ' Minus opens Intervalle_trainieren modally, so its checked radio button
                      ' must be read inside that form's loop; the button's Tag carries the
                      ' preselected interval.
                      Beim_Zeigen(Of Intervalle_trainieren)(Sub(t) Gewählt = t.Controls.OfType(Of RadioButton)().Single(Function(r) r.Checked).Tag)
                      Dim Vorher = Levels("intervalle.xml")
                      Übung.cmdschlecht.PerformClick()
                      ' The preselected interval must be the one of the missed task.
                      Assert.Equal(CInt(Distanz(i)), CInt(Gewählt))
                      ' Minus raises by 0.2, twice the step by which + lowers.
                      Nur_geändert(Vorher, Levels("intervalle.xml"), i, 0.2)
                      Übung.Close()
                  End Sub)
    End Sub

    <Fact>
    Sub Plus_senkt_nicht_unter_1_und_Minus_hebt_nicht_über_16()
        Ausführen(Sub()
                      ' Switching off tasks 1 to 23 in memory leaves the first task to be drawn,
                      ' so the Level edited below is the one rated.
                      For k = 1 To 23
                          XDoc1.<Intervalldaten>.<Aufgaben>.<Aufgabe>(k).<Option>.Value = "False"
                      Next
                      XDoc1.<Intervalldaten>.<Aufgaben>.<Aufgabe>(0).<Level>.Value = "1"
                      Dim Übung = Formulare.Intervalle_singen
                      Übung.Show()
                      Übung.cmdKadenzspielen.PerformClick()
                      Übung.Cmdgut.PerformClick()
                      ' Level 1 is the floor: + at 1 must save 1.0, not 0.9.
                      Assert.Equal(1.0, Levels("intervalle.xml")(0))
                      ' The training form that minus opens is closed at once; otherwise the modal
                      ' form would keep the click from returning.
                      Beim_Zeigen(Of Intervalle_trainieren)(Sub(t) Return)
                      Übung.cmdschlecht.PerformClick()
                      ' From 1, the raise gives 1.2; it is compared to four decimals because 1 +
                      ' 0.2 need not be exact as a Double.
                      Assert.Equal(1.2, Levels("intervalle.xml")(0), 4)
                      Übung.Close()

                      ' 16.1 already lies above the cap of 16, so minus must leave it as it
                      ' stands.
                      XDoc1.<Intervalldaten>.<Aufgaben>.<Aufgabe>(0).<Level>.Value = "16.1"
                      Übung = Formulare.Intervalle_singen
                      Übung.Show()
                      Übung.cmdKadenzspielen.PerformClick()
                      Beim_Zeigen(Of Intervalle_trainieren)(Sub(t) Return)
                      Übung.cmdschlecht.PerformClick()
                      Assert.Equal(16.1, Levels("intervalle.xml")(0), 4)
                  End Sub)
    End Sub

    <Fact>
    Sub Beide_Töne_liegen_im_Tonraum_der_Datei()
        Ausführen(Sub()
                      Dim Übung = Formulare.Intervalle_singen
                      Übung.Show()
                      ' Repeating the draw 300 times checks many drawn pairs rather than one.
                      For Runde = 1 To 300
                          Übung.cmdKadenzspielen.PerformClick()
                          Assert.InRange(Startton, Tiefton, Hochton)
                          Assert.InRange(Endton, Tiefton, Hochton)
                          ' The stored distance must match the two tones: Startton 40 with Abstand
                          ' -5 gives Endton 35.
                          Assert.Equal(CInt(Abstand), Endton - Startton)
                      Next
                      Übung.Close()
                  End Sub)
    End Sub

    <Fact>
    Sub Optionen_schalten_ab_setzen_die_Rundenzahl_die_gilt_und_setzen_zurück()
        Ausführen(Sub()
                      Dim Übung = Formulare.Intervalle_singen
                      Übung.Show()
                      Beim_Zeigen(Of OptionenIntervall)(Sub(o)
                                                            For Each Kasten In o.TabIntervallwahl.Controls.OfType(Of CheckBox)()
                                                                ' Comparing by identity switches on CheckBox_qui_ab
                                                                ' and switches off every other box of the tab in one
                                                                ' pass.
                                                                Kasten.Checked = Kasten Is o.CheckBox_qui_ab
                                                            Next
                                                            o.NumDurchgangszahl.Value = 2
                                                            o.cmdOptspeichern.PerformClick()
                                                        End Sub)
                      Übung.OptionenToolStripMenuItem.PerformClick()
                      Dim Optionen = Daten("intervalle.xml").Descendants("Option").Select(Function(o) o.Value).ToArray()
                      ' Exactly one saved Option may be True, and it must be the one at index 18,
                      ' the task drawn below as Quinte abwärts.
                      Assert.Equal(1, Optionen.Count(Function(o) o = "True"))
                      Assert.Equal("True", Optionen(18))
                      ' The first Durchgang element holds the exercise's round count; the training
                      ' count is the last one.
                      Assert.Equal("2", Daten("intervalle.xml").Descendants("Durchgang").First().Value)

                      ' The open exercise takes the saved options: only the switched-on task is
                      ' drawn, and every cycle, the first too, ends after the set count of ratings.
                      Dim Zyklusenden = 0
                      For Runde = 1 To 4
                          Übung.cmdKadenzspielen.PerformClick()
                          Assert.Equal("Quinte abwärts", Übung.lblAufgabe.Text)
                          Beim_Zeigen(Of Zyklus_ende)(Sub(z) Zyklusenden += 1)
                          Übung.Cmdgut.PerformClick()
                          ' Integer division gives the expected ends after rounds 1 to 4: 0, 1, 1
                          ' and 2.
                          Assert.Equal(Runde \ 2, Zyklusenden)
                      Next
                      Assert.Equal(2, Zyklusenden)
                      ' Once a cycle has ended, the label asks for G instead of showing a task.
                      Assert.Equal("Drücke die Taste G zum Weitermachen", Übung.lblAufgabe.Text)

                      Beim_Zeigen(Of OptionenIntervall)(Sub(o)
                                                            For Each Kasten In o.TabIntervallwahl.Controls.OfType(Of CheckBox)()
                                                                ' Checking every box again and resetting must leave
                                                                ' every saved Level at 6, as the assertion after
                                                                ' saving requires.
                                                                Kasten.Checked = True
                                                            Next
                                                            o.TabControl1.SelectedTab = o.TabRücksetzenIntervalle
                                                            o.cmdIntervalleRücksetzen.PerformClick()
                                                            o.cmdOptspeichern.PerformClick()
                                                        End Sub)
                      Übung.OptionenToolStripMenuItem.PerformClick()
                      Assert.All(Levels("intervalle.xml"), Sub(l) Assert.Equal(6.0, l))
                      ' The next + keeps the reset of all other tasks.
                      Übung.cmdKadenzspielen.PerformClick()
                      Dim i = Array.IndexOf(Textaufgabe, Übung.lblAufgabe.Text)
                      Übung.Cmdgut.PerformClick()
                      ' The baseline is 24 Levels of 6.0 rather than the file before the click, so
                      ' the check also covers the other 23 staying at the reset value.
                      Nur_geändert(Enumerable.Repeat(6.0, 24).ToArray(), Levels("intervalle.xml"), i, -0.1)
                      Übung.Close()
                  End Sub)
    End Sub

    <Fact>
    Sub Trainingslager_spielt_das_gewählte_Intervall_zählt_seine_Runden_und_speichert_seine_Optionen()
        Ausführen(Sub()
                      Dim Übung = Formulare.Intervalle_singen
                      Übung.Show()
                      Beim_Zeigen(Of Intervalle_trainieren)(
                          Sub(t)
                              ' The count is set while the training options dialog is open; once
                              ' Beim_Zeigen closes the dialog, the file's last Durchgang must read
                              ' 2.
                              Beim_Zeigen(Of Optionen_Intervalle_trainieren)(Sub(o) o.NumDurchgangszahlTrainingINtervalle.Value = 2)
                              t.OptionenToolStripMenuItem.PerformClick()
                          End Sub)
                      Übung.AuswertungToolStripMenuItem.PerformClick()
                      Assert.Equal("2", Daten("intervalle.xml").Descendants("Durchgang").Last().Value)

                      ' Opened again, it reads the count back; the call after the second round ends the cycle.
                      Dim Zyklusenden = 0
                      Beim_Zeigen(Of Intervalle_trainieren)(
                          Sub(t)
                              ' DurchgangszahlTraining shows that the reopened form has read the
                              ' saved count.
                              Assert.Equal(2, DurchgangszahlTraining)
                              t.RadioButton_gsex_ab.Checked = True
                              For Runde = 1 To 3
                                  Beim_Zeigen(Of Zyklus_ende)(Sub(z) Zyklusenden += 1)
                                  ' The third click, coming after two full rounds, is the one at
                                  ' which Zyklus_ende must show.
                                  t.cmdKadenzspielen.PerformClick()
                                  If Runde < 3 Then
                                      Dim Start = Ton(t.AxWindowsMediaPlayer1.URL)
                                      t.cmdZielton.PerformClick()
                                      ' RadioButton_gsex_ab puts the target nine note numbers
                                      ' below the start, for example 50.mp3 then 41.mp3, and that
                                      ' lower tone must stay in range.
                                      Assert.Equal(Start - 9, Ton(t.AxWindowsMediaPlayer1.URL))
                                      Assert.InRange(Start - 9, Tiefton, Hochton)
                                      Assert.Equal(0, Zyklusenden)
                                  End If
                              Next
                              ' The training form's Auswertung menu must open
                              ' Intervalle_auswerten.
                              Assert.True(Zeigt(Of Intervalle_auswerten)(AddressOf t.AuswertungToolStripMenuItem.PerformClick))
                          End Sub)
                      Übung.AuswertungToolStripMenuItem.PerformClick()
                      ' Closing the training form adds no further cycle end.
                      Assert.Equal(1, Zyklusenden)
                  End Sub)
    End Sub
End Class

''' <summary>
''' Checks the bars that Intervalle_auswerten draws from the Levels held in XDoc1.
''' </summary>
Public Class IntervalleAuswertungTests

    <Fact>
    Sub Die_Balken_folgen_den_Levels_der_Datei()
        Ausführen(Sub()
                      ' Task 9 goes to 4 and task 22 to 9, one on each side of 6, the Level that
                      ' draws no bar.
                      XDoc1.<Intervalldaten>.<Aufgaben>.<Aufgabe>(9).<Level>.Value = "4"
                      XDoc1.<Intervalldaten>.<Aufgaben>.<Aufgabe>(22).<Level>.Value = "9"
                      Dim Auswertung = Formulare.Intervalle_auswerten
                      Auswertung.Show()
                      ' Balken_prüfen expects the Level 4 bar green, 40 px left of the zero line
                      ' beside Label_ksep_auf, and the Level 9 bar red, 30 px right of it beside
                      ' Label_gsep_ab.
                      Balken_prüfen(Auswertung, Auswertung.Label_ksep_auf, Auswertung.Label_gsep_ab)
                      Dim Bild = Zeichnung(Auswertung)
                      ' Level 6 draws no bar.
                      Assert.NotEqual(Color.GreenYellow.ToArgb(), Bild.GetPixel(250, 50).ToArgb())
                      Assert.NotEqual(Color.Red.ToArgb(), Bild.GetPixel(270, 50).ToArgb())
                      ' Button1 must hide the evaluation.
                      Auswertung.Button1.PerformClick()
                      Assert.False(Auswertung.Visible)
                  End Sub)
    End Sub
End Class
