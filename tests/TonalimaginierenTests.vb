''' <summary>
''' Drives the Tonalimaginieren exercise, its trainer, its options, its Auswertung and the
''' Codeschreiben form, and checks the task label, the tones placed in media player URLs and the
''' contents of Tonalimaginieren.xml afterwards. Tasks are indices 0 to 37 of
''' Textaufgabe_Tonalimaginieren and Distanz_1_Tonalimaginieren, and tests set them up through
''' XDoc_Tonalimaginieren before a form is shown. The exercise's tone buttons fill players on the
''' Tonalimaginieren_Trainingslager form, so their URLs are read from that form. Handlers for forms
''' opened by a click are registered with Beim_Zeigen before the click that opens them.
''' </summary>
Public Class TonalimaginierenTests

    <Fact>
    Sub Aufgabe_zeigt_die_Aufgabe_spielt_ersten_und_gesungenen_Ton_und_Plus_senkt_nur_sie()
        Ausführen(Sub()
                      Dim Menü = Formulare.Aufgabe_wählen
                      Menü.Show()
                      ' This handler runs on the exercise that the menu click further down opens,
                      ' so all its checks happen within that click.
                      Beim_Zeigen(Of Tonalimaginieren)(
                          Sub(Übung)
                              Übung.cmdAufgaben_Tonalimaginieren.PerformClick()
                              ' Splitting on either CRLF or LF puts the instruction in the first
                              ' line and the task text in the second, whichever line ending the
                              ' label uses.
                              Dim Zeilen = Übung.lblAufgabe.Text.Split({vbCrLf, vbLf}, StringSplitOptions.None)
                              Assert.Equal("Stelle dir die Töne bis auf den letzen vor, den letzten singst Du.", Zeilen(0))
                              Dim i = Array.IndexOf(Textaufgabe_Tonalimaginieren, Zeilen(1))
                              ' There are 38 tasks, so a valid index lies between 0 and 37, and -1
                              ' from an unknown text fails.
                              Assert.InRange(i, 0, 37)
                              Dim Start = Ton(Übung.AxWindowsMediaPlayer1.URL)
                              Dim Spieler = Formulare.Tonalimaginieren_Trainingslager
                              Übung.cmdGrundton.PerformClick()
                              Übung.cmdTerz.PerformClick()
                              ' The tone buttons set the trainer's player 4 to the start tone and
                              ' player 2 to the start plus the task's first distance. The array
                              ' comparison checks both tones in that order.
                              Assert.Equal({Start, Start + CInt(Distanz_1_Tonalimaginieren(i))}, {Ton(Spieler.AxWindowsMediaPlayer4.URL), Ton(Spieler.AxWindowsMediaPlayer2.URL)})
                              Dim Vorher = Levels("Tonalimaginieren.xml")
                              Übung.Cmdgut.PerformClick()
                              Nur_geändert(Vorher, Levels("Tonalimaginieren.xml"), i, -0.1)
                              Übung.cmdEnde.PerformClick()
                              Assert.False(Übung.Visible)
                          End Sub)
                      ' Clicking the menu button opens the exercise and runs the handler above.
                      ' The menu must still be visible after the exercise ends.
                      Menü.cmdTonalimaginieren.PerformClick()
                      Assert.True(Menü.Visible)
                  End Sub)
    End Sub

    <Fact>
    Sub Minus_hebt_nur_diese_Aufgabe_und_öffnet_das_Trainingslager_auf_ihr()
        Ausführen(Sub()
                      Dim Übung = Formulare.Tonalimaginieren
                      Übung.Show()
                      Dim Gewählt As New List(Of Integer)
                      For Runde = 1 To 8
                          Übung.cmdAufgaben_Tonalimaginieren.PerformClick()
                          ' Aufgabentext_Tonalimaginieren holds the current task text, so its
                          ' index in Textaufgabe_Tonalimaginieren is the task being rated.
                          Dim i = Array.IndexOf(Textaufgabe_Tonalimaginieren, Aufgabentext_Tonalimaginieren)
                          Beim_Zeigen(Of Tonalimaginieren_Trainingslager)(Sub(t)
                                                                              Dim Knopf = t.TabControl1.SelectedTab.Controls.OfType(Of RadioButton)().Single(Function(r) r.Checked)
                                                                              Gewählt.Add(CInt(Knopf.Tag))
                                                                          End Sub)
                          Dim Vorher = Levels("Tonalimaginieren.xml")
                          Übung.cmdschlecht.PerformClick()
                          ' Gewählt must hold exactly one value, i + 1. So each minus opens the
                          ' trainer once, with the radio button tagged one above the zero-based
                          ' index checked; for example, i = 0 gives Tag 1.
                          Assert.Equal({i + 1}, Gewählt)
                          Nur_geändert(Vorher, Levels("Tonalimaginieren.xml"), i, 0.2)
                          ' The list is cleared each round so that the next round's single
                          ' expected value is checked on its own.
                          Gewählt.Clear()
                      Next
                  End Sub)
    End Sub

    <Fact>
    Sub Plus_senkt_nicht_unter_1_und_Minus_hebt_nicht_über_16()
        Ausführen(Sub()
                      ' Options 0 to 36 are switched off, so task 37 is the only one the exercise
                      ' can pick.
                      For k = 0 To 36
                          XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(k).<Option>.Value = "False"
                      Next
                      XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(37).<Level>.Value = "1"
                      Dim Übung = Formulare.Tonalimaginieren
                      Übung.Show()
                      Übung.cmdAufgaben_Tonalimaginieren.PerformClick()
                      Übung.Cmdgut.PerformClick()
                      ' Level 1 is the lower bound: a + on it must leave 1.0.
                      Assert.Equal(1.0, Levels("Tonalimaginieren.xml")(37))
                      Übung.Close()
                      XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(37).<Level>.Value = "16"
                      Übung = Formulare.Tonalimaginieren
                      Übung.Show()
                      Übung.cmdAufgaben_Tonalimaginieren.PerformClick()
                      Übung.cmdschlecht.PerformClick()
                      ' Level 16 is the upper bound: a minus on it must leave 16.0.
                      Assert.Equal(16.0, Levels("Tonalimaginieren.xml")(37))
                  End Sub)
    End Sub

    <Fact>
    Sub Erster_und_gesungener_Ton_liegen_im_Tonraum_der_Datei()
        Ausführen(Sub()
                      Dim Übung = Formulare.Tonalimaginieren
                      Übung.Show()
                      ' Three hundred random tasks are tried. InRange includes both bounds, so a
                      ' tone equal to Tiefton or Hochton still passes.
                      For Runde = 1 To 300
                          Übung.cmdAufgaben_Tonalimaginieren.PerformClick()
                          Assert.InRange(Grundton_Tonalimaginieren, Tiefton_Tonalimaginieren, Hochton_Tonalimaginieren)
                          Assert.InRange(Terzton_Tonalimaginieren, Tiefton_Tonalimaginieren, Hochton_Tonalimaginieren)
                      Next
                  End Sub)
    End Sub

    <Fact>
    Sub Optionen_schalten_ab_setzen_die_Rundenzahl_die_gilt_und_setzen_zurück()
        Ausführen(Sub()
                      Dim Übung = Formulare.Tonalimaginieren
                      Übung.Show()
                      Übung.cmdAufgaben_Tonalimaginieren.PerformClick()
                      Übung.Cmdgut.PerformClick()
                      Beim_Zeigen(Of Tonalimaginieren_Optionen)(Sub(o)
                                                                    ' The checkboxes of every tab page are flattened
                                                                    ' into one sequence, and only checkbox33 stays
                                                                    ' checked.
                                                                    For Each Kasten In o.TabControl1.TabPages.Cast(Of TabPage)().SelectMany(Function(s) s.Controls.OfType(Of CheckBox)())
                                                                        Kasten.Checked = Kasten Is o.checkbox33
                                                                    Next
                                                                    o.NumDurchgangszahl_Tonalimaginieren.Value = 2
                                                                    o.TabControl1.SelectedTab = o.TabPageRücksetzen_Tanalimaginieren
                                                                    o.cmdDreiklänge_Rücksetzen.PerformClick()
                                                                    o.Button1.PerformClick()
                                                                End Sub)
                      Übung.OptionenToolStripMenuItem.PerformClick()
                      ' Positions with a True Option are collected. Only checkbox33 is on, so the
                      ' one expected index is 32.
                      Assert.Equal({32}, Daten("Tonalimaginieren.xml").Descendants("Option").Select(Function(o, k) If(o.Value = "True", k, -1)).Where(Function(k) k >= 0))
                      Assert.Equal("2", Daten("Tonalimaginieren.xml").Descendants("Durchgang").First().Value)
                      Assert.All(Levels("Tonalimaginieren.xml"), Sub(l) Assert.Equal(6.0, l))
                      Übung.cmdAufgaben_Tonalimaginieren.PerformClick()
                      ' With only index 32 enabled, the next task must be that one's text.
                      Assert.Equal("Molldreiklang Grundstellung abwärts", Aufgabentext_Tonalimaginieren)
                      Übung.Close()

                      Übung = Formulare.Tonalimaginieren
                      Übung.Show()
                      Dim Zyklusenden = 0
                      For Runde = 1 To 4
                          Übung.cmdAufgaben_Tonalimaginieren.PerformClick()
                          Beim_Zeigen(Of Zyklus_ende)(Sub(z) Zyklusenden += 1)
                          Übung.Cmdgut.PerformClick()
                          ' Runde \ 2 expects 0, 1, 1, 2 cycle ends over four ratings: one cycle
                          ' end per two ratings at a count of 2.
                          Assert.Equal(Runde \ 2, Zyklusenden)
                      Next
                  End Sub)
    End Sub

    <Fact>
    Sub Trainingslager_spielt_die_gewählte_Aufgabe_und_zählt_gegen_seine_Optionen()
        Ausführen(Sub()
                      Dim Übung = Formulare.Tonalimaginieren
                      Übung.Show()
                      Dim Zyklusenden = 0
                      Beim_Zeigen(Of Tonalimaginieren_Trainingslager)(
                          Sub(t)
                              ' The trainer opens with RadioButton1 checked.
                              Assert.True(t.RadioButton1.Checked)
                              Beim_Zeigen(Of Tonalimaginieren_Training_OPtionen)(Sub(o) o.NumDurchgangszahlTraining_Tonalimaginieren.Value = 2)
                              t.OptionenToolStripMenuItem.PerformClick()
                              ' The trainer saves its count in the last Durchgang element, apart
                              ' from the exercise's first.
                              Assert.Equal("2", Daten("Tonalimaginieren.xml").Descendants("Durchgang").Last().Value)
                              t.TabControl1.SelectedTab = t.TabPage2
                              ' RadioButton31 on TabPage2 picks the task played in the three
                              ' rounds below.
                              t.RadioButton31.Checked = True
                              For Runde = 1 To 3
                                  Beim_Zeigen(Of Zyklus_ende)(Sub(z) Zyklusenden += 1)
                                  t.cmdAufgabe.PerformClick()
                                  ' Rounds 1 and 2 play tones and must not end a cycle; the third
                                  ' task click ends the cycle of 2.
                                  If Runde < 3 Then
                                      Dim Start = Ton(t.AxWindowsMediaPlayer1.URL)
                                      t.cmdGrundton.PerformClick()
                                      t.cmdTerz.PerformClick()
                                      ' For this task the sung tone lies 8 below the start, so the
                                      ' start must sit high enough to keep Start - 8 within the
                                      ' file's range.
                                      Assert.Equal({Start, Start - 8}, {Ton(t.AxWindowsMediaPlayer4.URL), Ton(t.AxWindowsMediaPlayer2.URL)})
                                      Assert.InRange(Start - 8, Tiefton_Tonalimaginieren, Hochton_Tonalimaginieren)
                                      Assert.Equal(0, Zyklusenden)
                                  End If
                              Next
                              Assert.True(Zeigt(Of Tonalimaginieren_auswerten)(AddressOf t.AuswertungToolStripMenuItem.PerformClick))
                              ' cmdEnde hides the trainer, which is why it is no longer visible
                              ' once the click that opened it returns.
                              t.cmdEnde.PerformClick()
                          End Sub)
                      Übung.AuswertungToolStripMenuItem.PerformClick()
                      ' Exactly one cycle end shows that only the third task click ended a cycle.
                      Assert.Equal(1, Zyklusenden)
                      Assert.False(Formulare.Tonalimaginieren_Trainingslager.Visible)
                  End Sub)
    End Sub

    <Fact>
    Sub Die_Auswertung_zeichnet_jeden_Balken_neben_seine_Aufgabe()
        Ausführen(Sub()
                      ' Indices 23, 33, 17 and 37 are set to levels 4, 9, 1 and 16. Their labels
                      ' are numbered one higher: Label24, Label34, Label18 and Label38.
                      XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(23).<Level>.Value = "4"
                      XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(33).<Level>.Value = "9"
                      XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(17).<Level>.Value = "1"
                      XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(37).<Level>.Value = "16"
                      Dim Menü = Formulare.Tonalimaginieren
                      Menü.Show()
                      Beim_Zeigen(Of Tonalimaginieren_auswerten)(
                          Sub(Auswertung)
                              ' Tasks 24 and 34 stand in the two columns of the second page, at the places
                              ' of tasks 5 and 15 on the first page, which stay at Level 6.
                              Dim Vier = Balken_prüfen(Auswertung.TabPage2, Auswertung.Label24, Color.GreenYellow, -40)
                              ' Balken_prüfen returns a value that is used below as an x position
                              ' beside tasks 5 and 15 on the first page.
                              Dim Neun = Balken_prüfen(Auswertung.TabPage2, Auswertung.Label34, Color.Red, 30)
                              Dim Seite1 = Zeichnung(Auswertung.TabPage1)
                              ' The first page must not carry these colours at those spots, since
                              ' tasks 5 and 15 keep level 6.
                              Assert.NotEqual(Color.GreenYellow.ToArgb(), Seite1.GetPixel(Vier - 35, Auswertung.Label5.Top + 8).ToArgb())
                              Assert.NotEqual(Color.Red.ToArgb(), Seite1.GetPixel(Neun + 25, Auswertung.Label15.Top + 8).ToArgb())
                              ' The longest texts, at the foot of the right column, leave room for full bars.
                              Balken_prüfen(Auswertung.TabPage1, Auswertung.Label18, Color.GreenYellow, -100)
                              Balken_prüfen(Auswertung.TabPage2, Auswertung.Label38, Color.Red, 100)
                              ' Index 33 has this text, and it appears on Label34.
                              Assert.Equal("Molldreiklang erste Umkehrung abwärts", Auswertung.Label34.Text)
                          End Sub)
                      ' This menu item opens the Auswertung, which runs the handler registered
                      ' above.
                      Menü.AuswertungToolStripMenuItem1.PerformClick()
                  End Sub)
    End Sub

    <Fact>
    Sub Codeschreiben_gibt_für_jede_Aufgabe_der_Datei_ein_Label_aus()
        Ausführen(Sub()
                      ' Changing task 30's text before Codeschreiben is shown checks that the
                      ' generated code takes its text from the document.
                      XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(30).<Text>.Value = "neuer Text"
                      Dim Schreiber = Formulare.Codeschreiben
                      Schreiber.Show()
                      ' Blocks are separated by a blank line. RemoveEmptyEntries drops empty
                      ' pieces, so each remaining block belongs to one label.
                      Dim Blöcke = Schreiber.TextBox1.Text.Split({vbCrLf & vbCrLf, vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
                      ' Each task gets one block, giving 38 blocks for 38 tasks.
                      Assert.Equal(38, Blöcke.Length)
                      ' Block 30 belongs to Label31. Its Tag is 31, and its Text is the text just
                      ' set for task 30, so block k matches task k and label k + 1.
                      Assert.Equal({"Me.Label31.AutoSize = True",
                                    "Me.Label31.Location = New System.Drawing.Point(403, 64)",
                                    "Me.Label31.Name = ""Label31""",
                                    "Me.Label31.Size = New System.Drawing.Size(153, 17)",
                                    "Me.Label31.TabIndex = 1",
                                    "Me.Label31.Tag = 31",
                                    "Me.Label31.Text = ""neuer Text"""}, Blöcke(30).Split({vbCrLf, vbLf}, StringSplitOptions.None))
                      ' Label10 and Label20 share x 23, but Label20 sits back at y 34, the top of
                      ' a column.
                      Assert.Contains("Me.Label10.Location = New System.Drawing.Point(23, 304)", Blöcke(9))
                      Assert.Contains("Me.Label20.Location = New System.Drawing.Point(23, 34)", Blöcke(19))
                  End Sub)
    End Sub
End Class
