' Holds the shared state for the tone-imagining exercise and moves it between module fields and
' one XML document loaded from Tonalimaginieren.xml in the working directory. The reader routines
' copy the task entries, the two range boundaries and the two pass counts into public fields.
' Grenztöneberechnen turns the boundaries into semitone numbers, so it must run after
' Grenztöneauslesen. Writers change the in-memory document, and XML_Speichern persists it to the
' same relative path.
Imports System.Xml
Imports System
Imports IO = System.IO
Imports System.Xml.Linq

Module Tonalimaginieren_gemeinsame_Schritte
    Public Oktavtief_Tonalimaginieren As Integer
    Public Oktavhoch_Tonalimaginieren As Integer
    Public Tiefton_Tonalimaginieren As Integer
    Public Hochton_Tonalimaginieren As Integer
    Public Spanne_Tonalimaginieren As Integer
    Public Grundton_Tonalimaginieren As Integer
    Public Terzton_Tonalimaginieren As Integer
    Public Quintton_Tonalimaginieren As Integer
    Public Septton_Tonalimaginieren As Integer
    Public Anzahl_Tonalimaginieren As Integer
    Public Intervall_Tonalimaginieren As Integer
    Public Grundtondatei_Tonalimaginieren As String
    Public Terzdatei_Tonalimaginieren As String
    Public Quintdatei_Tonalimaginieren As String
    Public Septdatei_Tonalimaginieren As String
    Public Durchgangszahl_Tonalimaginieren As Integer
    Public DurchgangszahlTraining_Tonalimaginieren As Integer
    Public Übergabe_Tonalimaginieren As Integer

    ''' <summary>
    ''' Loaded when the module is first used, so a missing or malformed file throws on that first
    ''' access. Every routine here reads and writes this one shared instance.
    ''' </summary>
    Public XDoc_Tonalimaginieren As XDocument = XDocument.Load("Tonalimaginieren.xml")
    Public Zähler_Tonalimaginieren As Integer = 0
    Public x_Tonalimaginieren As Integer
    ''' <summary>
    ''' The task arrays have upper bound 37, so each holds 38 entries, one for each index
    ''' Aufgabenauslesen reads.
    ''' </summary>
    Public Distanz_1_Tonalimaginieren(37) As Single
    Public Distanz_2_Tonalimaginieren(37) As Single
    Public Distanz_3_Tonalimaginieren(37) As Single
    Public Textaufgabe_Tonalimaginieren(37) As String
    Public ID_Tonalimaginieren(37) As Integer
    Public Level_Tonalimaginieren(37) As Single
    Public Optionen_Tonalimaginieren(37) As String
    Public Ton_Tonalimaginieren(1) As Integer
    Public Oktave_Tonalimaginieren(1) As Integer

    Public Durchlauf_Tonalimaginieren As Integer = 0

    Public Range_Tonalimaginieren As Single
    Public Aufgabenbestimmer_Tonalimaginieren As Single
    Public Aufgabentext_Tonalimaginieren As String
    Public Abstand_Tonalimaginieren As Single
    Public Abstand_Terz_Tonalimaginieren As Single
    Public Abstand_Quint_Tonalimaginieren As Single

    Public Sub Aufgabenauslesen_Tonalimaginieren()
        x = 0

        ' Walks the Aufgabe elements by position from 0 to 37. Element values are strings that are
        ' converted implicitly to each array's type.
        Do
            ID_Tonalimaginieren(x) = XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(x).<ID>.Value
            Optionen_Tonalimaginieren(x) = XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(x).<Option>.Value
            Distanz_1_Tonalimaginieren(x) = XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(x).<Distanz1>.Value
            Distanz_2_Tonalimaginieren(x) = XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(x).<Distanz2>.Value
            Distanz_3_Tonalimaginieren(x) = XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(x).<Distanz3>.Value
            Textaufgabe_Tonalimaginieren(x) = XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(x).<Text>.Value


            ' A task whose Option text is exactly "False" gets level 0, and its Level element is
            ' not read.
            If Optionen_Tonalimaginieren(x) = "False" Then
                Level_Tonalimaginieren(x) = 0
            Else
                Level_Tonalimaginieren(x) = XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(x).<Level>.Value
            End If

            x += 1
        Loop Until x = 38

    End Sub

    Public Sub Grenztöneauslesen_Tonalimaginieren()
        ' Index 0 is the lower boundary setting and index 1 the upper, which is how
        ' Grenztöneberechnen uses them.
        Ton_Tonalimaginieren(0) = XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<SettingsOktavgrenzen>.<Setting>(0).<Ton>.Value
        Oktave_Tonalimaginieren(0) = XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<SettingsOktavgrenzen>.<Setting>(0).<Oktave>.Value
        Ton_Tonalimaginieren(1) = XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<SettingsOktavgrenzen>.<Setting>(1).<Ton>.Value
        Oktave_Tonalimaginieren(1) = XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<SettingsOktavgrenzen>.<Setting>(1).<Oktave>.Value
    End Sub


    Public Sub Grenztöneberechnen_Tonalimaginieren()
        ' Each boundary becomes a semitone count: the tone plus twelve per octave. Tone 3 in
        ' octave 4 gives 51, and tone 7 in octave 5 gives 67, so Spanne is 16.
        Tiefton_Tonalimaginieren = Ton_Tonalimaginieren(0) + Oktave_Tonalimaginieren(0) * 12
        Hochton_Tonalimaginieren = Ton_Tonalimaginieren(1) + Oktave_Tonalimaginieren(1) * 12
        Spanne_Tonalimaginieren = Hochton_Tonalimaginieren - Tiefton_Tonalimaginieren
    End Sub

    Public Sub Durchgangszahl_bestimmen_Tonalimaginieren()
        ' Element 0 holds the pass count. Element 1 holds the training pass count, which is read
        ' below and edited by the options form.
        Durchgangszahl_Tonalimaginieren = XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<durchgangszahl>.<Durchgang>(0).Value
    End Sub

    Public Sub DurchgangszahlTraining_bestimmen_Tonalimaginieren()
        DurchgangszahlTraining_Tonalimaginieren = XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<durchgangszahl>.<Durchgang>(1).Value
    End Sub
    Public Sub XML_Speichern_Tonalimaginieren()
        ' Overwrites the file with the whole in-memory document, including every change made since
        ' loading.
        XDoc_Tonalimaginieren.Save("Tonalimaginieren.xml")
    End Sub
End Module
