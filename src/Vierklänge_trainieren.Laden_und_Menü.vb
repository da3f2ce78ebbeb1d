' Runs the setup and menu actions of a training form. On load it first calls the shared helper
' that fixes the number of runs, then seeds the random generator. It then checks the radio button
' whose Tag equals Übergabe_Vierklänge and opens the tab whose range holds that value.
' Übergabe_Vierklänge must be set before the form loads, because the choice of button and of tab
' is read from it only here. Four buttons share one click handler that calls PLay_alle, and two
' menu items open the evaluation and options forms as modal dialogs.
Partial Public Class Vierklänge_trainieren

    ''' <summary>
    ''' Sets up a practice session: fixes the number of runs, seeds the random generator, then
    ''' preselects the group and tab passed in through Übergabe_Vierklänge.
    ''' </summary>
    Private Sub Vierklänge_trainieren_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Runs before any radio button is checked, so whatever this helper sets is already in
        ' place when setting Checked below raises CheckedChanged.
        Vierklänge_gemeinsame_Schritte.DurchgangszahlTraining_bestimmen_Vierklänge()

        ' Randomize with no argument seeds Rnd from the system timer, so each session draws a
        ' different sequence instead of repeating the same one on every start.
        Randomize()

        ' Default choice: if no Tag below matches, RadioButton1 stays checked, so the form never
        ' opens with no option chosen.
        RadioButton1.Checked = True

        ' Tag is an Object, so each of the 80 tests is a late-bound comparison. If a Tag holds
        ' text such as "30" and Übergabe_Vierklänge is numeric, the text is converted to a number
        ' before comparing. A match checks that button, which unchecks any other button in the
        ' same container, including the default above. If two Tags matched within one container,
        ' the later line would win.
        If RadioButton1.Tag = Übergabe_Vierklänge Then RadioButton1.Checked = True
        If RadioButton2.Tag = Übergabe_Vierklänge Then RadioButton2.Checked = True
        If RadioButton3.Tag = Übergabe_Vierklänge Then RadioButton3.Checked = True
        If RadioButton4.Tag = Übergabe_Vierklänge Then RadioButton4.Checked = True
        If RadioButton5.Tag = Übergabe_Vierklänge Then RadioButton5.Checked = True
        If RadioButton6.Tag = Übergabe_Vierklänge Then RadioButton6.Checked = True
        If RadioButton7.Tag = Übergabe_Vierklänge Then RadioButton7.Checked = True
        If RadioButton8.Tag = Übergabe_Vierklänge Then RadioButton8.Checked = True
        If RadioButton9.Tag = Übergabe_Vierklänge Then RadioButton9.Checked = True
        If RadioButton10.Tag = Übergabe_Vierklänge Then RadioButton10.Checked = True
        If RadioButton11.Tag = Übergabe_Vierklänge Then RadioButton11.Checked = True
        If RadioButton12.Tag = Übergabe_Vierklänge Then RadioButton12.Checked = True
        If RadioButton13.Tag = Übergabe_Vierklänge Then RadioButton13.Checked = True
        If RadioButton14.Tag = Übergabe_Vierklänge Then RadioButton14.Checked = True
        If RadioButton15.Tag = Übergabe_Vierklänge Then RadioButton15.Checked = True
        If RadioButton16.Tag = Übergabe_Vierklänge Then RadioButton16.Checked = True
        If RadioButton17.Tag = Übergabe_Vierklänge Then RadioButton17.Checked = True
        If RadioButton18.Tag = Übergabe_Vierklänge Then RadioButton18.Checked = True
        If RadioButton19.Tag = Übergabe_Vierklänge Then RadioButton19.Checked = True
        If RadioButton20.Tag = Übergabe_Vierklänge Then RadioButton20.Checked = True
        If RadioButton21.Tag = Übergabe_Vierklänge Then RadioButton21.Checked = True
        If RadioButton22.Tag = Übergabe_Vierklänge Then RadioButton22.Checked = True
        If RadioButton23.Tag = Übergabe_Vierklänge Then RadioButton23.Checked = True
        If RadioButton24.Tag = Übergabe_Vierklänge Then RadioButton24.Checked = True
        If RadioButton25.Tag = Übergabe_Vierklänge Then RadioButton25.Checked = True
        If RadioButton26.Tag = Übergabe_Vierklänge Then RadioButton26.Checked = True
        If RadioButton27.Tag = Übergabe_Vierklänge Then RadioButton27.Checked = True
        If RadioButton28.Tag = Übergabe_Vierklänge Then RadioButton28.Checked = True
        If RadioButton29.Tag = Übergabe_Vierklänge Then RadioButton29.Checked = True
        If RadioButton30.Tag = Übergabe_Vierklänge Then RadioButton30.Checked = True
        If RadioButton31.Tag = Übergabe_Vierklänge Then RadioButton31.Checked = True
        If RadioButton32.Tag = Übergabe_Vierklänge Then RadioButton32.Checked = True
        If RadioButton33.Tag = Übergabe_Vierklänge Then RadioButton33.Checked = True
        If RadioButton34.Tag = Übergabe_Vierklänge Then RadioButton34.Checked = True
        If RadioButton35.Tag = Übergabe_Vierklänge Then RadioButton35.Checked = True
        If RadioButton36.Tag = Übergabe_Vierklänge Then RadioButton36.Checked = True
        If RadioButton37.Tag = Übergabe_Vierklänge Then RadioButton37.Checked = True
        If RadioButton38.Tag = Übergabe_Vierklänge Then RadioButton38.Checked = True
        If RadioButton39.Tag = Übergabe_Vierklänge Then RadioButton39.Checked = True
        If RadioButton40.Tag = Übergabe_Vierklänge Then RadioButton40.Checked = True
        If RadioButton41.Tag = Übergabe_Vierklänge Then RadioButton41.Checked = True
        If RadioButton42.Tag = Übergabe_Vierklänge Then RadioButton42.Checked = True
        If RadioButton43.Tag = Übergabe_Vierklänge Then RadioButton43.Checked = True
        If RadioButton44.Tag = Übergabe_Vierklänge Then RadioButton44.Checked = True
        If RadioButton45.Tag = Übergabe_Vierklänge Then RadioButton45.Checked = True
        If RadioButton46.Tag = Übergabe_Vierklänge Then RadioButton46.Checked = True
        If RadioButton47.Tag = Übergabe_Vierklänge Then RadioButton47.Checked = True
        If RadioButton48.Tag = Übergabe_Vierklänge Then RadioButton48.Checked = True
        If RadioButton49.Tag = Übergabe_Vierklänge Then RadioButton49.Checked = True
        If RadioButton50.Tag = Übergabe_Vierklänge Then RadioButton50.Checked = True
        If RadioButton51.Tag = Übergabe_Vierklänge Then RadioButton51.Checked = True
        If RadioButton52.Tag = Übergabe_Vierklänge Then RadioButton52.Checked = True
        If RadioButton53.Tag = Übergabe_Vierklänge Then RadioButton53.Checked = True
        If RadioButton54.Tag = Übergabe_Vierklänge Then RadioButton54.Checked = True
        If RadioButton55.Tag = Übergabe_Vierklänge Then RadioButton55.Checked = True
        If RadioButton56.Tag = Übergabe_Vierklänge Then RadioButton56.Checked = True
        If RadioButton57.Tag = Übergabe_Vierklänge Then RadioButton57.Checked = True
        If RadioButton58.Tag = Übergabe_Vierklänge Then RadioButton58.Checked = True
        If RadioButton59.Tag = Übergabe_Vierklänge Then RadioButton59.Checked = True
        If RadioButton60.Tag = Übergabe_Vierklänge Then RadioButton60.Checked = True
        If RadioButton61.Tag = Übergabe_Vierklänge Then RadioButton61.Checked = True
        If RadioButton62.Tag = Übergabe_Vierklänge Then RadioButton62.Checked = True
        If RadioButton63.Tag = Übergabe_Vierklänge Then RadioButton63.Checked = True
        If RadioButton64.Tag = Übergabe_Vierklänge Then RadioButton64.Checked = True
        If RadioButton65.Tag = Übergabe_Vierklänge Then RadioButton65.Checked = True
        If RadioButton66.Tag = Übergabe_Vierklänge Then RadioButton66.Checked = True
        If RadioButton67.Tag = Übergabe_Vierklänge Then RadioButton67.Checked = True
        If RadioButton68.Tag = Übergabe_Vierklänge Then RadioButton68.Checked = True
        If RadioButton69.Tag = Übergabe_Vierklänge Then RadioButton69.Checked = True
        If RadioButton70.Tag = Übergabe_Vierklänge Then RadioButton70.Checked = True
        If RadioButton71.Tag = Übergabe_Vierklänge Then RadioButton71.Checked = True
        If RadioButton72.Tag = Übergabe_Vierklänge Then RadioButton72.Checked = True
        If RadioButton73.Tag = Übergabe_Vierklänge Then RadioButton73.Checked = True
        If RadioButton74.Tag = Übergabe_Vierklänge Then RadioButton74.Checked = True
        If RadioButton75.Tag = Übergabe_Vierklänge Then RadioButton75.Checked = True
        If RadioButton76.Tag = Übergabe_Vierklänge Then RadioButton76.Checked = True
        If RadioButton77.Tag = Übergabe_Vierklänge Then RadioButton77.Checked = True
        If RadioButton78.Tag = Übergabe_Vierklänge Then RadioButton78.Checked = True
        If RadioButton79.Tag = Übergabe_Vierklänge Then RadioButton79.Checked = True
        If RadioButton80.Tag = Übergabe_Vierklänge Then RadioButton80.Checked = True

        'richtiges Tab auswählen je nachdem woher gestartet wird
        Select Case Übergabe_Vierklänge
            ' Is <= 24 also catches zero and negative values, so any low value lands on the first
            ' tab; for example 24 gives index 0, while 25 already moves to index 1.
            Case Is <= 24
                TabControl1.SelectedIndex = 0

            ' Example: a value of 30 falls in 25 To 43 and selects the second tab, index 1.
            Case 25 To 43
                TabControl1.SelectedIndex = 1

            ' Example: 50 falls in this range and selects index 2.
            Case 44 To 63
                TabControl1.SelectedIndex = 2

            ' A value above 80 matches no Case, so SelectedIndex keeps the value set in the
            ' designer.
            Case 64 To 80
                TabControl1.SelectedIndex = 3

        End Select
    End Sub

    ''' <summary>
    ''' One handler serves four buttons and passes nothing about which one was clicked, so PLay_alle
    ''' must work from form state alone.
    ''' </summary>
    Private Sub cmd0_Click(sender As System.Object, e As System.EventArgs) Handles cmd0.Click, Button2.Click, Button9.Click, Button16.Click

        PLay_alle()

    End Sub

    Private Sub AuswertungToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AuswertungToolStripMenuItem.Click
        ' ShowDialog blocks input to this form until the evaluation dialog is closed.
        Vierklänge_auswerten.ShowDialog()
    End Sub

    Private Sub OptionenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OptionenToolStripMenuItem.Click
        ' Shown modally like the evaluation dialog, so the options are settled before training
        ' resumes on this form.
        Optionen_Vierklänge_trainieren.ShowDialog()
    End Sub
End Class
