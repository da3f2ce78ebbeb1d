' Options form that keeps twenty task checkboxes and a pass count in sync with the shared XML
' document XDoc_Dreiklänge. On load, Durchgangszahl_bestimmen_Dreiklänge runs first, then each
' checkbox is filled from the Option value of its Aufgabe element, and the numeric control takes
' Durchgangszahl_Dreiklänge. On close, the same checkboxes and the numeric value are written back
' to the document, and XML_Speichern_Dreiklänge saves it. A reset button sets the Level of all
' twenty tasks to 6 and saves the document.
Partial Public Class Dreiklänge_singen_Optionen

    ''' <summary>
    ''' Any way of closing the form, whether by the save button or by the window's close box, writes
    ''' and saves the settings, so there is no path that discards edits.
    ''' </summary>
    Private Sub Dreiklänge_singen_Optionen_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Daten_abspeichern()
    End Sub

    Private Sub Dreiklänge_singen_Optionen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs before Durchgangszahl_Dreiklänge is read into the numeric control in the last step
        ' of this handler.
        Durchgangszahl_bestimmen_Dreiklänge()
        Checkbox_Bestimmen_Dreiklänge()
        NumDurchgangszahl_Dreiklänge.Value = Durchgangszahl_Dreiklänge
    End Sub

    ''' <summary>
    ''' Maps checkboxes to Aufgabe elements by position: indexes 0 to 9 hold the "auf" variants and
    ''' 10 to 19 the "ab" variants. Each group follows the order Dur, Moll, ver for GS, then über,
    ''' then Dur, Moll, ver for 1UK, then Dur, Moll, ver for 2UK. Each Option string is converted
    ''' implicitly to Boolean, so it must hold text that converts, such as "True" or "False".
    ''' </summary>
    Private Sub Checkbox_Bestimmen_Dreiklänge()

        Checkbox_Dur_GS_auf.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(0).<Option>.Value
        Checkbox_Moll_GS_auf.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(1).<Option>.Value
        Checkbox_ver_GS_auf.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(2).<Option>.Value
        Checkbox_über_Auf.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(3).<Option>.Value
        Checkbox_Dur_1UK_auf.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(4).<Option>.Value
        Checkbox_Moll_1UK_auf.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(5).<Option>.Value
        Checkbox_ver_1UK_auf.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(6).<Option>.Value
        Checkbox_Dur_2UK_auf.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(7).<Option>.Value
        Checkbox_Moll_2UK_auf.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(8).<Option>.Value
        Checkbox_ver_2UK_auf.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(9).<Option>.Value
        Checkbox_Dur_GS_ab.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(10).<Option>.Value
        Checkbox_Moll_GS_ab.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(11).<Option>.Value
        Checkbox_ver_GS_ab.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(12).<Option>.Value
        Checkbox_über_ab.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(13).<Option>.Value
        Checkbox_Dur_1UK_ab.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(14).<Option>.Value
        Checkbox_Moll_1UK_ab.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(15).<Option>.Value
        Checkbox_ver_1UK_ab.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(16).<Option>.Value
        Checkbox_Dur_2UK_ab.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(17).<Option>.Value
        Checkbox_Moll_2UK_ab.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(18).<Option>.Value
        Checkbox_ver_2UK_ab.Checked = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(19).<Option>.Value

    End Sub
    ''' <summary>
    ''' Uses the same index mapping as Checkbox_Bestimmen_Dreiklänge, so a change to one list must
    ''' be made in the other as well. Each Boolean is stored in its string form.
    ''' </summary>
    Private Sub Daten_abspeichern()

        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(0).<Option>.Value = Checkbox_Dur_GS_auf.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(1).<Option>.Value = Checkbox_Moll_GS_auf.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(2).<Option>.Value = Checkbox_ver_GS_auf.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(3).<Option>.Value = Checkbox_über_Auf.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(4).<Option>.Value = Checkbox_Dur_1UK_auf.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(5).<Option>.Value = Checkbox_Moll_1UK_auf.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(6).<Option>.Value = Checkbox_ver_1UK_auf.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(7).<Option>.Value = Checkbox_Dur_2UK_auf.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(8).<Option>.Value = Checkbox_Moll_2UK_auf.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(9).<Option>.Value = Checkbox_ver_2UK_auf.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(10).<Option>.Value = Checkbox_Dur_GS_ab.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(11).<Option>.Value = Checkbox_Moll_GS_ab.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(12).<Option>.Value = Checkbox_ver_GS_ab.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(13).<Option>.Value = Checkbox_über_ab.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(14).<Option>.Value = Checkbox_Dur_1UK_ab.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(15).<Option>.Value = Checkbox_Moll_1UK_ab.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(16).<Option>.Value = Checkbox_ver_1UK_ab.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(17).<Option>.Value = Checkbox_Dur_2UK_ab.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(18).<Option>.Value = Checkbox_Moll_2UK_ab.Checked
        XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(19).<Option>.Value = Checkbox_ver_2UK_ab.Checked

        ' The numeric control's value is written as text to Durchgang under the first
        ' durchgangszahl element, and the document is then saved.
        XDoc_Dreiklänge.<Dreiklangdaten>.<durchgangszahl>(0).<Durchgang>.Value = NumDurchgangszahl_Dreiklänge.Value
        XML_Speichern_Dreiklänge()
    End Sub

    ''' <summary>
    ''' Changes only the Level of each task, never its Option flag. Index x runs from 0 through 19,
    ''' covering the same twenty Aufgabe elements that the checkboxes use.
    ''' </summary>
    Private Sub cmdDreiklänge_Rücksetzen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDreiklänge_Rücksetzen.Click

        For x = 0 To 19 Step 1
            XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(x).<Level>.Value = 6
            ' Sits inside the loop, so the document is saved twenty times, once after each Level
            ' is written.
            XML_Speichern_Dreiklänge()
        Next
    End Sub

    ''' <summary>
    ''' Closing raises FormClosed, and that handler does the saving.
    ''' </summary>
    Private Sub cmdOptspeichern_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOptspeichern.Click
        Me.Close()
    End Sub

    Private Sub lblRücksetzen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblRücksetzen.Click

    End Sub
End Class
