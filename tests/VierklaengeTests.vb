''' <summary>
''' Drives the Vierklänge_singen exercise, its Vierklänge_trainieren trainer, its options and its
''' Auswertung, and checks the task label, the four tones placed in media player URLs and what
''' Vierklänge.xml holds afterwards. Tasks are indices 0 to 79, and each has three distances, in
''' Distanz_1_Vierklänge to Distanz_3_Vierklänge, above its root. The exercise plays through the
''' players of the trainer form, so their URLs are read there. The timers that step through the
''' sequential playback are cut to 50 ms, so a 400 ms wait covers a whole sequence.
''' </summary>
Public Class VierklaengeTests

    <Fact>
    Sub Aufgabe_und_die_vier_Töne_und_Plus_senkt_nur_diese_Aufgabe()
        Ausführen(Sub()
                      Dim Übung = Formulare.Vierklänge_singen
                      Übung.Show()
                      Übung.cmdAufgaben_Vierklänge.PerformClick()
                      Dim i = Array.IndexOf(Textaufgabe_Vierklänge, Übung.lblAufgabe.Text)
                      ' There are 80 tasks, so a valid index lies between 0 and 79.
                      Assert.InRange(i, 0, 79)
                      Dim Grundton = Ton(Übung.AxWindowsMediaPlayer1.URL)
                      ' The expected tones are the root and the root plus each of the task's three
                      ' distances.
                      Dim Töne = {Grundton, Grundton + CInt(Distanz_1_Vierklänge(i)), Grundton + CInt(Distanz_2_Vierklänge(i)), Grundton + CInt(Distanz_3_Vierklänge(i))}
                      Dim Spieler = Formulare.Vierklänge_trainieren
                      Übung.cmdGrundton.PerformClick()
                      Übung.cmdTerz.PerformClick()
                      Übung.CmdQuinte.PerformClick()
                      Übung.CmdSepte.PerformClick()
                      ' The four tone buttons fill the trainer's players 1 to 4 with root, third,
                      ' fifth and seventh, in that order.
                      Assert.Equal(Töne, {Ton(Spieler.AxWindowsMediaPlayer1.URL), Ton(Spieler.AxWindowsMediaPlayer2.URL), Ton(Spieler.AxWindowsMediaPlayer3.URL), Ton(Spieler.AxWindowsMediaPlayer4.URL)})
                      Übung.Timer1.Interval = 50
                      Übung.Timer2.Interval = 50
                      Übung.Timer3.Interval = 50
                      Übung.Button1.PerformClick()
                      ' Button1 puts the root into player 4 at once; player 5 gets the fourth tone
                      ' only after the timers have run.
                      Assert.Equal(Grundton, Ton(Spieler.AxWindowsMediaPlayer4.URL))
                      Warten(400)
                      Assert.Equal(Töne(3), Ton(Spieler.AxWindowsMediaPlayer5.URL))
                      Dim Vorher = Levels("Vierklänge.xml")
                      Übung.Cmdgut.PerformClick()
                      Nur_geändert(Vorher, Levels("Vierklänge.xml"), i, -0.1)
                      Übung.cmdEnde.PerformClick()
                      Assert.False(Übung.Visible)
                  End Sub)
    End Sub

    <Fact>
    Sub Minus_hebt_nur_diese_Aufgabe_und_öffnet_das_Trainingslager_auf_ihrer_Seite()
        Ausführen(Sub()
                      Dim Übung = Formulare.Vierklänge_singen
                      Übung.Show()
                      Übung.cmdAufgaben_Vierklänge.PerformClick()
                      Dim i = Array.IndexOf(Textaufgabe_Vierklänge, Übung.lblAufgabe.Text)
                      Dim Gewählt As RadioButton = Nothing
                      Dim Seite As TabPage = Nothing
                      Beim_Zeigen(Of Vierklänge_trainieren)(Sub(t)
                                                                Seite = t.TabControl1.SelectedTab
                                                                Gewählt = Seite.Controls.OfType(Of RadioButton)().Single(Function(r) r.Checked)
                                                            End Sub)
                      Dim Vorher = Levels("Vierklänge.xml")
                      Übung.cmdschlecht.PerformClick()
                      ' The checked radio button is tagged one above the zero-based index, so i =
                      ' 0 gives Tag 1.
                      Assert.Equal(i + 1, CInt(Gewählt.Tag))
                      ' The tab follows from the index boundaries 24, 43 and 63. For example, i =
                      ' 30 gives tab 1 and i = 70 gives tab 3.
                      Assert.Equal(If(i < 24, 0, If(i < 43, 1, If(i < 63, 2, 3))), Seite.TabIndex)
                      Nur_geändert(Vorher, Levels("Vierklänge.xml"), i, 0.2)
                  End Sub)
    End Sub

    <Fact>
    Sub Plus_senkt_nicht_unter_1_und_Minus_hebt_nicht_über_16()
        Ausführen(Sub()
                      ' Options 0 to 78 are switched off, leaving task 79 as the only choice.
                      For k = 0 To 78
                          XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(k).<Option>.Value = "False"
                      Next
                      XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(79).<Level>.Value = "1"
                      Dim Übung = Formulare.Vierklänge_singen
                      Übung.Show()
                      Übung.cmdAufgaben_Vierklänge.PerformClick()
                      Übung.Cmdgut.PerformClick()
                      ' Level 1 is the lower bound, and + must leave it at 1.0.
                      Assert.Equal(1.0, Levels("Vierklänge.xml")(79))
                      Übung.Close()
                      XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(79).<Level>.Value = "16"
                      Übung = Formulare.Vierklänge_singen
                      Übung.Show()
                      Übung.cmdAufgaben_Vierklänge.PerformClick()
                      Übung.cmdschlecht.PerformClick()
                      ' Level 16 is the upper bound, and a minus must leave it at 16.0.
                      Assert.Equal(16.0, Levels("Vierklänge.xml")(79))
                  End Sub)
    End Sub

    <Fact>
    Sub Alle_vier_Töne_liegen_im_Tonraum_der_Datei()
        Ausführen(Sub()
                      Dim Übung = Formulare.Vierklänge_singen
                      Übung.Show()
                      For Runde = 1 To 400
                          Übung.cmdAufgaben_Vierklänge.PerformClick()
                          ' Over 400 random tasks, each of the four tones must lie within Tiefton
                          ' to Hochton, bounds included.
                          For Each Klang In {Grundton_Vierklänge, Terzton_Vierklänge, Quintton_Vierklänge, Septton_Vierklänge}
                              Assert.InRange(Klang, Tiefton_Vierklänge, Hochton_Vierklänge)
                          Next
                      Next
                  End Sub)
    End Sub

    <Fact>
    Sub Optionen_schalten_ab_setzen_die_Rundenzahl_die_gilt_und_setzen_zurück()
        Ausführen(Sub()
                      Dim Übung = Formulare.Vierklänge_singen
                      Übung.Show()
                      Übung.cmdAufgaben_Vierklänge.PerformClick()
                      Übung.Cmdgut.PerformClick()
                      Beim_Zeigen(Of Vierklänge_singen_Optionen)(Sub(o)
                                                                     For Each Kasten In o.TabControl1.TabPages.Cast(Of TabPage)().SelectMany(Function(s) s.Controls.OfType(Of CheckBox)())
                                                                         ' Every checkbox on every tab is cleared except
                                                                         ' checkbox50.
                                                                         Kasten.Checked = Kasten Is o.checkbox50
                                                                     Next
                                                                     o.NumDurchgangszahl_Vierklänge.Value = 2
                                                                     o.TabControl1.SelectedTab = o.TabPageRücksetzen
                                                                     o.cmdVierklänge_Rücksetzen.PerformClick()
                                                                     o.cmdOptspeichern.PerformClick()
                                                                 End Sub)
                      Übung.OptionenToolStripMenuItem.PerformClick()
                      ' Only checkbox50 is on, so the one True Option is at index 49.
                      Assert.Equal({49}, Daten("Vierklänge.xml").Descendants("Option").Select(Function(o, k) If(o.Value = "True", k, -1)).Where(Function(k) k >= 0))
                      Assert.Equal("2", Daten("Vierklänge.xml").Descendants("Durchgang").First().Value)
                      Assert.All(Levels("Vierklänge.xml"), Sub(l) Assert.Equal(6.0, l))

                      ' The exercise reads the options again at once. Counted from a fresh opening,
                      ' every cycle ends after the set count of ratings.
                      Übung.cmdAufgaben_Vierklänge.PerformClick()
                      Assert.Equal(Textaufgabe_Vierklänge(49), Übung.lblAufgabe.Text)
                      Übung.Close()
                      Übung = Formulare.Vierklänge_singen
                      Übung.Show()
                      Dim Zyklusenden = 0
                      For Runde = 1 To 4
                          Übung.cmdAufgaben_Vierklänge.PerformClick()
                          Assert.Equal(Textaufgabe_Vierklänge(49), Übung.lblAufgabe.Text)
                          Beim_Zeigen(Of Zyklus_ende)(Sub(z) Zyklusenden += 1)
                          Übung.Cmdgut.PerformClick()
                          ' Integer division Runde \ 2 expects 0, 1, 1, 2 cycle ends over four
                          ' ratings at a count of 2.
                          Assert.Equal(Runde \ 2, Zyklusenden)
                      Next
                  End Sub)
    End Sub

    <Fact>
    Sub Trainingslager_zählt_gegen_seine_Optionen_und_spielt_auf_jeder_Seite_den_gewählten_Vierklang()
        Ausführen(Sub()
                      Dim Übung = Formulare.Vierklänge_singen
                      Übung.Show()
                      Beim_Zeigen(Of Vierklänge_trainieren)(
                          Sub(t)
                              Beim_Zeigen(Of Optionen_Vierklänge_trainieren)(Sub(o) o.NumDurchgangszahlTraining_vierklänge.Value = 2)
                              t.OptionenToolStripMenuItem.PerformClick()
                              ' The trainer saves its count in the last Durchgang element.
                              Assert.Equal("2", Daten("Vierklänge.xml").Descendants("Durchgang").Last().Value)
                              Dim Zyklusenden = 0
                              For Runde = 1 To 3
                                  Beim_Zeigen(Of Zyklus_ende)(Sub(z) Zyklusenden += 1)
                                  t.cmdAufgabe_Dreiklänge.PerformClick()
                                  ' At a count of 2, only the third task click shows Zyklus_ende.
                                  Assert.Equal(If(Runde = 3, 1, 0), Zyklusenden)
                              Next

                              ' Each tab: Ton 1 to 4, then Alle, which plays the four tones in turn.
                              Beim_Zeigen(Of Optionen_Vierklänge_trainieren)(Sub(o) o.NumDurchgangszahlTraining_vierklänge.Value = 10)
                              t.OptionenToolStripMenuItem.PerformClick()
                              ' Each entry pairs a tab's buttons, in the order task, Ton 1 to 4
                              ' and Alle, with a task number. The numbers 5, 30, 50 and 70 fall on
                              ' tabs 0 to 3 by the boundaries 24, 43 and 63.
                              Dim Knöpfe = {({t.cmdAufgabe_Dreiklänge, t.cmd1, t.cmd2, t.cmd3, t.Cmd5, t.cmd0}, 5),
                                            ({t.Button7, t.Button6, t.Button4, t.Button3, t.Button1, t.Button2}, 30),
                                            ({t.Button14, t.Button13, t.Button11, t.Button10, t.Button8, t.Button9}, 50),
                                            ({t.Button21, t.Button20, t.Button18, t.Button17, t.Button15, t.Button16}, 70)}
                              t.Timer1.Interval = 50
                              t.Timer2.Interval = 50
                              t.Timer3.Interval = 50
                              For Each Seite In Knöpfe
                                  Dim Nr = Seite.Item2
                                  ' The tab page is found from the parent of its task button, so
                                  ' each tuple has to list buttons from a single tab.
                                  Dim Tab = CType(Seite.Item1(0).Parent, TabPage)
                                  t.TabControl1.SelectedTab = Tab
                                  ' Checking the radio button whose Tag is Nr selects task Nr - 1
                                  ' in the distance arrays below.
                                  Tab.Controls.OfType(Of RadioButton)().Single(Function(r) CInt(r.Tag) = Nr).Checked = True
                                  Seite.Item1(0).PerformClick()
                                  Dim Grundton = Ton(t.AxWindowsMediaPlayer1.URL)
                                  For k = 1 To 4
                                      Seite.Item1(k).PerformClick()
                                  Next
                                  Dim Töne = {Grundton, Grundton + CInt(Distanz_1_Vierklänge(Nr - 1)), Grundton + CInt(Distanz_2_Vierklänge(Nr - 1)), Grundton + CInt(Distanz_3_Vierklänge(Nr - 1))}
                                  ' In the trainer, tones 1 to 4 land in players 3, 2, 1 and 5, in
                                  ' that order.
                                  Assert.Equal(Töne, {Ton(t.AxWindowsMediaPlayer3.URL), Ton(t.AxWindowsMediaPlayer2.URL), Ton(t.AxWindowsMediaPlayer1.URL), Ton(t.AxWindowsMediaPlayer5.URL)})
                                  Assert.InRange(Töne(3), Tiefton_Vierklänge, Hochton_Vierklänge)
                                  ' Player 1 is cleared so that the check after the wait reads the
                                  ' URL written by the Alle sequence, not the one left by the Ton
                                  ' 3 click.
                                  t.AxWindowsMediaPlayer1.URL = ""
                                  Seite.Item1(5).PerformClick()
                                  ' Alle puts the root into player 4 at once and the fourth tone
                                  ' into player 1 after the timers.
                                  Assert.Equal(Grundton, Ton(t.AxWindowsMediaPlayer4.URL))
                                  Warten(400)
                                  Assert.Equal(Töne(3), Ton(t.AxWindowsMediaPlayer1.URL))
                              Next
                              Assert.True(Zeigt(Of Vierklänge_auswerten)(AddressOf t.AuswertungToolStripMenuItem.PerformClick))
                              ' Button19 closes the trainer, which is why it is no longer visible
                              ' after the menu click below.
                              t.Button19.PerformClick()
                          End Sub)
                      Übung.AuswertungToolStripMenuItem.PerformClick()
                      Assert.False(Formulare.Vierklänge_trainieren.Visible)
                  End Sub)
    End Sub

    <Fact>
    Sub Die_Auswertung_zeichnet_jeden_Balken_neben_seine_Aufgabe()
        Ausführen(Sub()
                      ' Indices 29 and 39 get levels 4 and 9. Their bars belong to Label30 and
                      ' Label40.
                      XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(29).<Level>.Value = "4"
                      XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(39).<Level>.Value = "9"
                      Dim Auswertung = Formulare.Vierklänge_auswerten
                      Auswertung.Show()
                      ' Tasks 30 and 40 stand in the two columns of the second page; each bar beside its label.
                      Balken_prüfen(Auswertung.TabPage2, Auswertung.Label30, Auswertung.Label40)
                      ' On the first page, 280 pixels right of Label1 must not be red, since task
                      ' 0 keeps its level.
                      Assert.NotEqual(Color.Red.ToArgb(), Zeichnung(Auswertung.TabPage1).GetPixel(Auswertung.Label1.Left + 280, Auswertung.Label1.Top + 10).ToArgb())
                      ' Button1 is expected to hide the Auswertung.
                      Auswertung.Button1.PerformClick()
                      Assert.False(Auswertung.Visible)
                  End Sub)
    End Sub
End Class
