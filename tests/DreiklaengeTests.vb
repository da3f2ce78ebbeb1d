''' <summary>
''' Tests that drive the triad singing form, its training form and its options and evaluation forms
''' by clicking their buttons in code. They check which pitches the media players are given, the
''' Level and Option values stored for "Dreiklang.xml", and how many times a Zyklus_ende form
''' appears. Each test runs its body inside Ausführen, and Formulare supplies the forms. Handlers
''' passed to Beim_Zeigen are always registered before the click that opens a form of that type.
''' </summary>
Public Class DreiklaengeTests

    <Fact>
    Sub Aufgabe_und_die_Töne_des_Dreiklangs_und_Plus_senkt_nur_diese_Aufgabe()
        Ausführen(Sub()
                      Dim Übung = Formulare.Dreiklänge_singen
                      Übung.Show()
                      Übung.cmdAufgaben_Dreiklänge.PerformClick()
                      ' Finds which of the task texts the label shows, so that i can index the
                      ' Distanz arrays and the stored levels, which both start at 0.
                      Dim i = Array.IndexOf(Textaufgabe_Dreiklänge, Übung.lblAufgabe.Text)
                      Assert.InRange(i, 0, 19)
                      Dim Grundton = Ton(Übung.AxWindowsMediaPlayer1.URL)
                      Dim Spieler = Formulare.Dreiklänge_trainieren
                      Übung.cmdGrundton.PerformClick()
                      Übung.cmdTerz.PerformClick()
                      Übung.CmdQuinte.PerformClick()
                      ' Expects the root plus both intervals of task i. For example, a root of 60
                      ' with distances 4 and 7 gives {60, 64, 67}, which must match players 1, 2
                      ' and 3 of the training form.
                      Assert.Equal({Grundton, Grundton + CInt(Distanz_1_Dreiklänge(i)), Grundton + CInt(Distanz_2_Dreiklänge(i))},
                                   {Ton(Spieler.AxWindowsMediaPlayer1.URL), Ton(Spieler.AxWindowsMediaPlayer2.URL), Ton(Spieler.AxWindowsMediaPlayer3.URL)})
                      ' Player 2 is cleared so the next checks can show that Button1 sets player 4
                      ' to the root at once and fills player 2 only after the timers run. The 50
                      ' ms intervals let Warten(300) cover both timers.
                      Spieler.AxWindowsMediaPlayer2.URL = ""
                      Übung.Timer1.Interval = 50
                      Übung.Timer2.Interval = 50
                      Übung.Button1.PerformClick()
                      Assert.Equal(Grundton, Ton(Spieler.AxWindowsMediaPlayer4.URL))
                      Assert.Equal("", Spieler.AxWindowsMediaPlayer2.URL)
                      Warten(300)
                      Assert.Equal(Grundton + CInt(Distanz_2_Dreiklänge(i)), Ton(Spieler.AxWindowsMediaPlayer2.URL))
                      ' Levels are read before rating so Nur_geändert can compare the two
                      ' snapshots, expecting only entry i to differ, by -0.1 after a +.
                      Dim Vorher = Levels("Dreiklang.xml")
                      Übung.Cmdgut.PerformClick()
                      Nur_geändert(Vorher, Levels("Dreiklang.xml"), i, -0.1)
                      Übung.cmdEnde.PerformClick()
                      ' Ending the exercise must bring back the task selection form.
                      Assert.True(Formulare.Aufgabe_wählen.Visible)
                  End Sub)
    End Sub

    <Fact>
    Sub Minus_hebt_nur_diese_Aufgabe_und_öffnet_das_Trainingslager_auf_ihr()
        Ausführen(Sub()
                      Dim Übung = Formulare.Dreiklänge_singen
                      Übung.Show()
                      Übung.cmdAufgaben_Dreiklänge.PerformClick()
                      Dim i = Array.IndexOf(Textaufgabe_Dreiklänge, Übung.lblAufgabe.Text)
                      Dim Gewählt As Object = Nothing
                      ' When the training form opens, the Tag of its one checked radio button is
                      ' captured. Single throws if none or several are checked.
                      Beim_Zeigen(Of Dreiklänge_trainieren)(Sub(t) Gewählt = t.Controls.OfType(Of RadioButton)().Single(Function(r) r.Checked).Tag)
                      Dim Vorher = Levels("Dreiklang.xml")
                      Übung.cmdschlecht.PerformClick()
                      ' Radio button tags count from 1 while task indices count from 0, so task i
                      ' selects tag i + 1.
                      Assert.Equal(i + 1, CInt(Gewählt))
                      ' A − rating raises only entry i, by 0.2.
                      Nur_geändert(Vorher, Levels("Dreiklang.xml"), i, 0.2)
                  End Sub)
    End Sub

    <Fact>
    Sub Plus_senkt_nicht_unter_1_und_Minus_hebt_nicht_über_16()
        Ausführen(Sub()
                      ' Switching off tasks 1 to 19 leaves task 0 as the only one the exercise can
                      ' pick.
                      For k = 1 To 19
                          XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(k).<Option>.Value = "False"
                      Next
                      ' Level 1 is the lower bound, so the + rating below must leave it at 1.0.
                      XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(0).<Level>.Value = "1"
                      Dim Übung = Formulare.Dreiklänge_singen
                      Übung.Show()
                      Übung.cmdAufgaben_Dreiklänge.PerformClick()
                      Übung.Cmdgut.PerformClick()
                      Assert.Equal(1.0, Levels("Dreiklang.xml")(0))
                      Übung.Close()
                      ' Level 16 is the upper bound, so the − rating on a fresh form must leave it
                      ' at 16.0.
                      XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(0).<Level>.Value = "16"
                      Übung = Formulare.Dreiklänge_singen
                      Übung.Show()
                      Übung.cmdAufgaben_Dreiklänge.PerformClick()
                      Übung.cmdschlecht.PerformClick()
                      Assert.Equal(16.0, Levels("Dreiklang.xml")(0))
                  End Sub)
    End Sub

    <Fact>
    Sub Alle_drei_Töne_liegen_im_Tonraum_der_Datei()
        Ausführen(Sub()
                      Dim Übung = Formulare.Dreiklänge_singen
                      Übung.Show()
                      ' The task is chosen anew on each click, so 300 rounds sample many tasks and
                      ' roots. Root, third and fifth must each stay between Tiefton_Dreiklänge and
                      ' Hochton_Dreiklänge.
                      For Runde = 1 To 300
                          Übung.cmdAufgaben_Dreiklänge.PerformClick()
                          For Each Klang In {Grundton_Dreiklänge, Terzton_Dreiklänge, Quintton_Dreiklänge}
                              Assert.InRange(Klang, Tiefton_Dreiklänge, Hochton_Dreiklänge)
                          Next
                      Next
                  End Sub)
    End Sub

    <Fact>
    Sub Optionen_schalten_ab_setzen_die_Rundenzahl_die_gilt_und_setzen_zurück()
        Ausführen(Sub()
                      Dim Übung = Formulare.Dreiklänge_singen
                      Übung.Show()
                      Übung.cmdAufgaben_Dreiklänge.PerformClick()
                      Übung.Cmdgut.PerformClick()
                      Beim_Zeigen(Of Dreiklänge_singen_Optionen)(Sub(o)
                                                                     For Each Kasten In o.TabDreiklängeGeschlecht.Controls.OfType(Of CheckBox)()
                                                                         ' Only Checkbox_über_ab stays checked among the
                                                                         ' checkboxes on this tab.
                                                                         Kasten.Checked = Kasten Is o.Checkbox_über_ab
                                                                     Next
                                                                     o.NumDurchgangszahl_Dreiklänge.Value = 2
                                                                     o.TabDreiklängeoptionen.SelectedTab = o.TabPageRücksetzen
                                                                     ' The reset is clicked before saving, so the saved
                                                                     ' file holds the reset levels together with the new
                                                                     ' option and round count.
                                                                     o.cmdDreiklänge_Rücksetzen.PerformClick()
                                                                     o.cmdOptspeichern.PerformClick()
                                                                 End Sub)
                      Übung.OptionenToolStripMenuItem.PerformClick()
                      Dim Datei = Daten("Dreiklang.xml")
                      ' Select maps each Option element to its index when it is "True" and to -1
                      ' otherwise, and Where drops the -1 entries. Only index 13 may remain.
                      Assert.Equal({13}, Datei.Descendants("Option").Select(Function(o, k) If(o.Value = "True", k, -1)).Where(Function(k) k >= 0))
                      Assert.Equal("2", Datei.Descendants("Durchgang").First().Value)
                      ' After the reset, every stored level reads 6.
                      Assert.All(Levels("Dreiklang.xml"), Sub(l) Assert.Equal(6.0, l))
                      ' The + below is the second rating, which ends a cycle of 2.
                      Beim_Zeigen(Of Zyklus_ende)(Sub(z) Return)
                      ' With one task left, every new task must show the text of task 13.
                      Nur_die_Aufgabe_und_der_Rücksetzer_gelten(AddressOf Übung.cmdAufgaben_Dreiklänge.PerformClick, Übung.lblAufgabe, "Übermäßiger Dreiklang abwärts", AddressOf Übung.Cmdgut.PerformClick, "Dreiklang.xml", 13)
                      Übung.Close()

                      ' Counted from a fresh opening, every cycle ends after the set count of ratings.
                      Übung = Formulare.Dreiklänge_singen
                      Übung.Show()
                      ' Because the form is newly opened, the count starts from zero.
                      Dim Zyklusenden = 0
                      For Runde = 1 To 4
                          Übung.cmdAufgaben_Dreiklänge.PerformClick()
                          Assert.Equal("Übermäßiger Dreiklang abwärts", Übung.lblAufgabe.Text)
                          Beim_Zeigen(Of Zyklus_ende)(Sub(z) Zyklusenden += 1)
                          Übung.Cmdgut.PerformClick()
                          ' Integer division gives the expected cycle ends after rounds 1 to 4 as
                          ' 0, 1, 1 and 2, so a cycle ends on every second rating.
                          Assert.Equal(Runde \ 2, Zyklusenden)
                      Next
                  End Sub)
    End Sub

    <Fact>
    Sub Trainingslager_spielt_den_gewählten_Dreiklang_zählt_seine_Runden_und_speichert_seine_Optionen()
        Ausführen(Sub()
                      Dim Übung = Formulare.Dreiklänge_singen
                      Übung.Show()
                      Dim Zyklusenden = 0
                      Beim_Zeigen(Of Dreiklänge_trainieren)(
                          Sub(t)
                              ' The handler for the options dialog is registered before its menu
                              ' item is clicked. The training round count is saved as the last
                              ' Durchgang element.
                              Beim_Zeigen(Of Dreiklänge_Optionen_Trainieren)(Sub(o) o.NumDurchgangszahlTraining_Dreiklänge.Value = 2)
                              t.OptionenToolStripMenuItem.PerformClick()
                              Assert.Equal("2", Daten("Dreiklang.xml").Descendants("Durchgang").Last().Value)
                              ' Selecting this triad makes every task below use it.
                              t.RadioButton_Moll_1UK_ab.Checked = True
                              For Runde = 1 To 6
                                  Beim_Zeigen(Of Zyklus_ende)(Sub(z) Zyklusenden += 1)
                                  t.cmdAufgabe_Dreiklänge.PerformClick()
                                  ' Rounds 3 and 6 only request a task without playing it.
                                  If Runde Mod 3 <> 0 Then
                                      Dim Grundton = Ton(t.AxWindowsMediaPlayer1.URL)
                                      t.cmdKadenzwaehlen.PerformClick()
                                      t.cmdZielton.PerformClick()
                                      t.Button1.PerformClick()
                                      ' For this triad, players 3, 2 and 1 must hold the root, the
                                      ' root minus 5 and the root minus 9.
                                      Assert.Equal({Grundton, Grundton - 5, Grundton - 9},
                                                   {Ton(t.AxWindowsMediaPlayer3.URL), Ton(t.AxWindowsMediaPlayer2.URL), Ton(t.AxWindowsMediaPlayer1.URL)})
                                      ' The lowest of the three tones, root minus 9, must lie
                                      ' within the tonal range.
                                      Assert.InRange(Grundton - 9, Tiefton_Dreiklänge, Hochton_Dreiklänge)
                                  End If
                                  ' Expected cycle ends after rounds 1 to 6 are 0, 0, 1, 1, 1 and
                                  ' 2.
                                  Assert.Equal(Runde \ 3, Zyklusenden)
                              Next
                              t.Timer1.Interval = 50
                              t.Timer2.Interval = 50
                              t.Button2.PerformClick()
                              Warten(300)
                              ' After Button2 and the shortened timers, player 2 must sit 9 below
                              ' player 4.
                              Assert.Equal(Ton(t.AxWindowsMediaPlayer4.URL) - 9, Ton(t.AxWindowsMediaPlayer2.URL))
                              ' Zeigt must report that the evaluation form appeared when its menu
                              ' item in the training form was clicked.
                              Assert.True(Zeigt(Of Dreiklänge_auswerten)(AddressOf t.AuswertungToolStripMenuItem.PerformClick))
                          End Sub)
                      Übung.AuswertungToolStripMenuItem.PerformClick()
                      ' Opening the evaluation from the singing form adds no cycle end, so the
                      ' count stays at the 2 reached in training.
                      Assert.Equal(2, Zyklusenden)
                  End Sub)
    End Sub

    <Fact>
    Sub Die_Auswertung_zeichnet_die_Balken_nach_den_Levels_der_Datei()
        Ausführen(Sub()
                      ' Tasks 8 and 19 get different levels, 4 and 9, so the bars checked below
                      ' differ.
                      XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(8).<Level>.Value = "4"
                      XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(19).<Level>.Value = "9"
                      Dim Auswertung = Formulare.Dreiklänge_auswerten
                      Auswertung.Show()
                      ' Balken_prüfen is given the labels Label_Moll_2UK_auf and Label_ver_2UK_ab
                      ' of the evaluation form.
                      Balken_prüfen(Auswertung, Auswertung.Label_Moll_2UK_auf, Auswertung.Label_ver_2UK_ab)
                      ' In the drawing, the pixel at (270, 45) must not be red.
                      Assert.NotEqual(Color.Red.ToArgb(), Zeichnung(Auswertung).GetPixel(270, 45).ToArgb())
                  End Sub)
    End Sub
End Class
