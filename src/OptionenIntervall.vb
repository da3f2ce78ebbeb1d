' Options form for the interval tasks, working on the shared XML document XDoc1, whose
' Intervalldaten/Aufgaben element holds 24 Aufgabe entries read by position. On load it prepares
' the pass count and copies each entry's Option value into one of 24 checkboxes: the first twelve
' are the _auf boxes and the last twelve the _ab boxes, in document order. The save button writes
' the checkbox states and the pass count back into those same elements and then calls
' XML_Speichern. The reset button sets every entry's Level to 6, and Aufgabenauslesen copies
' Level, Option, Distanz and Text of all entries into the Single arrays.
Imports System.Xml
Imports System.Xml.Linq

Public Class OptionenIntervall

#Region "Variablen"
    'zur Rücksetzung der Schwierigkeiten
    Public Ton(1), Oktave(1) As Integer
    Private Oktavtief, Oktavhoch, Tiefton, Hochton, Spanne As Integer
    ''' <summary>
    ''' Declared with upper bound 23, so each array has 24 slots, indexed 0 to 23, one per Aufgabe
    ''' entry in document order.
    ''' </summary>
    Public Level(23), Textaufgabe(23), Optionen(23), Distanz(23) As Single    'Level und Textaufgabe für Intervalle
#End Region

#Region "Sub Aufgabenauslesen"
    ''' <summary>
    ''' Fills Level, Optionen, Distanz and Textaufgabe at the same index as the entry's position. It
    ''' needs at least 24 Aufgabe elements, because ElementAt throws once x passes the last one.
    ''' </summary>
    Private Sub Aufgabenauslesen()

        'XML auslesen
        x = 0
        Do
            ' Value on the query result gives the text of the first matching child element, and
            ' CType turns that text into a Single.
            Level(x) = CType((From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(x).Elements("Level") Select el).Value, Single)
            Optionen(x) = CType((From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(x).Elements("Option") Select el).Value, Single)
            Distanz(x) = CType((From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(x).Elements("Distanz") Select el).Value, Single)
            ' Text is also converted to Single, so the conversion succeeds only if that element
            ' holds numeric text.
            Textaufgabe(x) = CType((From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(x).Elements("Text") Select el).Value, Single)
            x += 1

        Loop Until x > 23
    End Sub

#End Region

#Region "Sub Optionenintervall_Load"

    ''' <summary>
    ''' Durchgangszahl is read only after Durchgangszahl_bestimmen has run, so the spinner shows
    ''' whatever value that call leaves. The checkboxes are filled from XDoc1 as it stands when the
    ''' form opens.
    ''' </summary>
    Private Sub OptionenIntervall_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Durchgangszahl_bestimmen()
        Checkboxenbestimmen()
        NumDurchgangszahl.Value = Durchgangszahl
    End Sub

#End Region

#Region "Sub Checkboxenbestimmen - übernimmt die Einstellungen aus dem Programm"
    ''' <summary>
    ''' Checkbox n is bound to the Aufgabe entry at position n, and cmdOptspeichern_Click relies on
    ''' the same order when writing back. Changing the order in one place without the other swaps
    ''' settings between intervals.
    ''' </summary>
    Private Sub Checkboxenbestimmen()
        ' The Option text is converted to Boolean implicitly, so it must be text VB can convert,
        ' such as "True" or "False" as written by cmdOptspeichern_Click.
        CheckBox_ksek_auf.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(0).Elements("Option") Select el).Value
        CheckBox_gsek_auf.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(1).Elements("Option") Select el).Value
        CheckBox_kt_auf.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(2).Elements("Option") Select el).Value
        CheckBox_gt_auf.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(3).Elements("Option") Select el).Value
        CheckBox_qua_auf.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(4).Elements("Option") Select el).Value
        CheckBox_tri_auf.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(5).Elements("Option") Select el).Value
        CheckBox_qui_auf.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(6).Elements("Option") Select el).Value
        CheckBox_ksex_auf.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(7).Elements("Option") Select el).Value
        CheckBox_gsex_auf.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(8).Elements("Option") Select el).Value
        CheckBox_ksep_auf.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(9).Elements("Option") Select el).Value
        CheckBox_gsep_auf.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(10).Elements("Option") Select el).Value
        CheckBox_okt_auf.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(11).Elements("Option") Select el).Value

        ' Positions 12 to 23 repeat the twelve intervals of positions 0 to 11, in the same order,
        ' for the _ab boxes.
        CheckBox_ksek_ab.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(12).Elements("Option") Select el).Value
        CheckBox_gsek_ab.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(13).Elements("Option") Select el).Value
        CheckBox_kt_ab.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(14).Elements("Option") Select el).Value
        CheckBox_gt_ab.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(15).Elements("Option") Select el).Value
        CheckBox_qua_ab.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(16).Elements("Option") Select el).Value
        CheckBox_tri_ab.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(17).Elements("Option") Select el).Value
        CheckBox_qui_ab.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(18).Elements("Option") Select el).Value
        CheckBox_ksex_ab.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(19).Elements("Option") Select el).Value
        CheckBox_gsex_ab.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(20).Elements("Option") Select el).Value
        CheckBox_ksep_ab.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(21).Elements("Option") Select el).Value
        CheckBox_gsep_ab.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(22).Elements("Option") Select el).Value
        CheckBox_okt_ab.Checked = (From el In XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(23).Elements("Option") Select el).Value

    End Sub
#End Region

#Region "Sub cmdOptspeichern_Click"
    ''' <summary>
    ''' Changes only XDoc1 in memory until XML_Speichern is called at the end. The Level, Optionen
    ''' and other arrays are not refreshed here.
    ''' </summary>
    Private Sub cmdOptspeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOptspeichern.Click
        ' The Boolean is stored as the text "True" or "False", which Checkboxenbestimmen converts
        ' back to Boolean on the next load.
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(0).Elements("Option").Value = CheckBox_ksek_auf.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(1).Elements("Option").Value = CheckBox_gsek_auf.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(2).Elements("Option").Value = CheckBox_kt_auf.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(3).Elements("Option").Value = CheckBox_gt_auf.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(4).Elements("Option").Value = CheckBox_qua_auf.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(5).Elements("Option").Value = CheckBox_tri_auf.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(6).Elements("Option").Value = CheckBox_qui_auf.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(7).Elements("Option").Value = CheckBox_ksex_auf.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(8).Elements("Option").Value = CheckBox_gsex_auf.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(9).Elements("Option").Value = CheckBox_ksep_auf.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(10).Elements("Option").Value = CheckBox_gsep_auf.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(11).Elements("Option").Value = CheckBox_okt_auf.Checked

        ' Same index mapping as Checkboxenbestimmen: positions 12 to 23 take the _ab boxes.
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(12).Elements("Option").Value = CheckBox_ksek_ab.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(13).Elements("Option").Value = CheckBox_gsek_ab.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(14).Elements("Option").Value = CheckBox_kt_ab.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(15).Elements("Option").Value = CheckBox_gt_ab.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(16).Elements("Option").Value = CheckBox_qua_ab.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(17).Elements("Option").Value = CheckBox_tri_ab.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(18).Elements("Option").Value = CheckBox_qui_ab.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(19).Elements("Option").Value = CheckBox_ksex_ab.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(20).Elements("Option").Value = CheckBox_gsex_ab.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(21).Elements("Option").Value = CheckBox_ksep_ab.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(22).Elements("Option").Value = CheckBox_gsep_ab.Checked
        XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(23).Elements("Option").Value = CheckBox_okt_ab.Checked
        ' The pass count goes into the Durchgang child of the first durchgangszahl element,
        ' written as the text of the spinner's Decimal value.
        XDoc1.Elements("Intervalldaten").Elements("durchgangszahl").ElementAt(0).Elements("Durchgang").Value = NumDurchgangszahl.Value
        ' Runs once, after all 25 values have been written.
        XML_Speichern()
    End Sub
#End Region

#Region "Sub cmdIntervalleRücksetzen_Click"
    ''' <summary>
    ''' Sets Level to 6 in all 24 entries. Option, Distanz, Text and the in-memory Level array stay
    ''' as they are.
    ''' </summary>
    Private Sub cmdIntervalleRücksetzen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIntervalleRücksetzen.Click
        ' Uses the same outside variable x as Aufgabenauslesen, starting from 0.
        x = 0
        Do
            XDoc1.Elements("Intervalldaten").Elements("Aufgaben").Elements("Aufgabe").ElementAt(x).Elements("Level").Value = 6
            ' Called inside the loop, so XML_Speichern runs once per entry, 24 times in all.
            XML_Speichern()
            x += 1

        Loop Until x > 23
    End Sub
#End Region

End Class
