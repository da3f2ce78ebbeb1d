''' <summary>
''' Drills scale degrees in a randomly drawn key, on a major tab and a minor tab that each have
''' their own degree buttons and pass counter. On load, the shared Geschlechtsmarker picks the tab,
''' and Übergabe_Stufen picks which degree button is checked. Checking a degree or switching tabs
''' stores a Tag in taginfo. A task button counts a pass, draws Grundton and plays the cadence for
''' mode and key; the target button plays a file numbered from Grundton and taginfo. When a cycle's
''' passes are used up, Zyklus_ende is shown and counting restarts; closing calls
''' XML_Speichern_Stufen and restores the opening mode.
''' </summary>
Public Class Trainingslager_Stufen

    ''' <summary>
    ''' Tag of the degree button checked on the tab shown, read as semitones added to the tonic.
    ''' Leitton is -1, one below the tonic.
    ''' </summary>
    Dim taginfo As Integer
    ''' <summary>
    ''' Key of the current task, 1 to 12, drawn by Grundtonbestimmen and shared by both tabs, so a
    ''' key drawn on one tab is still used by the other tab's buttons until a new task is drawn. It
    ''' is 0 until the first task, so an early cadence click asks for a file ending in __0.
    ''' </summary>
    Dim Grundton As Integer

    ''' <summary>
    ''' Passes of the current cycle, one counter per tab, -1 before the first pass; the task button
    ''' raises it before comparing it with DurchgangszahlTraining_Stufen.
    ''' </summary>
    Dim DurchgangszahlDur As Integer
    Dim DurchgangszahlMoll As Integer
    ''' <summary>
    ''' The mode of Stufen singen when this window opened; it is given back on close.
    ''' </summary>
    Dim Geschlechtsmarker_beim_Öffnen As String

    Private Sub Play_Kadenz()
        ' Mode and key form the name, e.g. "Moll" and 7 give Moll__7.mp3, and assigning URL hands
        ' that file to the player control.
        AxWindowsMediaPlayer1.URL = Geschlechtsmarker & "__" & Grundton & ".mp3"
    End Sub

    Private Sub Grundtonbestimmen()
        ' Rnd() lies in [0, 1), so Int(Rnd() * 12) is 0 to 11, each as often, and the key is 1 to
        ' 12. For example, 0.95 * 12 = 11.4 gives 11 and the key 12.
        Grundton = Int(Rnd() * 12) + 1
    End Sub

    Private Sub Radd1_CheckedChanged(sender As Object, e As EventArgs) Handles Radd1.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        ' CheckedChanged fires for the button being cleared as well as the one being checked, so
        ' only the checked one writes its Tag; CInt turns the Tag into the semitone offset.
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub RadD2_CheckedChanged(sender As Object, e As EventArgs) Handles RadD2.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub RadD2ha_CheckedChanged(sender As Object, e As EventArgs) Handles RadD2ha.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub RadD3_CheckedChanged(sender As Object, e As EventArgs) Handles RadD3.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub RadD4_CheckedChanged(sender As Object, e As EventArgs) Handles RadD4.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub RadD4ha_CheckedChanged(sender As Object, e As EventArgs) Handles RadD4ha.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub RadD5_CheckedChanged(sender As Object, e As EventArgs) Handles RadD5.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub RadD6_CheckedChanged(sender As Object, e As EventArgs) Handles RadD6.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub RadD7ta_CheckedChanged(sender As Object, e As EventArgs) Handles RadD7ta.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub RadD7_CheckedChanged(sender As Object, e As EventArgs) Handles RadD7.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub cmdKadenzspielen_Click(sender As Object, e As EventArgs) Handles cmdKadenzDur.Click
        ' Overwrites the shared mode so Play_Kadenz picks the major file; FormClosing puts the
        ' opening mode back.
        Geschlechtsmarker = "Dur"
        Play_Kadenz()
    End Sub

    Private Sub CmdAufgabe_Click(sender As Object, e As EventArgs) Handles CmdAufgabeDur.Click
        DurchgangszahlDur = DurchgangszahlDur + 1

        ' With a limit of 10, clicks raise the counter from -1 to 0 through 9, and each of these
        ' ten draws and plays a key; the eleventh click reaches 10, shows Zyklus_ende modally and
        ' sets the counter to -1 without a new key, so the next click starts a fresh cycle at 0.
        If DurchgangszahlDur >= DurchgangszahlTraining_Stufen Then
            Zyklus_ende.ShowDialog()
            DurchgangszahlDur = -1
        Else
            Grundtonbestimmen()
            Geschlechtsmarker = "Dur"
            Play_Kadenz()
        End If
    End Sub

    Private Sub cmdZielton_Click(sender As Object, e As EventArgs) Handles cmdZieltonDur.Click
        ' & binds looser than +, so the sum is formed first and then joined with .mp3: Grundton 5
        ' and taginfo 7 give 23.mp3, and Grundton 1 with the Leitton -1 gives 11.mp3.
        AxWindowsMediaPlayer1.URL = Grundton + 11 + taginfo & ".mp3"
    End Sub

    Private Sub cmdEnde_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Trainingslager_Stufen_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' FormClosing runs for every way of closing, the window's close box included, so this call
        ' and the restore of the shared mode do not depend on the Ende buttons.
        XML_Speichern_Stufen()
        Geschlechtsmarker = Geschlechtsmarker_beim_Öffnen
    End Sub

    Private Sub Trainingslager_Stufen_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A leading & makes the next character the access key, so Alt+1 and Alt+2 trigger the
        ' buttons; vbCrLf splits each caption over two lines.
        cmdTonartMoll.Text = "&1" & vbCrLf & "Tonart"
        cmdZieltonMoll.Text = "&2" & vbCrLf & "Stufe"
        cmdNeueTonartMoll.Text = "Auf-" & vbCrLf & "&gabe"
        cmdKadenzDur.Text = "&1" & vbCrLf & "Tonart"
        cmdZieltonDur.Text = "&2" & vbCrLf & "Stufe"
        CmdAufgabeDur.Text = "&Neue" & vbCrLf & "Tonart"
        DurchgangszahlTraining_bestimmen_Stufen()
        ' Both counters start at -1 so that the first task click brings them to 0.
        DurchgangszahlDur = -1
        DurchgangszahlMoll = -1
        Geschlechtsmarker_beim_Öffnen = Geschlechtsmarker
        ' Setting SelectedIndex to 1 raises SelectedIndexChanged, which reads the minor tab's
        ' checked button; the checks below run afterwards, so their CheckedChanged sets taginfo
        ' last.
        If Geschlechtsmarker = "Dur" Then
            TabControl1.SelectedIndex = 0
        Else
            TabControl1.SelectedIndex = 1
        End If
        ' Tag is an Object, so = is compared late-bound against Übergabe_Stufen; checking the
        ' matching button raises its CheckedChanged, which stores the Tag in taginfo. If no Tag
        ' matches, the buttons keep the state they already have.
        If Radd1.Tag = Übergabe_Stufen And Geschlechtsmarker = "Dur" Then
            Radd1.Checked = True
        End If
        If RadD2.Tag = Übergabe_Stufen And Geschlechtsmarker = "Dur" Then
            RadD2.Checked = True
        End If
        If RadD2ha.Tag = Übergabe_Stufen And Geschlechtsmarker = "Dur" Then
            RadD2ha.Checked = True
        End If
        If RadD3.Tag = Übergabe_Stufen And Geschlechtsmarker = "Dur" Then
            RadD3.Checked = True
        End If
        If RadD4.Tag = Übergabe_Stufen And Geschlechtsmarker = "Dur" Then
            RadD4.Checked = True
        End If
        If RadD4ha.Tag = Übergabe_Stufen And Geschlechtsmarker = "Dur" Then
            RadD4ha.Checked = True
        End If
        If RadD5.Tag = Übergabe_Stufen And Geschlechtsmarker = "Dur" Then
            RadD5.Checked = True
        End If
        If RadD6.Tag = Übergabe_Stufen And Geschlechtsmarker = "Dur" Then
            RadD6.Checked = True
        End If
        If RadD7ta.Tag = Übergabe_Stufen And Geschlechtsmarker = "Dur" Then
            RadD7ta.Checked = True
        End If
        If RadD7.Tag = Übergabe_Stufen And Geschlechtsmarker = "Dur" Then
            RadD7.Checked = True
        End If
        ' Minor buttons are matched the same way, but only when the mode is "Moll".
        If Radm1.Tag = Übergabe_Stufen And Geschlechtsmarker = "Moll" Then
            Radm1.Checked = True
        End If
        If Radm2.Tag = Übergabe_Stufen And Geschlechtsmarker = "Moll" Then
            Radm2.Checked = True
        End If
        If Radm3.Tag = Übergabe_Stufen And Geschlechtsmarker = "Moll" Then
            Radm3.Checked = True
        End If
        If Radm4.Tag = Übergabe_Stufen And Geschlechtsmarker = "Moll" Then
            Radm4.Checked = True
        End If
        If Radm4ha.Tag = Übergabe_Stufen And Geschlechtsmarker = "Moll" Then
            Radm4ha.Checked = True
        End If
        If Radm5.Tag = Übergabe_Stufen And Geschlechtsmarker = "Moll" Then
            Radm5.Checked = True
        End If
        If Radm6.Tag = Übergabe_Stufen And Geschlechtsmarker = "Moll" Then
            Radm6.Checked = True
        End If
        If Radm6ha.Tag = Übergabe_Stufen And Geschlechtsmarker = "Moll" Then
            Radm6ha.Checked = True
        End If
        If Radm7.Tag = Übergabe_Stufen And Geschlechtsmarker = "Moll" Then
            Radm7.Checked = True
        End If
        If Radm7ha.Tag = Übergabe_Stufen And Geschlechtsmarker = "Moll" Then
            Radm7ha.Checked = True
        End If
    End Sub

    Private Sub cmdNeueTonartMoll_Click(sender As Object, e As EventArgs) Handles cmdNeueTonartMoll.Click
        DurchgangszahlMoll = DurchgangszahlMoll + 1

        ' Same cycle rule as the major tab, but with its own counter, so passes on one tab do not
        ' count toward the other.
        If DurchgangszahlMoll >= DurchgangszahlTraining_Stufen Then
            Zyklus_ende.ShowDialog()
            DurchgangszahlMoll = -1
        Else
            Grundtonbestimmen()
            Geschlechtsmarker = "Moll"
            Play_Kadenz()
        End If
    End Sub

    ''' <summary>
    ''' The sum is formed before .mp3 is joined on, as on the major tab.
    ''' </summary>
    Private Sub cmdZieltonMoll_Click(sender As Object, e As EventArgs) Handles cmdZieltonMoll.Click
        ' Same file rule as the major tab.
        AxWindowsMediaPlayer1.URL = Grundton + 11 + taginfo & ".mp3"
    End Sub

    Private Sub cmdEndeMoll_Click(sender As Object, e As EventArgs) Handles cmdEndeMoll.Click
        ' Resets the prompt on Stufensingen2 before closing; FormClosing then runs as it does for
        ' any close.
        Stufensingen2.lblAufgabe.Text = "Drücke G wenn Du Aufgaben in Dur gestellt haben willst," & vbCrLf & "M wenn Aufgaben in Moll."
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same as the major buttons: only the button that becomes checked writes its Tag into taginfo.
    ''' </summary>
    Private Sub Radm1_CheckedChanged(sender As Object, e As EventArgs) Handles Radm1.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub Radm2_CheckedChanged(sender As Object, e As EventArgs) Handles Radm2.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub Radm3_CheckedChanged(sender As Object, e As EventArgs) Handles Radm3.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub Radm4_CheckedChanged(sender As Object, e As EventArgs) Handles Radm4.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub Radm4ha_CheckedChanged(sender As Object, e As EventArgs) Handles Radm4ha.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub Radm5_CheckedChanged(sender As Object, e As EventArgs) Handles Radm5.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub Radm6_CheckedChanged(sender As Object, e As EventArgs) Handles Radm6.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub Radm6ha_CheckedChanged(sender As Object, e As EventArgs) Handles Radm6ha.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub Radm7_CheckedChanged(sender As Object, e As EventArgs) Handles Radm7.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub Radm7ha_CheckedChanged(sender As Object, e As EventArgs) Handles Radm7ha.CheckedChanged
        Dim radio As RadioButton = DirectCast(sender, RadioButton)
        If radio.Checked Then
            taginfo = CInt(radio.Tag)
        End If
    End Sub

    Private Sub OptionenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionenToolStripMenuItem.Click
        ' ShowDialog is modal, so this form waits until the options window closes.
        Optionen_Stufen_Trainieren.ShowDialog()
    End Sub

    Private Sub cmdEndeDur_Click(sender As Object, e As EventArgs) Handles cmdEndeDur.Click
        Stufensingen2.lblAufgabe.Text = "Drücke G wenn Du Aufgaben in Dur gestellt haben willst," & vbCrLf & "M wenn Aufgaben in Moll."
        Me.Close()
    End Sub

    Private Sub AuswertungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AuswertungToolStripMenuItem.Click
        Höre_Stufen_auswerten.ShowDialog()
    End Sub

    Private Sub cmdTonartMoll_Click(sender As Object, e As EventArgs) Handles cmdTonartMoll.Click
        ' Replays the current key's cadence in minor without drawing a new key or counting a pass.
        Geschlechtsmarker = "Moll"
        Play_Kadenz()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Each tab keeps its own checked degree, so taginfo follows the tab that is shown.
        taginfo = CInt(TabControl1.SelectedTab.Controls.OfType(Of RadioButton)().First(Function(r) r.Checked).Tag)
    End Sub
End Class
