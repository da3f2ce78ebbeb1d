' Writes the option form's current control states back into the shared XML document
' XDoc_Vierklänge and then hands that document to XML_Speichern_Vierklänge. Each of the eighty
' checkboxes is tied by position to one Aufgabe element under Vierklängedaten/Aufgaben. A single
' numeric control supplies the Durchgang value under the first durchgangszahl element. The
' document is changed in memory first and handed over only at the end, so that call sees every
' value written in this pass together.
Partial Public Class Vierklänge_singen_Optionen

    ''' <summary>
    ''' Takes no arguments and returns nothing; its whole effect is on XDoc_Vierklänge and whatever
    ''' XML_Speichern_Vierklänge does with it. Every assignment overwrites the existing Option text,
    ''' whatever it held before, so calling this twice in a row with unchanged controls writes the
    ''' same content again.
    ''' </summary>
    Private Sub Daten_abspeichern()
        ' The mapping is purely positional: checkboxN writes into the Aufgabe at zero-based index
        ' N-1 in document order, so checkbox1 goes to index 0 and checkbox80 goes to index 79.
        ' Inserting, removing or reordering Aufgabe elements in the XML shifts which task each
        ' checkbox controls. The Boolean Checked value is turned into text by the language's
        ' string conversion, so the stored value is "True" or "False".
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(0).<Option>.Value = checkbox1.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(1).<Option>.Value = checkbox2.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(2).<Option>.Value = checkbox3.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(3).<Option>.Value = checkbox4.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(4).<Option>.Value = checkbox5.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(5).<Option>.Value = checkbox6.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(6).<Option>.Value = checkbox7.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(7).<Option>.Value = checkbox8.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(8).<Option>.Value = checkbox9.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(9).<Option>.Value = checkbox10.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(10).<Option>.Value = checkbox11.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(11).<Option>.Value = checkbox12.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(12).<Option>.Value = checkbox13.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(13).<Option>.Value = checkbox14.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(14).<Option>.Value = checkbox15.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(15).<Option>.Value = checkbox16.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(16).<Option>.Value = checkbox17.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(17).<Option>.Value = checkbox18.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(18).<Option>.Value = checkbox19.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(19).<Option>.Value = checkbox20.Checked
        ' The same pattern continues without gaps. Adding a task means adding a checkbox control,
        ' a matching Aufgabe element and one more line here whose index is exactly one below the
        ' checkbox number.
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(20).<Option>.Value = checkbox21.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(21).<Option>.Value = checkbox22.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(22).<Option>.Value = checkbox23.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(23).<Option>.Value = checkbox24.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(24).<Option>.Value = checkbox25.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(25).<Option>.Value = checkbox26.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(26).<Option>.Value = checkbox27.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(27).<Option>.Value = checkbox28.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(28).<Option>.Value = checkbox29.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(29).<Option>.Value = checkbox30.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(30).<Option>.Value = checkbox31.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(31).<Option>.Value = checkbox32.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(32).<Option>.Value = checkbox33.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(33).<Option>.Value = checkbox34.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(34).<Option>.Value = checkbox35.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(35).<Option>.Value = checkbox36.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(36).<Option>.Value = checkbox37.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(37).<Option>.Value = checkbox38.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(38).<Option>.Value = checkbox39.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(39).<Option>.Value = checkbox40.Checked
        ' Only Aufgabe elements at indexes 0 through 79 are touched. Any further Aufgabe elements
        ' in the document keep whatever Option value they already had.
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(40).<Option>.Value = checkbox41.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(41).<Option>.Value = checkbox42.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(42).<Option>.Value = checkbox43.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(43).<Option>.Value = checkbox44.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(44).<Option>.Value = checkbox45.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(45).<Option>.Value = checkbox46.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(46).<Option>.Value = checkbox47.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(47).<Option>.Value = checkbox48.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(48).<Option>.Value = checkbox49.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(49).<Option>.Value = checkbox50.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(50).<Option>.Value = checkbox51.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(51).<Option>.Value = checkbox52.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(52).<Option>.Value = checkbox53.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(53).<Option>.Value = checkbox54.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(54).<Option>.Value = checkbox55.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(55).<Option>.Value = checkbox56.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(56).<Option>.Value = checkbox57.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(57).<Option>.Value = checkbox58.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(58).<Option>.Value = checkbox59.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(59).<Option>.Value = checkbox60.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(60).<Option>.Value = checkbox61.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(61).<Option>.Value = checkbox62.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(62).<Option>.Value = checkbox63.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(63).<Option>.Value = checkbox64.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(64).<Option>.Value = checkbox65.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(65).<Option>.Value = checkbox66.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(66).<Option>.Value = checkbox67.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(67).<Option>.Value = checkbox68.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(68).<Option>.Value = checkbox69.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(69).<Option>.Value = checkbox70.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(70).<Option>.Value = checkbox71.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(71).<Option>.Value = checkbox72.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(72).<Option>.Value = checkbox73.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(73).<Option>.Value = checkbox74.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(74).<Option>.Value = checkbox75.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(75).<Option>.Value = checkbox76.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(76).<Option>.Value = checkbox77.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(77).<Option>.Value = checkbox78.Checked
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(78).<Option>.Value = checkbox79.Checked
        ' This is the last checkbox assignment, and index 79 is the highest Aufgabe position
        ' written, matching the eighty checkboxes one to one.
        XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(79).<Option>.Value = checkbox80.Checked
        ' Only the first durchgangszahl element is addressed, through index 0, and its Durchgang
        ' child receives the numeric control's value converted to text. It is written after the
        ' task options and before the save call, so the saved document includes it.
        XDoc_Vierklänge.<Vierklängedaten>.<durchgangszahl>(0).<Durchgang>.Value = NumDurchgangszahl_Vierklänge.Value
        ' Called last, after all assignments are done, so the document it receives holds the full
        ' set of control values from this call. Moving it earlier would pass on a partly updated
        ' document, while the remaining values stayed only in memory.
        XML_Speichern_Vierklänge()
    End Sub

End Class
