''' <summary>
''' Drives the Stufen_hören exercise, its training form, its options and its evaluation, checking
''' the cadence and degree files handed to the player and the values saved to Hoere_stufen.xml. A
''' task plays a cadence file named Dur__N.mp3 or Moll__N.mp3, where N is the key note. After Timer1
''' fires, it plays the degree at N + 11 + the task's Distanz_Stufenhoeren. The tests shorten Timer1
''' to 50 ms and let it run with Warten(300). Dur tasks sit at indexes 0 to 9 of
''' Textaufgabe_Stufenhoeren and Moll tasks at 10 to 19; the tests use these indexes to find the
''' Level a rating must move.
''' </summary>
Public Class StufenHoerenTests

    <Fact>
    Sub Aufgabe_spielt_Kadenz_und_danach_die_Stufe_Lösung_zeigt_sie_und_Plus_senkt_nur_sie()
        Ausführen(Sub()
                      Dim Übung = Formulare.Stufen_hören
                      Übung.Show()
                      Übung.Timer1.Interval = 50
                      Übung.cmdaufgabe.PerformClick()
                      ' Removing Dur__ leaves N.mp3, so a cadence file Dur__40.mp3 gives Grundton
                      ' 40.
                      Dim Grundton = Ton(Übung.AxWindowsMediaPlayer1.URL.Replace("Dur__", ""))
                      ' With Timer1 at 50 ms, 300 ms of Warten gives the timer time to move the
                      ' player from the cadence to the degree.
                      Warten(300)
                      Übung.cmdKadenzwaehlen.PerformClick()
                      Dim i = Array.IndexOf(Textaufgabe_Stufenhoeren, Übung.lblAufgabe.Text)
                      Assert.InRange(i, 0, 9)
                      ' The degree sits 11 above the key note plus the task's distance: Grundton
                      ' 40 and a Distanz_Stufenhoeren of 2 give 53.mp3.
                      Assert.Equal(Grundton + 11 + CInt(Distanz_Stufenhoeren(i)), Ton(Übung.AxWindowsMediaPlayer1.URL))
                      Übung.cmdKadenzspielen.PerformClick()
                      ' cmdKadenzspielen must replay the same key's cadence rather than choose a
                      ' new key.
                      Assert.Equal("Dur__" & Grundton & ".mp3", Übung.AxWindowsMediaPlayer1.URL)
                      Übung.cmdZielton.PerformClick()
                      Assert.Equal(Grundton + 11 + CInt(Distanz_Stufenhoeren(i)), Ton(Übung.AxWindowsMediaPlayer1.URL))
                      Dim Vorher = Levels("Hoere_stufen.xml")
                      Übung.Cmdgut.PerformClick()
                      Nur_geändert(Vorher, Levels("Hoere_stufen.xml"), i, -0.1)

                      ' Aufgabe while a task runs plays the cadence, and the new degree after it.
                      Übung.cmdaufgabe.PerformClick()
                      ' A new task keeps the key of Grundton; only the degree is drawn again.
                      Assert.Equal("Dur__" & Grundton & ".mp3", Übung.AxWindowsMediaPlayer1.URL)
                      Warten(300)
                      Übung.cmdKadenzwaehlen.PerformClick()
                      ' i is looked up again because the new task may be another degree.
                      i = Array.IndexOf(Textaufgabe_Stufenhoeren, Übung.lblAufgabe.Text)
                      Assert.Equal(Grundton + 11 + CInt(Distanz_Stufenhoeren(i)), Ton(Übung.AxWindowsMediaPlayer1.URL))
                      Übung.cmdEnde.PerformClick()
                      ' cmdEnde must return to the task menu.
                      Assert.True(Formulare.Aufgabe_wählen.Visible)
                  End Sub)
    End Sub

    <Fact>
    Sub Minus_hebt_nur_diese_Stufe_und_öffnet_das_Trainingslager_auf_ihr()
        Ausführen(Sub()
                      Dim Übung = Formulare.Stufen_hören
                      Übung.Show()
                      Übung.Timer1.Interval = 50
                      Übung.cmdGeschlechtswahl.PerformClick()
                      ' The cadence file is kept so the replay after minus can be compared with
                      ' it; it is a Moll__ file, as the key note taken from it below requires.
                      Dim Kadenz = Übung.AxWindowsMediaPlayer1.URL
                      Warten(300)
                      Übung.cmdKadenzwaehlen.PerformClick()
                      ' Starting the search at 10 finds the Moll entry even where a Dur entry, 0
                      ' to 9, carries the same text.
                      Dim i = Array.IndexOf(Textaufgabe_Stufenhoeren, Übung.lblAufgabe.Text, 10)
                      Assert.InRange(i, 10, 19)
                      Dim Seite As Integer = -1
                      Dim Gewählt As Object = Nothing
                      Beim_Zeigen(Of Hören_Stufen_Trainieren)(Sub(t)
                                                                  ' The training form must open on its second tab,
                                                                  ' index 1, the Moll page, with the missed degree's
                                                                  ' radio button checked.
                                                                  Seite = t.TabControl1.SelectedIndex
                                                                  Gewählt = t.TabPageMoll.Controls.OfType(Of RadioButton)().Single(Function(r) r.Checked).Tag
                                                              End Sub)
                      Dim Vorher = Levels("Hoere_stufen.xml")
                      Übung.cmdschlecht.PerformClick()
                      Assert.Equal(1, Seite)
                      Assert.Equal(CInt(Distanz_Stufenhoeren(i)), CInt(Gewählt))
                      ' Minus raises only the missed task, by 0.2.
                      Nur_geändert(Vorher, Levels("Hoere_stufen.xml"), i, 0.2)
                      ' The missed task is played again: its cadence, then its degree.
                      Assert.Equal(Kadenz, Übung.AxWindowsMediaPlayer1.URL)
                      Assert.Equal(Textaufgabe_Stufenhoeren(i), Übung.lblAufgabe.Text)
                      Warten(300)
                      ' Moll__40.mp3 with a distance of 3, for example, must give 54.mp3 as the
                      ' replayed degree.
                      Assert.Equal(Ton(Kadenz.Replace("Moll__", "")) + 11 + CInt(Distanz_Stufenhoeren(i)), Ton(Übung.AxWindowsMediaPlayer1.URL))
                  End Sub)
    End Sub

    <Fact>
    Sub Plus_senkt_nicht_unter_1_und_Minus_hebt_nicht_über_16()
        Ausführen(Sub()
                      ' Switching off Dur tasks 1 to 9 in memory leaves Dur task 0 to be rated;
                      ' Levels(0) reads its Level as the first in document order.
                      For k = 1 To 9
                          XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(k).<Option>.Value = "False"
                      Next
                      XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(0).<Level>.Value = "1"
                      Dim Übung = Formulare.Stufen_hören
                      Übung.Show()
                      Übung.cmdaufgabe.PerformClick()
                      Übung.Cmdgut.PerformClick()
                      ' At the floor of 1, + must leave the Level at 1.0.
                      Assert.Equal(1.0, Levels("Hoere_stufen.xml")(0))
                      Übung.Close()
                      ' 16 is the cap, so minus must not lift it to 16.2.
                      XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(0).<Level>.Value = "16"
                      Übung = Formulare.Stufen_hören
                      Übung.Show()
                      Übung.cmdaufgabe.PerformClick()
                      Übung.cmdschlecht.PerformClick()
                      Assert.Equal(16.0, Levels("Hoere_stufen.xml")(0))
                  End Sub)
    End Sub

    <Fact>
    Sub Optionen_schalten_ab_setzen_die_Rundenzahl_die_gilt_und_setzen_zurück()
        Ausführen(Sub()
                      Dim Übung = Formulare.Stufen_hören
                      Übung.Show()
                      Übung.cmdaufgabe.PerformClick()
                      Übung.Cmdgut.PerformClick()
                      Beim_Zeigen(Of Hören_Stufen_Optionen)(Sub(o)
                                                                For Each Kasten In o.TabOptionenGeschlecht.Controls.OfType(Of CheckBox)()
                                                                    ' Comparing by identity leaves CheckBoxd2ha as the
                                                                    ' only checked box on the tab.
                                                                    Kasten.Checked = Kasten Is o.CheckBoxd2ha
                                                                Next
                                                                o.NumDurchgangszahl_Stufenhoeren.Value = 2
                                                                ' Button1 is clicked with TabPage1 selected; after
                                                                ' saving, every Level in the file must be 6.0.
                                                                o.TabStufenoptionen.SelectedTab = o.TabPage1
                                                                o.Button1.PerformClick()
                                                                o.cmdOptspeichern.PerformClick()
                                                            End Sub)
                      Übung.OptionenToolStripMenuItem.PerformClick()
                      ' Select with the element index turns each True Option into its index and
                      ' every other one into -1, so the filtered result {2} means only the third
                      ' Option is on.
                      Assert.Equal({2}, Daten("Hoere_stufen.xml").Descendants("Option").Select(Function(o, k) If(o.Value = "True", k, -1)).Where(Function(k) k >= 0))
                      Assert.Equal("2", Daten("Hoere_stufen.xml").Descendants("Durchgang").First().Value)
                      Assert.All(Levels("Hoere_stufen.xml"), Sub(l) Assert.Equal(6.0, l))
                      ' The + below is the second rating, which ends a cycle of 2.
                      Beim_Zeigen(Of Zyklus_ende)(Sub(z) Return)
                      ' The helper draws five tasks that must each read hochalterierte zweite
                      ' Stufe, then one + must lower index 2 alone from 6.0 to 5.9.
                      Nur_die_Aufgabe_und_der_Rücksetzer_gelten(Sub()
                                                                    Übung.cmdaufgabe.PerformClick()
                                                                    Übung.cmdKadenzwaehlen.PerformClick()
                                                                End Sub, Übung.lblAufgabe, "hochalterierte zweite Stufe", AddressOf Übung.Cmdgut.PerformClick, "Hoere_stufen.xml", 2)
                      Übung.Close()

                      ' Stufen hören ends every cycle after the set count of ratings.
                      Übung = Formulare.Stufen_hören
                      Übung.Show()
                      ' The new form must also keep the saved count of 2.
                      Dim Zyklusenden = 0
                      For Runde = 1 To 4
                          Übung.cmdaufgabe.PerformClick()
                          Übung.cmdKadenzwaehlen.PerformClick()
                          Assert.Equal("hochalterierte zweite Stufe", Übung.lblAufgabe.Text)
                          Beim_Zeigen(Of Zyklus_ende)(Sub(z) Zyklusenden += 1)
                          Übung.Cmdgut.PerformClick()
                          ' Runde \ 2 gives 0, 1, 1 and 2 after rounds 1 to 4, so Zyklus_ende must
                          ' show after every second rating.
                          Assert.Equal(Runde \ 2, Zyklusenden)
                      Next
                  End Sub)
    End Sub

    <Fact>
    Sub Trainingslager_spielt_Kadenz_und_Stufe_und_zählt_gegen_die_eigene_Rundenzahl()
        Ausführen(Sub()
                      ' stufen.xml's second count is set to 5, so a cycle ending after 2 rounds
                      ' shows that the training form counts against Hoere_stufen.xml's own value.
                      XDoc_Stufen.<Intervalldaten>.<durchgangszahl>(1).<Durchgang>.Value = "5"
                      Dim Übung = Formulare.Stufen_hören
                      Übung.Show()
                      Beim_Zeigen(Of Hören_Stufen_Trainieren)(
                          Sub(t)
                              Beim_Zeigen(Of Hören_Stufen_Optionen_trainieren)(Sub(o)
                                                                                   o.NumDurchgangszahl_Stufenhoeren_Trainieren.Value = 2
                                                                                   o.cmdOptspeichern.PerformClick()
                                                                               End Sub)
                              t.OptionenToolStripMenuItem.PerformClick()
                          End Sub)
                      Übung.TrainingslagerToolStripMenuItem.PerformClick()
                      ' The training count is the last Durchgang in Hoere_stufen.xml.
                      Assert.Equal("2", Daten("Hoere_stufen.xml").Descendants("Durchgang").Last().Value)

                      Dim Zyklusenden = 0
                      Beim_Zeigen(Of Hören_Stufen_Trainieren)(
                          Sub(t)
                              t.Timer1.Interval = 50
                              ' RadD7 puts the degree 10 above the key note: Dur__40.mp3 is
                              ' followed by 50.mp3.
                              t.RadD7.Checked = True
                              For Runde = 1 To 3
                                  Beim_Zeigen(Of Zyklus_ende)(Sub(z) Zyklusenden += 1)
                                  t.CmdAufgabeDur.PerformClick()
                                  If Runde < 3 Then
                                      Dim Grundton = Ton(t.AxWindowsMediaPlayer1.URL.Replace("Dur__", ""))
                                      Warten(300)
                                      Assert.Equal(Grundton + 10, Ton(t.AxWindowsMediaPlayer1.URL))
                                      ' Replaying the cadence and then the target must leave the
                                      ' player on the same degree.
                                      t.cmdKadenzDur.PerformClick()
                                      t.cmdZieltonDur.PerformClick()
                                      Assert.Equal(Grundton + 10, Ton(t.AxWindowsMediaPlayer1.URL))
                                      ' No cycle ends during the first two rounds.
                                      Assert.Equal(0, Zyklusenden)
                                  End If
                              Next
                              ' The third CmdAufgabeDur, after two rounds, is the one that ends
                              ' the cycle.
                              Assert.Equal(1, Zyklusenden)
                              ' After the cadence, the Moll tab plays its own checked degree, the tonic,
                              ' not the Leitton of the Dur tab.
                              t.TabControl1.SelectedTab = t.TabPageMoll
                              t.cmdNeueTonartMoll.PerformClick()
                              Dim Mollgrundton = Ton(t.AxWindowsMediaPlayer1.URL.Replace("Moll__", ""))
                              Warten(300)
                              ' The Moll degree played after the cadence is key note + 11.
                              Assert.Equal(Mollgrundton + 11, Ton(t.AxWindowsMediaPlayer1.URL))
                              t.Radm6.Checked = True
                              t.cmdZieltonMoll.PerformClick()
                              ' Radm6 gives key note + 19, that is 11 plus 8: Moll__40.mp3 then
                              ' 59.mp3.
                              Assert.Equal(Mollgrundton + 19, Ton(t.AxWindowsMediaPlayer1.URL))
                              t.cmdTonartMoll.PerformClick()
                              ' cmdTonartMoll must replay the Moll cadence of the same key.
                              Assert.Equal("Moll__" & Mollgrundton & ".mp3", t.AxWindowsMediaPlayer1.URL)
                              ' The training form's Auswertung menu must open
                              ' Stufen_hören_Auswerten.
                              Assert.True(Zeigt(Of Stufen_hören_Auswerten)(AddressOf t.AuswertungToolStripMenuItem.PerformClick))
                          End Sub)
                      Übung.TrainingslagerToolStripMenuItem.PerformClick()
                      ' Closing the training form adds no cycle end.
                      Assert.Equal(1, Zyklusenden)
                  End Sub)
    End Sub

    <Fact>
    Sub Die_Auswertung_zeichnet_die_Balken_nach_den_Levels_der_Datei()
        Ausführen(Sub()
                      ' Dur task 9 at 4 and Moll task 9 at 9 give one bar on each side of the zero
                      ' line.
                      XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(9).<Level>.Value = "4"
                      XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(9).<Level>.Value = "9"
                      Dim Auswertung = Formulare.Stufen_hören_Auswerten
                      Auswertung.Show()
                      ' Balken_prüfen expects a green bar 40 px left of the zero line beside
                      ' Label_d7 and a red bar 30 px right of it beside Label_m7ha.
                      Balken_prüfen(Auswertung, Auswertung.Label_d7, Auswertung.Label_m7ha)
                      ' Besides the red bar beside Label_m7ha, no red may show at (270, 35).
                      Assert.NotEqual(Color.Red.ToArgb(), Zeichnung(Auswertung).GetPixel(270, 35).ToArgb())
                  End Sub)
    End Sub
End Class
