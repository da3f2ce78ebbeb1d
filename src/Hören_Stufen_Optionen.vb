''' <summary>
''' Keeps a set of checkboxes and a pass counter in step with the shared XDoc_Stufenhoeren document.
''' On load, Duraufgaben_Stufenhören_auslesen and Mollaufgaben_Stufenhören_auslesen run first. Each
''' checkbox then takes the Option value of the Dur or Moll Aufgabe at a fixed position, and the
''' counter takes the value from Durchgangszahl_bestimmen_Stufenhoeren. Saving writes the same
''' positions back and persists the document through XML_Speichern_Stufenhoeren. Button1 sets the
''' Level of the first ten Dur and ten Moll Aufgabe entries to 6.
''' </summary>
Public Class Hören_Stufen_Optionen
    Private Sub Hören_Stufen_Optionen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Duraufgaben_Stufenhören_auslesen()
        Mollaufgaben_Stufenhören_auslesen()

        ' Checkboxes are bound by position, not by name: Dur indices 0 to 9 map to d1, d2, d2ha,
        ' d3, d4, d4ha, d5, d6, d7ta, d7. The element order in the document must therefore match
        ' this list and the save handler. Visual Basic converts the Option text to Boolean and
        ' accepts "True" or "False" in any case; any other text raises InvalidCastException.
        CheckBoxd1.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(0).<Option>.Value
        CheckBoxd2.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(1).<Option>.Value
        CheckBoxd2ha.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(2).<Option>.Value
        CheckBoxd3.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(3).<Option>.Value
        CheckBoxd4.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(4).<Option>.Value
        CheckBoxd4ha.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(5).<Option>.Value
        CheckBoxd5.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(6).<Option>.Value
        CheckBoxd6.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(7).<Option>.Value
        CheckBoxd7ta.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(8).<Option>.Value
        CheckBoxd7.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(9).<Option>.Value

        ' The Moll layout differs from Dur: index 2 is m3, and the ha entries sit at 4, 7 and 9.
        ' Asking for an index past the last Aufgabe element throws, so each list needs at least
        ' ten entries.
        CheckBoxm1.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(0).<Option>.Value
        CheckBoxm2.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(1).<Option>.Value
        CheckBoxm3.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(2).<Option>.Value
        CheckBoxm4.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(3).<Option>.Value
        CheckBoxm4ha.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(4).<Option>.Value
        CheckBoxm5.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(5).<Option>.Value
        CheckBoxm6.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(6).<Option>.Value
        CheckBoxm6ha.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(7).<Option>.Value
        CheckBoxm7.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(8).<Option>.Value
        CheckBoxm7ha.Checked = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(9).<Option>.Value

        ' The helper runs before the next line reads Durchgangszahl_Stufenhoeren into the control.
        ' Assigning a value outside the control's Minimum to Maximum range throws
        ' ArgumentOutOfRangeException.
        Durchgangszahl_bestimmen_Stufenhoeren()
        NumDurchgangszahl_Stufenhoeren.Value = Durchgangszahl_Stufenhoeren
    End Sub

    Private Sub cmdOptspeichern_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOptspeichern.Click
        ' Writes the checkboxes back in exactly the order used on load, so a checkbox moved in one
        ' handler must be moved in the other. Each Boolean is stored as the text "True" or
        ' "False", which the load handler reads back unchanged.
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(0).<Option>.Value = CheckBoxd1.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(1).<Option>.Value = CheckBoxd2.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(2).<Option>.Value = CheckBoxd2ha.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(3).<Option>.Value = CheckBoxd3.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(4).<Option>.Value = CheckBoxd4.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(5).<Option>.Value = CheckBoxd4ha.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(6).<Option>.Value = CheckBoxd5.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(7).<Option>.Value = CheckBoxd6.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(8).<Option>.Value = CheckBoxd7ta.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(9).<Option>.Value = CheckBoxd7.Checked

        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(0).<Option>.Value = CheckBoxm1.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(1).<Option>.Value = CheckBoxm2.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(2).<Option>.Value = CheckBoxm3.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(3).<Option>.Value = CheckBoxm4.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(4).<Option>.Value = CheckBoxm4ha.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(5).<Option>.Value = CheckBoxm5.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(6).<Option>.Value = CheckBoxm6.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(7).<Option>.Value = CheckBoxm6ha.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(8).<Option>.Value = CheckBoxm7.Checked
        XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(9).<Option>.Value = CheckBoxm7ha.Checked

        ' Only the first durchgangszahl element receives the pass count; the control's Decimal is
        ' stored as its text, so 12 becomes "12".
        XDoc_Stufenhoeren.<Intervalldaten>.<durchgangszahl>(0).<Durchgang>.Value = NumDurchgangszahl_Stufenhoeren.Value

        ' Until this call the edits exist only in the in-memory document; closing the form before
        ' it keeps nothing.
        XML_Speichern_Stufenhoeren()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        For x = 0 To 9
            ' Each pass sets Level 6 on the Dur and the Moll Aufgabe at index x, so after the loop
            ' indices 0 to 9 of both lists hold the text "6".
            XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(x).<Level>.Value = 6
            XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(x).<Level>.Value = 6
            XML_Speichern_Stufenhoeren()
        Next
    End Sub
End Class
