''' <summary>
''' Drives the Stufensingen2 exercise, its Trainingslager_Stufen trainer, its options form and its
''' Auswertung by clicking their controls, then checks media player URLs, the task label and the
''' levels and options read back from stufen.xml. Each test body runs inside Ausführen and edits
''' XDoc_Stufen before the form is shown, so the form takes those task options and levels. Handlers
''' for forms that a click opens are registered with Beim_Zeigen before that click, and the values
''' they capture are checked after it. Indices 0 to 9 of Textaufgabe_Stufen and Distanz_Stufen form
''' the Dur half, and 10 to 19 the Moll half.
''' </summary>
Public Class StufenTests

    <Fact>
    Sub Kadenz_Aufgabe_Stufe_und_Plus_in_Dur_und_in_Moll()
        Ausführen(Sub()
                      Dim Übung = Formulare.Stufensingen2
                      Übung.Show()
                      Übung.cmdaufgabe.PerformClick()
                      ' Right after a task the URL holds the Dur cadence, so removing the Dur__
                      ' prefix leaves the tonic's file name. The cadence button is later expected
                      ' to play exactly Dur__ plus this tonic plus .mp3.
                      Dim Grundton = Ton(Übung.AxWindowsMediaPlayer1.URL.Replace("Dur__", ""))
                      ' IndexOf returns -1 for an unknown text, which InRange rejects. Searching
                      ' from 0 finds the first match, so a Dur task lands in 0 to 9.
                      Dim i = Array.IndexOf(Textaufgabe_Stufen, Übung.lblAufgabe.Text)
                      Assert.InRange(i, 0, 9)
                      Übung.cmdZielton.PerformClick()
                      ' The target tone is the tonic plus 11 plus the degree's distance. For
                      ' example, tonic t with a distance of 7 gives t + 18.
                      Assert.Equal(Grundton + 11 + CInt(Distanz_Stufen(i)), Ton(Übung.AxWindowsMediaPlayer1.URL))
                      Übung.cmdKadenzspielen.PerformClick()
                      Assert.Equal("Dur__" & Grundton & ".mp3", Übung.AxWindowsMediaPlayer1.URL)
                      ' This is a snapshot of every level before the rating, so that Nur_geändert
                      ' can compare it with the levels afterwards. The + rating is passed the
                      ' expected step of -0.1 for index i.
                      Dim Vorher = Levels("stufen.xml")
                      Übung.Cmdgut.PerformClick()
                      Nur_geändert(Vorher, Levels("stufen.xml"), i, -0.1)

                      ' Moll draws from the second half of the arrays and rates in the Moll part of the file.
                      Übung.cmdGeschlechtswahl.PerformClick()
                      Assert.StartsWith("Moll__", Übung.AxWindowsMediaPlayer1.URL)
                      ' Starting the search at 10 skips the Dur half, so a text that also appears
                      ' among the Dur tasks still maps to its Moll index.
                      i = Array.IndexOf(Textaufgabe_Stufen, Übung.lblAufgabe.Text, 10)
                      Assert.InRange(i, 10, 19)
                      Übung.cmdZielton.PerformClick()
                      ' Moll uses the same rule as Dur: tonic plus 11 plus the distance, now taken
                      ' from the Moll half of Distanz_Stufen.
                      Assert.Equal(Grundton + 11 + CInt(Distanz_Stufen(i)), Ton(Übung.AxWindowsMediaPlayer1.URL))
                      Vorher = Levels("stufen.xml")
                      Übung.Cmdgut.PerformClick()
                      Nur_geändert(Vorher, Levels("stufen.xml"), i, -0.1)
                      Übung.cmdKadenzwaehlen.PerformClick()
                      Assert.StartsWith("Moll__", Übung.AxWindowsMediaPlayer1.URL)
                      Übung.cmdEnde.PerformClick()
                      ' Ending the exercise is expected to bring back the Aufgabe_wählen menu
                      ' form.
                      Assert.True(Formulare.Aufgabe_wählen.Visible)
                  End Sub)
    End Sub

    <Fact>
    Sub Minus_hebt_nur_diese_Stufe_und_öffnet_das_Trainingslager_auf_ihr()
        Ausführen(Sub()
                      Dim Übung = Formulare.Stufensingen2
                      Übung.Show()
                      Übung.cmdGeschlechtswahl.PerformClick()
                      Dim i = Array.IndexOf(Textaufgabe_Stufen, Übung.lblAufgabe.Text, 10)
                      ' The values -1 and Nothing remain if the handler never runs, and then both
                      ' asserts below fail.
                      Dim Seite As Integer = -1
                      Dim Gewählt As Object = Nothing
                      Beim_Zeigen(Of Trainingslager_Stufen)(Sub(t)
                                                                Seite = t.TabControl1.SelectedIndex
                                                                ' Single throws unless exactly one radio button on
                                                                ' the Moll page is checked. The Tag of that button
                                                                ' is compared with the task's distance.
                                                                Gewählt = t.TabPageMoll.Controls.OfType(Of RadioButton)().Single(Function(r) r.Checked).Tag
                                                            End Sub)
                      Dim Vorher = Levels("stufen.xml")
                      Übung.cmdschlecht.PerformClick()
                      Assert.Equal(1, Seite)
                      Assert.Equal(CInt(Distanz_Stufen(i)), CInt(Gewählt))
                      ' A minus rating is passed the opposite step, +0.2, and again only for index
                      ' i.
                      Nur_geändert(Vorher, Levels("stufen.xml"), i, 0.2)
                  End Sub)
    End Sub

    <Fact>
    Sub Das_Trainingslager_lässt_der_Übung_ihr_Tongeschlecht()
        Ausführen(Sub()
                      ' Switching off every Dur option except index 5 leaves that task as the only
                      ' Dur choice, which is why the label below is fixed.
                      For k = 0 To 9
                          If k <> 5 Then XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(k).<Option>.Value = "False"
                      Next
                      Dim Übung = Formulare.Stufensingen2
                      Übung.Show()
                      Übung.cmdaufgabe.PerformClick()
                      Assert.Equal("hochalterierte vierte Stufe", Übung.lblAufgabe.Text)
                      ' Two handlers, so that a second opening of the trainer is counted, not waited on.
                      Dim Geöffnet = 0
                      For Mal = 1 To 2
                          Beim_Zeigen(Of Trainingslager_Stufen)(Sub(t)
                                                                    Geöffnet += 1
                                                                    ' Inside the trainer, Moll is chosen on its tab and
                                                                    ' the trainer is closed. The exercise must still be
                                                                    ' in Dur afterwards, as checked below.
                                                                    t.TabControl1.SelectedTab = t.TabPageMoll
                                                                    t.cmdTonartMoll.PerformClick()
                                                                    t.cmdEndeMoll.PerformClick()
                                                                End Sub)
                      Next
                      Dim Vorher = Levels("stufen.xml")
                      Übung.cmdschlecht.PerformClick()
                      ' A count of 1 shows that the second registered handler never ran, so the
                      ' trainer opened only once for one minus.
                      Assert.Equal(1, Geöffnet)
                      Nur_geändert(Vorher, Levels("stufen.xml"), 5, 0.2)
                      ' The label and the cadence prefix after the trainer closes show that the
                      ' exercise kept Dur and the same task.
                      Assert.Equal("hochalterierte vierte Stufe", Übung.lblAufgabe.Text)
                      Übung.cmdKadenzspielen.PerformClick()
                      Assert.StartsWith("Dur__", Übung.AxWindowsMediaPlayer1.URL)
                  End Sub)
    End Sub

    <Fact>
    Sub Plus_senkt_nicht_unter_1_und_Minus_hebt_nicht_über_16()
        Ausführen(Sub()
                      ' Only Dur option 0 stays switched on, so that task is the one rated.
                      For k = 1 To 9
                          XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(k).<Option>.Value = "False"
                      Next
                      ' Level 1 is the bottom of the range, so + must leave it at 1.0 rather than
                      ' 0.9.
                      XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(0).<Level>.Value = "1"
                      Dim Übung = Formulare.Stufensingen2
                      Übung.Show()
                      Übung.cmdaufgabe.PerformClick()
                      Übung.Cmdgut.PerformClick()
                      Assert.Equal(1.0, Levels("stufen.xml")(0))
                      Übung.Close()
                      ' The form is reopened after the level is set to the top value of 16, where
                      ' a minus must not raise it.
                      XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(0).<Level>.Value = "16"
                      Übung = Formulare.Stufensingen2
                      Übung.Show()
                      Übung.cmdaufgabe.PerformClick()
                      Übung.cmdschlecht.PerformClick()
                      Assert.Equal(16.0, Levels("stufen.xml")(0))
                  End Sub)
    End Sub

    <Fact>
    Sub Optionen_schalten_ab_setzen_die_Rundenzahl_die_gilt_und_setzen_zurück()
        Ausführen(Sub()
                      Dim Übung = Formulare.Stufensingen2
                      Übung.Show()
                      Übung.cmdaufgabe.PerformClick()
                      Übung.Cmdgut.PerformClick()
                      Beim_Zeigen(Of formoptionenstufen)(Sub(o)
                                                             For Each Kasten In o.TabOptionenGeschlecht.Controls.OfType(Of CheckBox)()
                                                                 ' Only CheckBoxd6 and the CheckBoxm boxes of the
                                                                 ' Geschlecht tab end up checked; every other box
                                                                 ' there is cleared.
                                                                 Kasten.Checked = Kasten Is o.CheckBoxd6 OrElse Kasten.Name.StartsWith("CheckBoxm")
                                                             Next
                                                             o.NumDurchgangszahl_Stufen.Value = 2
                                                             o.TabStufenoptionen.SelectedTab = o.TabPage1
                                                             o.Button1.PerformClick()
                                                             o.cmdOptspeichern.PerformClick()
                                                         End Sub)
                      Übung.OptionenToolStripMenuItem.PerformClick()
                      ' Select pairs each Option with its position k, maps unchecked options to
                      ' -1, and Where drops those. The expected list is 7 for d6 plus 10 to 19 for
                      ' all Moll options.
                      Assert.Equal({7, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19}, Daten("stufen.xml").Descendants("Option").Select(Function(o, k) If(o.Value = "True", k, -1)).Where(Function(k) k >= 0))
                      ' The first Durchgang element holds the exercise's count; the trainer's
                      ' count is read from the last element in another test.
                      Assert.Equal("2", Daten("stufen.xml").Descendants("Durchgang").First().Value)
                      Assert.All(Levels("stufen.xml"), Sub(l) Assert.Equal(6.0, l))
                      ' The + below is the second rating, which ends a cycle of 2.
                      Beim_Zeigen(Of Zyklus_ende)(Sub(z) Return)
                      ' The helper receives the task click, the label, the text that option 7
                      ' shows, the rating click, the file name and index 7.
                      Nur_die_Aufgabe_und_der_Rücksetzer_gelten(AddressOf Übung.cmdaufgabe.PerformClick, Übung.lblAufgabe, "sechste Stufe", AddressOf Übung.Cmdgut.PerformClick, "stufen.xml", 7)
                      Übung.Close()

                      Übung = Formulare.Stufensingen2
                      Übung.Show()
                      Dim Zyklusenden = 0
                      For Runde = 1 To 4
                          Übung.cmdaufgabe.PerformClick()
                          Assert.Equal("sechste Stufe", Übung.lblAufgabe.Text)
                          Beim_Zeigen(Of Zyklus_ende)(Sub(z) Zyklusenden += 1)
                          Übung.Cmdgut.PerformClick()
                          ' Integer division Runde \ 2 expects 0, 1, 1, 2 cycle ends for rounds 1
                          ' to 4, so a cycle of 2 ends on every second rating after a fresh
                          ' opening.
                          Assert.Equal(Runde \ 2, Zyklusenden)
                      Next
                  End Sub)
    End Sub

    <Fact>
    Sub Trainingslager_spielt_Kadenz_und_Stufe_zählt_seine_Runden_und_speichert_seine_Optionen()
        Ausführen(Sub()
                      Dim Übung = Formulare.Stufensingen2
                      Übung.Show()
                      ' The outer handler acts on the trainer. It registers an options handler
                      ' that sets the count to 2 and saves, then opens the options through the
                      ' trainer's menu.
                      Beim_Zeigen(Of Trainingslager_Stufen)(
                          Sub(t)
                              Beim_Zeigen(Of Optionen_Stufen_Trainieren)(Sub(o)
                                                                             o.NumDurchgangszahl_Stufen_Trainieren.Value = 2
                                                                             o.cmdOptspeichern.PerformClick()
                                                                         End Sub)
                              t.OptionenToolStripMenuItem.PerformClick()
                          End Sub)
                      Übung.TrainingslagerToolStripMenuItem.PerformClick()
                      ' The trainer keeps its own count in the last Durchgang element, apart from
                      ' the exercise's first one.
                      Assert.Equal("2", Daten("stufen.xml").Descendants("Durchgang").Last().Value)

                      Dim Zyklusenden = 0
                      Beim_Zeigen(Of Trainingslager_Stufen)(
                          Sub(t)
                              t.RadD5.Checked = True
                              For Runde = 1 To 3
                                  Beim_Zeigen(Of Zyklus_ende)(Sub(z) Zyklusenden += 1)
                                  ' With a count of 2, cycle ends stay at 0 through rounds 1 and 2
                                  ' and reach 1 on the third task click, which plays no tones.
                                  t.CmdAufgabeDur.PerformClick()
                                  If Runde < 3 Then
                                      Dim Grundton = Ton(t.AxWindowsMediaPlayer1.URL.Replace("Dur__", ""))
                                      t.cmdZieltonDur.PerformClick()
                                      ' The value 18 is the tonic offset of 11 plus 7 for the
                                      ' checked RadD5.
                                      Assert.Equal(Grundton + 18, Ton(t.AxWindowsMediaPlayer1.URL))
                                      t.cmdKadenzDur.PerformClick()
                                      Assert.Equal("Dur__" & Grundton & ".mp3", t.AxWindowsMediaPlayer1.URL)
                                      Assert.Equal(0, Zyklusenden)
                                  End If
                              Next
                              Assert.Equal(1, Zyklusenden)
                              ' The Moll tab plays its own checked degree, the tonic, not the fifth of the Dur tab.
                              t.TabControl1.SelectedTab = t.TabPageMoll
                              t.cmdNeueTonartMoll.PerformClick()
                              Dim Mollgrundton = Ton(t.AxWindowsMediaPlayer1.URL.Replace("Moll__", ""))
                              t.cmdZieltonMoll.PerformClick()
                              ' Before any Moll degree is chosen, the target is tonic + 11, the
                              ' same as a distance of 0. After Radm3 it is tonic + 14, which is 11
                              ' + 3.
                              Assert.Equal(Mollgrundton + 11, Ton(t.AxWindowsMediaPlayer1.URL))
                              t.Radm3.Checked = True
                              t.cmdZieltonMoll.PerformClick()
                              Assert.Equal(Mollgrundton + 14, Ton(t.AxWindowsMediaPlayer1.URL))
                              t.cmdTonartMoll.PerformClick()
                              Assert.Equal("Moll__" & Mollgrundton & ".mp3", t.AxWindowsMediaPlayer1.URL)
                              ' Zeigt reports whether the Auswertung form appears when the
                              ' trainer's menu item is clicked.
                              Assert.True(Zeigt(Of Höre_Stufen_auswerten)(AddressOf t.AuswertungToolStripMenuItem.PerformClick))
                          End Sub)
                      Übung.TrainingslagerToolStripMenuItem.PerformClick()
                      ' The count is still 1, so opening and closing the trainer added no further
                      ' cycle end.
                      Assert.Equal(1, Zyklusenden)
                  End Sub)
    End Sub

    <Fact>
    Sub Die_Auswertung_zeichnet_die_Balken_nach_den_Levels_der_Datei()
        Ausführen(Sub()
                      ' Index 9 of the Dur half and index 9 of the Moll half get levels 4 and 9.
                      ' Their bars are checked beside Label_d7 and Label_m7ha.
                      XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(9).<Level>.Value = "4"
                      XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(9).<Level>.Value = "9"
                      Dim Auswertung = Formulare.Höre_Stufen_auswerten
                      Auswertung.Show()
                      Balken_prüfen(Auswertung, Auswertung.Label_d7, Auswertung.Label_m7ha)
                      ' The drawing must not show red at pixel (270, 35), away from the checked
                      ' bars.
                      Assert.NotEqual(Color.Red.ToArgb(), Zeichnung(Auswertung).GetPixel(270, 35).ToArgb())
                  End Sub)
    End Sub
End Class
