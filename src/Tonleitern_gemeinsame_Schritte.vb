''' <summary>
''' Holds shared state for scale exercises, loaded from Tonleitern.xml into one in-memory XDocument
''' when the module is first used. Aufgabenauslesen_Tonleitern fills the parallel per-task arrays,
''' and Grenztöneauslesen_Tonleitern reads the two range bounds that Grenztöneberechnen_Tonleitern
''' then turns into absolute pitches, so it must run first. Two further methods read the pass counts
''' for normal and training runs. XML_Speichern_Tonleitern writes the same document back to the
''' file, so any changes made to XDoc_Tonleitern are kept.
''' </summary>
Module Tonleitern_gemeinsame_Schritte

    Public Oktavtief_Tonleitern As Integer
    Public Oktavhoch_Tonleitern As Integer
    Public Tiefton_Tonleitern As Integer
    Public Hochton_Tonleitern As Integer
    Public Spanne_Tonleitern As Integer
    Public Grundton_Tonleitern As Integer
    Public Terzton_Tonleitern As Integer
    Public Quintton_Tonleitern As Integer
    Public Septton_Tonleitern As Integer
    Public Anzahl_Tonleitern As Integer
    Public Intervall_Tonleitern As Integer
    Public Grundtondatei_Tonleitern As String
    Public Terzdatei_Tonleitern As String
    Public Quintdatei_Tonleitern As String
    Public Septdatei_Tonleitern As String
    Public Durchgangszahl_Tonleitern As Integer
    Public DurchgangszahlTraining_Tonleitern As Integer
    Public Übergabe_Tonleitern As Integer

    ''' <summary>
    ''' The relative file name resolves against the current working directory. Every read and the
    ''' save use this single document instance.
    ''' </summary>
    Public XDoc_Tonleitern As XDocument = XDocument.Load("Tonleitern.xml")
    Public Zähler_Tonleitern As Integer = 0
    Public x_Tonleitern As Integer
    ''' <summary>
    ''' Each per-task array has bounds 0 to 21, giving 22 slots that match the loop in
    ''' Aufgabenauslesen_Tonleitern. Index x in every array refers to the same Aufgabe element.
    ''' </summary>
    Public Distanz_1_Tonleitern(21) As Single
    Public Distanz_2_Tonleitern(21) As Single
    Public Distanz_3_Tonleitern(21) As Single
    Public Distanz_4_Tonleitern(21) As Single
    Public Distanz_5_Tonleitern(21) As Single
    Public Distanz_6_Tonleitern(21) As Single
    Public Distanz_7_Tonleitern(21) As Single
    Public Textaufgabe_1_Tonleitern(21) As String
    Public Textaufgabe_2_Tonleitern(21) As String
    Public Level_Tonleitern(21) As Single
    Public Optionen_Tonleitern(21) As String
    ''' <summary>
    ''' Index 0 holds the low range bound and index 1 holds the high bound, matching the first and
    ''' second Setting elements.
    ''' </summary>
    Public Ton_Tonleitern(1) As Integer
    Public Oktave_Tonleitern(1) As Integer


    Public Durchlauf_Tonleitern As Integer = 0
    Public Range_Tonleitern As Single
    Public Aufgabenbestimmer_Tonleitern As Single

    Public Aufgabentext_Tonleitern As String

    Public Abstand_Tonleitern As Single
    Public Abstand_Terz_Tonleitern As Single
    Public Abstand_Quint_Tonleitern As Single

    Public Sub Aufgabenauslesen_Tonleitern()
        x = 0
        While x <= 21

            ' Calling Value on the Elements sequence returns the text of the first matching child
            ' element.
            Optionen_Tonleitern(x) = XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("Aufgaben").Elements("Aufgabe").ElementAtOrDefault(x).Elements("Option").Value
            Distanz_1_Tonleitern(x) = CSng(XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("Aufgaben").Elements("Aufgabe").ElementAtOrDefault(x).Elements("Distanz1").Value)
            Distanz_2_Tonleitern(x) = CSng(XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("Aufgaben").Elements("Aufgabe").ElementAtOrDefault(x).Elements("Distanz2").Value)
            Distanz_3_Tonleitern(x) = CSng(XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("Aufgaben").Elements("Aufgabe").ElementAtOrDefault(x).Elements("Distanz3").Value)
            Distanz_4_Tonleitern(x) = CSng(XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("Aufgaben").Elements("Aufgabe").ElementAtOrDefault(x).Elements("Distanz4").Value)
            Distanz_5_Tonleitern(x) = CSng(XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("Aufgaben").Elements("Aufgabe").ElementAtOrDefault(x).Elements("Distanz5").Value)
            Distanz_6_Tonleitern(x) = CSng(XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("Aufgaben").Elements("Aufgabe").ElementAtOrDefault(x).Elements("Distanz6").Value)
            Distanz_7_Tonleitern(x) = CSng(XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("Aufgaben").Elements("Aufgabe").ElementAtOrDefault(x).Elements("Distanz7").Value)
            Textaufgabe_1_Tonleitern(x) = XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("Aufgaben").Elements("Aufgabe").ElementAtOrDefault(x).Elements("Text1").Value
            Textaufgabe_2_Tonleitern(x) = XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("Aufgaben").Elements("Aufgabe").ElementAtOrDefault(x).Elements("Text2").Value

            ' A task whose Option text is exactly "False" gets level 0 and its Level element is
            ' not read. Any other text, including a different capitalisation, takes the Else
            ' branch.
            If Optionen_Tonleitern(x) = "False" Then
                Level_Tonleitern(x) = 0
            Else
                ' The element text is converted to Single implicitly.
                Level_Tonleitern(x) = XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("Aufgaben").Elements("Aufgabe").ElementAtOrDefault(x).Elements("Level").Value
            End If
            x = x + 1
        End While
    End Sub

    Public Sub Grenztöneauslesen_Tonleitern()
        Ton_Tonleitern(0) = XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("SettingsOktavgrenzen").Elements("Setting").ElementAtOrDefault(0).Elements("Ton").Value
        Oktave_Tonleitern(0) = XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("SettingsOktavgrenzen").Elements("Setting").ElementAtOrDefault(0).Elements("Oktave").Value
        Ton_Tonleitern(1) = XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("SettingsOktavgrenzen").Elements("Setting").ElementAtOrDefault(1).Elements("Ton").Value
        Oktave_Tonleitern(1) = XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("SettingsOktavgrenzen").Elements("Setting").ElementAtOrDefault(1).Elements("Oktave").Value
    End Sub

    Public Sub Grenztöneberechnen_Tonleitern()
        ' Each bound becomes a semitone count, with 12 per octave. For example, Ton 5 in Oktave 3
        ' gives 5 + 36 = 41, and Ton 0 in Oktave 5 gives 60, so Spanne is 60 − 41 = 19.
        Tiefton_Tonleitern = Ton_Tonleitern(0) + (Oktave_Tonleitern(0) * 12)
        Hochton_Tonleitern = Ton_Tonleitern(1) + (Oktave_Tonleitern(1) * 12)
        ' Spanne is negative if the high bound lies below the low bound.
        Spanne_Tonleitern = Hochton_Tonleitern - Tiefton_Tonleitern
    End Sub

    Public Sub Durchgangszahl_bestimmen_Tonleitern()
        ' Reads the first durchgangszahl element. The training variant below reads the second one.
        Durchgangszahl_Tonleitern = XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("durchgangszahl").ElementAtOrDefault(0).Elements("Durchgang").Value
    End Sub

    Public Sub DurchgangszahlTraining_bestimmen_Tonleitern()
        DurchgangszahlTraining_Tonleitern = XDoc_Tonleitern.Elements("Tonleiterndaten").Elements("durchgangszahl").ElementAtOrDefault(1).Elements("Durchgang").Value
    End Sub

    Public Sub XML_Speichern_Tonleitern()
        ' Overwrites the whole file with the current in-memory document.
        XDoc_Tonleitern.Save("Tonleitern.xml")
    End Sub
End Module
