Imports System.Math
Partial Public Class Vierklänge_singen_Optionen

    ''' <summary>
    ''' Copies the saved on/off state of each of the eighty exercises into its checkbox. Checkbox N
    ''' takes the Option value of the Aufgabe element at zero-based position N - 1. Positions are
    ''' counted in document order under the first Aufgaben element of the Vierklängedaten root. Only
    ''' the position decides which box an element fills, not any attribute or content of it, so
    ''' inserting, removing or reordering Aufgabe elements shifts every box after that point.
    ''' </summary>
    Private Sub Checkbox_Bestimmen_Vierklänge()

        ' The index on Elements("Aufgabe") is Visual Basic's element-at-or-default lookup. If the
        ' document has fewer Aufgabe elements than the position asked for, it yields Nothing, and
        ' the following .Element call throws a NullReferenceException instead of leaving the box
        ' unchanged. A missing Option child fails the same way at .Value. Element names are
        ' matched exactly, including letter case and the umlaut in Vierklängedaten.
        checkbox1.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(0).Element("Option").Value)
        ' CBool reads the text with the Visual Basic string conversion. "True" and "False" work in
        ' any letter case, and numeric text counts as True unless it is zero, so "1" checks the
        ' box and "0" clears it. An empty Option element or any other text throws an
        ' InvalidCastException.
        checkbox2.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(1).Element("Option").Value)
        ' Each line walks the path again from the document root instead of keeping the Aufgabe
        ' list. The indexed lookup counts from the first Aufgabe element, so position n takes n +
        ' 1 steps, and the eighty lines together take 1 + 2 + … + 80 = 3240 steps.
        checkbox3.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(2).Element("Option").Value)


        ' Nothing in this method catches an exception. A failure on any line leaves the boxes
        ' above it already set from the document and the boxes below it in whatever state they had
        ' before.
        checkbox4.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(3).Element("Option").Value)
        ' Element with a plain string name matches only elements in no namespace. If the root of
        ' the loaded file declares a default namespace, Element("Vierklängedaten") returns
        ' Nothing. The first line then already throws, and no box is set from the document.
        checkbox5.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(4).Element("Option").Value)
        ' The Load handler calls this method before it reads the round count. An exception on any
        ' line here therefore also keeps the handler from reaching the
        ' NumDurchgangszahl_Vierklänge assignment, and that control keeps its designer value.
        checkbox6.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(5).Element("Option").Value)

        ' Setting Checked raises CheckedChanged only for a box whose state actually changes. Any
        ' handler attached to that event therefore runs while the settings are loaded, one box at
        ' a time, in the order of these lines.
        checkbox7.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(6).Element("Option").Value)
        ' Daten_abspeichern writes checkboxN back to the same Aufgabe position N - 1 as the text
        ' "True" or "False". Opening and closing the dialog therefore keeps every switch, though a
        ' stored "1" or "0" comes back as "True" or "False" after the first close.
        checkbox8.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(7).Element("Option").Value)
        ' FormClosing saves each box's current state, whether or not this method reached it. A box
        ' left at its designer state by an earlier failure has that state written over its Option
        ' value when the dialog closes.
        checkbox9.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(8).Element("Option").Value)

        ' Checkbox10 reads position 9, the tenth Aufgabe element. The blank lines that group these
        ' assignments in threes carry no meaning for the code.
        checkbox10.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(9).Element("Option").Value)
        checkbox11.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(10).Element("Option").Value)
        checkbox12.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(11).Element("Option").Value)

        checkbox13.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(12).Element("Option").Value)
        ' Value returns all text inside Option joined together, including text held in nested
        ' child elements, so an Option whose only child element holds True still checks the box.
        checkbox14.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(13).Element("Option").Value)
        checkbox15.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(14).Element("Option").Value)

        ' Because each line reads the document afresh, a CheckedChanged handler that edits
        ' XDoc_Vierklänge changes what the lines after its box read, though not the boxes already
        ' set.
        checkbox16.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(15).Element("Option").Value)
        checkbox17.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(16).Element("Option").Value)
        checkbox18.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(17).Element("Option").Value)

        checkbox19.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(18).Element("Option").Value)
        checkbox20.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(19).Element("Option").Value)
        checkbox21.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(20).Element("Option").Value)

        ' Only the Option child of each Aufgabe is read here, and its Level is left alone.
        ' Resetting the levels with cmdVierklänge_Rücksetzen therefore leaves these boxes and
        ' their stored switches as they are.
        checkbox22.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(21).Element("Option").Value)
        checkbox23.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(22).Element("Option").Value)
        checkbox24.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(23).Element("Option").Value)

        checkbox25.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(24).Element("Option").Value)
        checkbox26.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(25).Element("Option").Value)
        checkbox27.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(26).Element("Option").Value)

        checkbox28.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(27).Element("Option").Value)
        ' Checkbox29 reads position 28, the twenty-ninth Aufgabe element under the first Aufgaben
        ' element. Aufgabe elements under any later Aufgaben element play no part in the count.
        checkbox29.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(28).Element("Option").Value)
        checkbox30.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(29).Element("Option").Value)

        checkbox31.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(30).Element("Option").Value)
        checkbox32.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(31).Element("Option").Value)
        ' The document is reached through Vierklänge_gemeinsame_Schritte, the same place that
        ' supplies Durchgangszahl_bestimmen_Vierklänge for the Load handler. If XDoc_Vierklänge
        ' there is Nothing, the first line throws before any box changes.
        checkbox33.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(32).Element("Option").Value)

        checkbox34.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(33).Element("Option").Value)
        checkbox35.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(34).Element("Option").Value)
        ' Element("Aufgaben") and Elements("Aufgabe") look only at direct children. An Aufgabe
        ' nested one level deeper, for example inside a grouping element, is skipped, and every
        ' later box then reads the element after the one it would otherwise get.
        checkbox36.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(35).Element("Option").Value)

        checkbox37.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(36).Element("Option").Value)
        checkbox38.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(37).Element("Option").Value)
        checkbox39.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(38).Element("Option").Value)

        checkbox40.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(39).Element("Option").Value)
        checkbox41.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(40).Element("Option").Value)
        checkbox42.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(41).Element("Option").Value)

        checkbox43.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(42).Element("Option").Value)
        checkbox44.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(43).Element("Option").Value)
        ' The count of eighty is fixed in three places that must agree: these lines, the eighty
        ' assignments in Daten_abspeichern, and the loop 0 To 79 in
        ' cmdVierklänge_Rücksetzen_Click.
        checkbox45.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(44).Element("Option").Value)

        checkbox46.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(45).Element("Option").Value)
        checkbox47.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(46).Element("Option").Value)
        checkbox48.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(47).Element("Option").Value)

        checkbox49.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(48).Element("Option").Value)
        checkbox50.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(49).Element("Option").Value)
        checkbox51.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(50).Element("Option").Value)

        checkbox52.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(51).Element("Option").Value)
        checkbox53.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(52).Element("Option").Value)
        checkbox54.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(53).Element("Option").Value)

        checkbox55.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(54).Element("Option").Value)
        ' Checkbox56 reads position 55. Each box reads the position one below its own number, so
        ' the control name alone gives the element it shows.
        checkbox56.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(55).Element("Option").Value)
        checkbox57.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(56).Element("Option").Value)

        checkbox58.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(57).Element("Option").Value)
        checkbox59.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(58).Element("Option").Value)
        checkbox60.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(59).Element("Option").Value)

        ' Checkbox61 reads position 60, the sixty-first Aufgabe element. The order of the elements
        ' in the file decides which exercise each box shows, not where the checkbox sits on the
        ' form.
        checkbox61.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(60).Element("Option").Value)
        checkbox62.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(61).Element("Option").Value)
        checkbox63.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(62).Element("Option").Value)

        checkbox64.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(63).Element("Option").Value)
        ' An Option whose text is a number is read by that number's value. "2" checks the box just
        ' as "1" does, and Daten_abspeichern later stores it as "True".
        checkbox65.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(64).Element("Option").Value)
        checkbox66.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(65).Element("Option").Value)

        checkbox67.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(66).Element("Option").Value)
        checkbox68.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(67).Element("Option").Value)
        checkbox69.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(68).Element("Option").Value)

        checkbox70.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(69).Element("Option").Value)
        checkbox71.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(70).Element("Option").Value)
        ' An exception stops the method at the failing box. Since the lines run from checkbox1
        ' upward, a failure on checkbox72's line means boxes 1 to 71 hold the document's values.
        checkbox72.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(71).Element("Option").Value)

        checkbox73.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(72).Element("Option").Value)
        checkbox74.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(73).Element("Option").Value)
        checkbox75.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(74).Element("Option").Value)


        ' These last lines need positions 75 to 79. A file with exactly 76 Aufgabe elements sets
        ' boxes 1 to 76 and then throws on checkbox77's line, which reads position 76.
        checkbox76.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(75).Element("Option").Value)
        checkbox77.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(76).Element("Option").Value)
        checkbox78.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(77).Element("Option").Value)

        ' Checkbox79 reads position 78, the seventy-ninth Aufgabe element, one short of the last
        ' position read below.
        checkbox79.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(78).Element("Option").Value)
        ' Checkbox80 reads position 79, so the document needs at least eighty Aufgabe elements for
        ' this method to finish. Checkbox40, for example, reads position 39, the fortieth Aufgabe.
        ' Any Aufgabe elements beyond the eightieth are never read here.
        checkbox80.Checked = CBool(Vierklänge_gemeinsame_Schritte.XDoc_Vierklänge.Element("Vierklängedaten").Element("Aufgaben").Elements("Aufgabe")(79).Element("Option").Value)

    End Sub

End Class
