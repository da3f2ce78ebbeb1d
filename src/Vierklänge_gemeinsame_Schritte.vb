' Holds the shared state for the four-note chord exercise, read from Vierklänge.xml when the
' module is first used. Aufgabenauslesen_Vierklänge copies 80 task entries into parallel arrays
' that share an index. Grenztöneauslesen_Vierklänge reads the two range settings, and
' Grenztöneberechnen_Vierklänge turns them into semitone numbers, so it must run after them. The
' two Durchgangszahl routines read the normal and training pass counts, and
' XML_Speichern_Vierklänge writes the document back.
Imports System.Xml.XPath
Imports System.Media
Imports WMPLib
Imports System.Threading.Thread

Module Vierklänge_gemeinsame_Schritte

    Public Oktavtief_Vierklänge, Oktavhoch_Vierklänge, Tiefton_Vierklänge, Hochton_Vierklänge, Spanne_Vierklänge, Grundton_Vierklänge, Terzton_Vierklänge, Quintton_Vierklänge, Septton_Vierklänge As Integer
    Public Anzahl_Vierklänge As Integer
    Public Intervall_Vierklänge As Integer
    Public Grundtondatei_Vierklänge, Terzdatei_Vierklänge, Quintdatei_Vierklänge, Septdatei_Vierklänge As String
    Public Durchgangszahl_Vierklänge, DurchgangszahlTraining_Vierklänge, Übergabe_Vierklänge As Integer '' Prozentzahl vernünftige Abstände
    ''' <summary>
    ''' Loaded in a field initializer from a relative path, so it depends on the working directory,
    ''' and a missing file fails on first access to the module.
    ''' </summary>
    Public XDoc_Vierklänge As XDocument = XDocument.Load("Vierklänge.xml") 'XML für Vierklänge wird geöffnet

    '' Level: Gibt an, von welchem Level an eine Aufgabe dranmuss. Wird festgelegt und abgefragt
    '' Optionen: Zustand abgehakt ja/nein. Wird abgefragt und ausgewertet, ob es schon verwendet wurde
    '' anschließend geändert auf Ja
    Public Zähler_Vierklänge As Integer = 0
    Public x_Vierklänge As Integer

    ''' <summary>
    ''' An upper bound of 79 gives 80 slots (0 to 79), which matches the 80 passes of the reading
    ''' loop.
    ''' </summary>
    Public Distanz_1_Vierklänge(79) As Single '' Ab hier werden Aufgaben ausgelesen und Speichervariablen beschrieben
    Public Distanz_2_Vierklänge(79) As Single
    Public Distanz_3_Vierklänge(79) As Single
    Public Textaufgabe_Vierklänge(79) As String
    Public Level_Vierklänge(79) As Single
    Public Optionen_Vierklänge(79) As String

    ''' <summary>
    ''' Index 0 holds the lower range limit and index 1 the upper one, as read by
    ''' Grenztöneauslesen_Vierklänge.
    ''' </summary>
    Public Ton_Vierklänge(1) As Integer ''Dimensionierung passen
    Public Oktave_Vierklänge(1) As Integer
    Public Durchlauf_Vierklänge As Integer = 0
    Public Range_Vierklänge As Single
    Public Aufgabenbestimmer_Vierklänge As Single
    Public Aufgabentext_Vierklänge As String
    Public Abstand_Vierklänge, Abstand_Terz_Vierklänge, Abstand_Quint_Vierklänge As Single


    ''' <summary>
    ''' This uses the counter gemeinsame_Arbeitschritte.x from the other module, not x_Vierklänge,
    ''' so that counter is left at 80 afterwards. The XML needs at least 80 Aufgabe elements. The
    ''' string values are converted implicitly to Single.
    ''' </summary>
    Sub Aufgabenauslesen_Vierklänge()
        gemeinsame_Arbeitschritte.x = 0
        Do
            Optionen_Vierklänge(gemeinsame_Arbeitschritte.x) = XDoc_Vierklänge...<Vierklängedaten>...<Aufgaben>...<Aufgabe>(gemeinsame_Arbeitschritte.x).<Option>.Value
            Distanz_1_Vierklänge(gemeinsame_Arbeitschritte.x) = XDoc_Vierklänge...<Vierklängedaten>...<Aufgaben>...<Aufgabe>(gemeinsame_Arbeitschritte.x).<Distanz1>.Value
            Distanz_2_Vierklänge(gemeinsame_Arbeitschritte.x) = XDoc_Vierklänge...<Vierklängedaten>...<Aufgaben>...<Aufgabe>(gemeinsame_Arbeitschritte.x).<Distanz2>.Value
            Distanz_3_Vierklänge(gemeinsame_Arbeitschritte.x) = XDoc_Vierklänge...<Vierklängedaten>...<Aufgaben>...<Aufgabe>(gemeinsame_Arbeitschritte.x).<Distanz3>.Value
            ' Text1 and Text2 are joined with a line break to form one task text.
            Textaufgabe_Vierklänge(gemeinsame_Arbeitschritte.x) = XDoc_Vierklänge...<Vierklängedaten>...<Aufgaben>...<Aufgabe>(gemeinsame_Arbeitschritte.x).<Text1>.Value & vbNewLine & XDoc_Vierklänge...<Vierklängedaten>...<Aufgaben>...<Aufgabe>(gemeinsame_Arbeitschritte.x).<Text2>.Value
            ' The Option string is converted implicitly to Boolean. A task whose option is False
            ' gets level 0 instead of its XML level.
            If Optionen_Vierklänge(gemeinsame_Arbeitschritte.x) = False Then
                Level_Vierklänge(gemeinsame_Arbeitschritte.x) = 0
            Else
                Level_Vierklänge(gemeinsame_Arbeitschritte.x) = XDoc_Vierklänge...<Vierklängedaten>...<Aufgaben>...<Aufgabe>(gemeinsame_Arbeitschritte.x).<Level>.Value
            End If
            gemeinsame_Arbeitschritte.x = gemeinsame_Arbeitschritte.x + 1

        Loop Until gemeinsame_Arbeitschritte.x = 80

    End Sub

    Sub Grenztöneauslesen_Vierklänge()
        Ton_Vierklänge(0) = XDoc_Vierklänge...<Vierklängedaten>...<SettingsOktavgrenzen>...<Setting>(0).<Ton>.Value 'Einlesen oberster und unterster Oktaven
        Oktave_Vierklänge(0) = XDoc_Vierklänge...<Vierklängedaten>...<SettingsOktavgrenzen>...<Setting>(0).<Oktave>.Value
        Ton_Vierklänge(1) = XDoc_Vierklänge...<Vierklängedaten>...<SettingsOktavgrenzen>...<Setting>(1).<Ton>.Value
        Oktave_Vierklänge(1) = XDoc_Vierklänge...<Vierklängedaten>...<SettingsOktavgrenzen>...<Setting>(1).<Oktave>.Value
    End Sub
    Sub Grenztöneberechnen_Vierklänge()
        ' Tone number = tone + octave × 12. For example, tone 3 in octave 2 gives 27, and tone 0
        ' in octave 5 gives 60, so the span is 33 semitones.
        Tiefton_Vierklänge = Ton_Vierklänge(0) + (Oktave_Vierklänge(0) * 12) 'Umrechnen Tonname in Tonnummer
        Hochton_Vierklänge = Ton_Vierklänge(1) + (Oktave_Vierklänge(1) * 12)

        Spanne_Vierklänge = Hochton_Vierklänge - Tiefton_Vierklänge 'Spanne in Halbtöne
    End Sub

    Sub Durchgangszahl_bestimmen_Vierklänge()
        ' The first durchgangszahl element holds the normal pass count, and the second one (index
        ' 1) holds the training count.
        Durchgangszahl_Vierklänge = XDoc_Vierklänge...<Vierklängedaten>...<durchgangszahl>(0).<Durchgang>.Value
    End Sub

    Sub DurchgangszahlTraining_bestimmen_Vierklänge()
        DurchgangszahlTraining_Vierklänge = XDoc_Vierklänge...<Vierklängedaten>...<durchgangszahl>(1).<Durchgang>.Value
    End Sub

    Sub XML_Speichern_Vierklänge()
        ' Overwrites the loaded file with the current in-memory document, including any changes
        ' made to it since loading.
        XDoc_Vierklänge.Save("Vierklänge.xml")
    End Sub
End Module
