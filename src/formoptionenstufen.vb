''' <summary>
''' A settings form for two fixed sets of ten tasks, Dur and Moll, kept in the shared XML document
''' XDoc_Stufen. On load, two shared reading routines run first, then each task's Option value fills
''' its checkbox and the pass count fills the numeric field. Saving copies those controls back into
''' the same elements and writes the document through XML_Speichern_Stufen. Button1 sets the Level
''' of all twenty tasks to 6. Each checkbox is tied to a task by its position in the list, so that
''' order must match between loading and saving.
''' </summary>
Public Class formoptionenstufen

    Private Sub formoptionenstufen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Both reading routines run before any checkbox reads XDoc_Stufen, so the Aufgabe elements
        ' are read after whatever these calls do.
        gemeinsameaufgaben_Stufen.Duraufgaben_auslesen()
        gemeinsameaufgaben_Stufen.Mollaufgaben_auslesen()

        ' Each string value is converted to Boolean by Visual Basic's implicit conversion, so
        ' "True" and "False" load as expected. The position decides the checkbox: index 2 goes to
        ' CheckBoxd2ha, not CheckBoxd3.
        CheckBoxd1.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(0).<Option>.Value
        CheckBoxd2.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(1).<Option>.Value
        CheckBoxd2ha.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(2).<Option>.Value
        CheckBoxd3.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(3).<Option>.Value
        CheckBoxd4.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(4).<Option>.Value
        CheckBoxd4ha.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(5).<Option>.Value
        CheckBoxd5.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(6).<Option>.Value
        CheckBoxd6.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(7).<Option>.Value
        CheckBoxd7ta.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(8).<Option>.Value
        CheckBoxd7.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(9).<Option>.Value

        ' The Moll list uses its own order. For example, index 4 is CheckBoxm4ha and index 7 is
        ' CheckBoxm6ha. Saving must keep these same indices.
        CheckBoxm1.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(0).<Option>.Value
        CheckBoxm2.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(1).<Option>.Value
        CheckBoxm3.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(2).<Option>.Value
        CheckBoxm4.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(3).<Option>.Value
        CheckBoxm4ha.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(4).<Option>.Value
        CheckBoxm5.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(5).<Option>.Value
        CheckBoxm6.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(6).<Option>.Value
        CheckBoxm6ha.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(7).<Option>.Value
        CheckBoxm7.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(8).<Option>.Value
        CheckBoxm7ha.Checked = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(9).<Option>.Value


        ' This runs before Durchgangszahl_Stufen is read on the next line. CInt then rounds that
        ' value to an Integer for the numeric field.
        gemeinsameaufgaben_Stufen.Durchgangszahl_bestimmen_Stufen()

        NumDurchgangszahl_Stufen.Value = CInt(Durchgangszahl_Stufen)

    End Sub

    Private Sub cmdOptspeichern_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOptspeichern.Click

        ' CStr of a Boolean gives "True" or "False", the same strings the load handler converts
        ' back. The indices mirror the load handler one to one.
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(0).<Option>.Value = CStr(CheckBoxd1.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(1).<Option>.Value = CStr(CheckBoxd2.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(2).<Option>.Value = CStr(CheckBoxd2ha.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(3).<Option>.Value = CStr(CheckBoxd3.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(4).<Option>.Value = CStr(CheckBoxd4.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(5).<Option>.Value = CStr(CheckBoxd4ha.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(6).<Option>.Value = CStr(CheckBoxd5.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(7).<Option>.Value = CStr(CheckBoxd6.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(8).<Option>.Value = CStr(CheckBoxd7ta.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(9).<Option>.Value = CStr(CheckBoxd7.Checked)

        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(0).<Option>.Value = CStr(CheckBoxm1.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(1).<Option>.Value = CStr(CheckBoxm2.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(2).<Option>.Value = CStr(CheckBoxm3.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(3).<Option>.Value = CStr(CheckBoxm4.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(4).<Option>.Value = CStr(CheckBoxm4ha.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(5).<Option>.Value = CStr(CheckBoxm5.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(6).<Option>.Value = CStr(CheckBoxm6.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(7).<Option>.Value = CStr(CheckBoxm6ha.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(8).<Option>.Value = CStr(CheckBoxm7.Checked)
        XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(9).<Option>.Value = CStr(CheckBoxm7ha.Checked)

        ' The numeric field's Decimal value is stored as text in the first durchgangszahl element,
        ' so 5 is saved as "5".
        XDoc_Stufen.<Intervalldaten>.<durchgangszahl>(0).<Durchgang>.Value = NumDurchgangszahl_Stufen.Value

        ' Changes to XDoc_Stufen above are only in memory until this call writes the document.
        XML_Speichern_Stufen()

    End Sub

    ''' <summary>
    ''' Only the Level elements change here. The Option values and the checkboxes on the form stay
    ''' as they are.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' x is a shared counter not declared in this class, so it is reset first. The loop covers
        ' indices 0 to 9, ten passes in all, and each pass updates one Dur task and one Moll task.
        x = 0

        Do

            ' The integer 6 is stored as the text "6".
            XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(x).<Level>.Value = 6
            XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(x).<Level>.Value = 6

            ' The document is written on every pass, so after the loop the file holds all twenty
            ' updated Level values.
            XML_Speichern_Stufen()
            x += 1

        Loop Until x = 10

    End Sub

End Class
