''' <summary>
''' Holds an XML document, loaded once when the module first initializes, and twenty-slot arrays
''' filled from it. Major (Dur) tasks fill slots 0–9 and minor (Moll) tasks fill slots 10–19, so
''' both readers must run before all slots are filled. Pass counts come from the first and second
''' durchgangszahl elements. Edits to the document reach disk only through the save method.
''' </summary>
Module Hören_Stufen_gemeinsame_Aufgaben
    Public XDoc_Stufenhoeren As XDocument = XDocument.Load("Hoere_stufen.xml")
    Public Geschlechtsmarker_Stufenhören As String
    Public Übergabe_Stufenhoeren As Integer
    Public Durchgangszahl_Stufenhoeren As Integer
    Public DurchgangszahlTraining_Stufenhoeren As Integer
    Public Optionen_Stufenhoeren(19) As String
    Public Level_Stufenhoeren(19) As Single
    Public Distanz_Stufenhoeren(19) As Single
    Public Textaufgabe_Stufenhoeren(19) As String
    Public Sub Duraufgaben_Stufenhören_auslesen()
        x = 0
        'Die x-Werte bestimmen die Reihenfolge der Variablen
        Do
            ' The loop runs for x = 0 through 9, reading the first ten Aufgabe elements under Dur
            ' in document order.
            Optionen_Stufenhoeren(x) = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>.ElementAtOrDefault(x).<Option>.Value
            Distanz_Stufenhoeren(x) = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>.ElementAtOrDefault(x).<Distanz>.Value
            Textaufgabe_Stufenhoeren(x) = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>.ElementAtOrDefault(x).<Text>.Value
            ' When Option is the string "False", the level is set to 0 without reading Level;
            ' otherwise Level is converted implicitly to Single.
            If Optionen_Stufenhoeren(x) = "False" Then Level_Stufenhoeren(x) = 0 Else Level_Stufenhoeren(x) = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>.ElementAtOrDefault(x).<Level>.Value
            x = x + 1
        Loop Until x > 9
    End Sub
    Public Sub Mollaufgaben_Stufenhören_auslesen()
        x = 0
        'Die x-Werte bestimmen die Reihenfolge der Variablen
        Do
            ' The offset of 10 places minor tasks after the ten major ones; for example, the third
            ' Moll task (x = 2) lands in slot 12.
            Optionen_Stufenhoeren(x + 10) = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>.ElementAtOrDefault(x).<Option>.Value
            Distanz_Stufenhoeren(x + 10) = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>.ElementAtOrDefault(x).<Distanz>.Value
            Textaufgabe_Stufenhoeren(x + 10) = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>.ElementAtOrDefault(x).<Text>.Value
            If Optionen_Stufenhoeren(x + 10) = "False" Then Level_Stufenhoeren(x + 10) = 0 Else Level_Stufenhoeren(x + 10) = XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>.ElementAtOrDefault(x).<Level>.Value
            x = x + 1
        Loop Until x > 9
    End Sub
    Public Sub Durchgangszahl_bestimmen_Stufenhoeren()
        ' Value is a string converted implicitly to Integer, so a non-numeric entry raises an
        ' exception here.
        Durchgangszahl_Stufenhoeren = XDoc_Stufenhoeren.<Intervalldaten>.<durchgangszahl>.ElementAtOrDefault(0).<Durchgang>.Value
    End Sub
    Public Sub DurchgangszahlTraining_bestimmen_Stufenhoeren()
        DurchgangszahlTraining_Stufenhoeren = XDoc_Stufenhoeren.<Intervalldaten>.<durchgangszahl>.ElementAtOrDefault(1).<Durchgang>.Value
    End Sub
    Public Sub XML_Speichern_Stufenhoeren()
        ' This overwrites the same relative file name that was loaded, resolved against the
        ' current working directory.
        XDoc_Stufenhoeren.Save("Hoere_stufen.xml")
    End Sub
End Module
