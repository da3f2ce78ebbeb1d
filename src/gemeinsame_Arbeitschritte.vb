Imports System.Xml.Linq
Imports System.Math

Module gemeinsame_Arbeitschritte
    Public Oktavtief, Oktavhoch, Tiefton, Hochton, Spanne, Startton, Endton, Anzahl, Intervall As Integer
    Public Starttondatei, Endtondatei As String
    Public Durchgangszahl, DurchgangszahlTraining As Integer
    Public Übergabe_Intervalle As Single

    ''' <summary>
    ''' The file is loaded when this module is first used, from the working directory. If it is
    ''' missing or unreadable, the load fails there and no member of this module can be used.
    ''' </summary>
    Public XDoc1 As XDocument = XDocument.Load("intervalle.xml") 'Oeffnet die Intervalle.xml zum Auslesen-besonders wichtig fuer die Aufgabenbestimmung

    Public Zähler As Integer = 0
    Public x As Integer
    ''' <summary>
    ''' Upper bound 23 gives 24 slots, one per interval exercise. Every array here is filled by the
    ''' same index.
    ''' </summary>
    Public Distanz(23) As Single
    Public Textaufgabe(23) As String
    Public Level(23) As Single
    Public Optionen(23) As String

    Public Ton(1), Oktave(1), Durchlauf As Integer
    Public Range, Aufgabenbestimmer, Abstand As Single
    Public Aufgabentext As String

    Public Sub Aufgabenauslesen()
        x = 0
        ' Only a setting of exactly "False" (case-sensitive) disables an exercise. Any other text,
        ' or an absent Option, counts as enabled and reads Level.
        For x = 0 To 23                                                                       'Hier wird XDatendatei mit den App relevanten Intervallen ausgelesen und in Arrays gespeichert.
            Optionen(x) = XDoc1.<Intervalldaten>.<Aufgaben>.<Aufgabe>(x).<Option>.Value
            Distanz(x) = XDoc1.<Intervalldaten>.<Aufgaben>.<Aufgabe>(x).<Distanz>.Value
            Textaufgabe(x) = XDoc1.<Intervalldaten>.<Aufgaben>.<Aufgabe>(x).<Text>.Value
            If Optionen(x) = "False" Then
                ' A level of 0 marks a disabled exercise. An enabled exercise with no Level
                ' element also ends up at 0.
                Level(x) = 0
            Else Level(x) = XDoc1.<Intervalldaten>.<Aufgaben>.<Aufgabe>(x).<Level>.Value
            End If
        Next x
    End Sub

    ''' <summary>
    ''' Entry 0 is the lowest note and entry 1 the highest. Grenztöneberechnen depends on this
    ''' order.
    ''' </summary>
    Public Sub Grenztöneauslesen()
        Ton(0) = XDoc1.<Intervalldaten>.<SettingsOktavgrenzen>.<Setting>(0).<Ton>.Value 'Hier werden die Daten fuer den tiefsten und fuer den hoechsten Ton ausgelesen-beides spaeter App relevante Werte!
        Oktave(0) = XDoc1.<Intervalldaten>.<SettingsOktavgrenzen>.<Setting>(0).<Oktave>.Value
        Ton(1) = XDoc1.<Intervalldaten>.<SettingsOktavgrenzen>.<Setting>(1).<Ton>.Value
        Oktave(1) = XDoc1.<Intervalldaten>.<SettingsOktavgrenzen>.<Setting>(1).<Oktave>.Value
    End Sub

    Public Sub Grenztöneberechnen()
        ' Run this after Grenztöneauslesen, otherwise every Ton and Oktave value is still 0. For
        ' example, Ton 9 with Oktave 2 gives 33, and Ton 4 with Oktave 4 gives 52, so Spanne is
        ' 19.
        Tiefton = Ton(0) + Oktave(0) * 12 'Hier wird die Spannweite der App berechnet-in unterschiedlichen Variablen sind die Vorberechnungen enthalten, damit man spaeter die Aufgaben einsetzen kann!
        Hochton = Ton(1) + Oktave(1) * 12

        ' This is negative when the stored highest note lies below the lowest.
        Spanne = Hochton - Tiefton
    End Sub

    Public Sub Durchgangszahl_bestimmen()
        ' Durchgang entry 0 holds the normal round count. Entry 1 holds the training count.
        Durchgangszahl = XDoc1.<Intervalldaten>.<durchgangszahl>.<Durchgang>(0).Value
    End Sub

    Public Sub DurchgangszahlTraining_bestimmen()
        DurchgangszahlTraining = XDoc1.<Intervalldaten>.<durchgangszahl>.<Durchgang>(1).Value
    End Sub

    Public Sub XML_Speichern()
        ' This writes the whole in-memory document, including any element changes, over the file
        ' it was loaded from.
        XDoc1.Save("intervalle.xml")
    End Sub

End Module

Module gemeinsameaufgaben_Stufen

    Public Geschlechtsmarker As String
    Public Durchgangszahl_Stufen, DurchgangszahlTraining_Stufen, Übergabe_Stufen As Integer

    ''' <summary>
    ''' Loaded on first use of this module, like intervalle.xml.
    ''' </summary>
    Public XDoc_Stufen As XDocument = XDocument.Load("stufen.xml")
    ''' <summary>
    ''' Slots 0 to 9 hold the major exercises and slots 10 to 19 the minor ones.
    ''' </summary>
    Public Distanz_Stufen(19) As Single
    Public Textaufgabe_Stufen(19) As String
    Public Level_Stufen(19) As Single
    Public Optionen_Stufen(19) As String

    Public Sub Duraufgaben_auslesen()       'Methode XX_auslesen
        ' This uses the loop counter x shared from gemeinsame_Arbeitschritte, not a local one.
        x = 0
        For x = 0 To 9                         'Fuer X bis X werden alle Dateien (Die zur Durtonleiter gehoeren) aus dem Dokument ausgelesen.
            Optionen_Stufen(x) = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(x).<Option>.Value
            Distanz_Stufen(x) = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(x).<Distanz>.Value
            Textaufgabe_Stufen(x) = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(x).<Text>.Value
            ' Only exactly "False" disables. An absent Option still reads Level.
            If Optionen_Stufen(x) = "False" Then                    'Schauen, ob die Aufgabe aktiviert ist -> Wenn ja, Level auslesen, die Aufgabe wird somit freigegeben!
                Level_Stufen(x) = 0
            Else Level_Stufen(x) = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(x).<Level>.Value
            End If
        Next
    End Sub                                 'Methode XX_auslesen ENDE

    Public Sub Mollaufgaben_auslesen()       'Methode XX_auslesen
        x = 0
        For x = 0 To 9                         'Fuer X bis X werden alle Dateien (Die zur Molltonleiter gehoeren) aus dem Dokument ausgelesen.
            ' The offset of 10 keeps the minor exercises from overwriting the major ones, so both
            ' reads can run in either order.
            Optionen_Stufen(x + 10) = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(x).<Option>.Value
            Distanz_Stufen(x + 10) = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(x).<Distanz>.Value
            Textaufgabe_Stufen(x + 10) = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(x).<Text>.Value
            If Optionen_Stufen(x + 10) = "False" Then                    'Schauen, ob die Aufgabe aktiviert ist -> Wenn ja, Level auslesen, die Aufgabe wird somit freigegeben!
                Level_Stufen(x + 10) = 0
            Else Level_Stufen(x + 10) = XDoc_Stufen.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(x).<Level>.Value
            End If
        Next
    End Sub                                 'Methode XX_auslesen ENDE

    Public Sub Durchgangszahl_bestimmen_Stufen()
        Durchgangszahl_Stufen = XDoc_Stufen.<Intervalldaten>.<durchgangszahl>.<Durchgang>(0).Value
    End Sub

    Public Sub DurchgangszahlTraining_bestimmen_Stufen()
        DurchgangszahlTraining_Stufen = XDoc_Stufen.<Intervalldaten>.<durchgangszahl>.<Durchgang>(1).Value
    End Sub

    Public Sub XML_Speichern_Stufen()
        XDoc_Stufen.Save("stufen.xml")
    End Sub

End Module

Module Dreiklänge_gemeinsame_Arbeitsschritte
    Public Oktavtief_Dreiklänge, Oktavhoch_Dreiklänge, Tiefton_Dreiklänge, Hochton_Dreiklänge, Spanne_Dreiklänge, Grundton_Dreiklänge, Terzton_Dreiklänge, Quintton_Dreiklänge, Anzahl_Dreiklänge, Intervall_Dreiklänge As Integer
    Public Grundtondatei_Dreiklänge, Terzdatei_Dreiklänge, Quintdatei_Dreiklänge As String
    Public Durchgangszahl_Dreiklänge, DurchgangszahlTraining_Dreiklänge, Übergabe_Dreiklänge As Integer

    Public XDoc_Dreiklänge As XDocument = XDocument.Load("Dreiklang.xml")
    Public Zähler_Dreiklänge As Integer = 0
    Public x_Dreiklänge As Integer

    ''' <summary>
    ''' Each triad has two distances, 20 exercises in all (upper bound 19). Distanz1 goes into the
    ''' first array and Distanz2 into the second.
    ''' </summary>
    Public Distanz_1_Dreiklänge(19) As Single
    Public Distanz_2_Dreiklänge(19) As Single
    Public Textaufgabe_Dreiklänge(19) As String
    Public Level_Dreiklänge(19) As Single
    Public Optionen_Dreiklänge(19) As String

    Public Ton_Dreiklänge(1), Oktave_Dreiklänge(1), Durchlauf_Dreiklänge As Integer
    Public Range_Dreiklänge, Aufgabenbestimmer_Dreiklänge As Single
    Public Aufgabentext_Dreiklänge As String
    Public Abstand_Dreiklänge, Abstand_Terz_Dreiklänge As Single

    Public Sub Aufgabenauslesen_Dreiklänge()
        ' This also uses the shared x, not x_Dreiklänge.
        x = 0
        For x = 0 To 19
            Optionen_Dreiklänge(x) = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(x).<Option>.Value
            Distanz_1_Dreiklänge(x) = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(x).<Distanz1>.Value
            Distanz_2_Dreiklänge(x) = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(x).<Distanz2>.Value
            Textaufgabe_Dreiklänge(x) = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(x).<Text>.Value
            If Optionen_Dreiklänge(x) = "False" Then
                Level_Dreiklänge(x) = 0
            Else Level_Dreiklänge(x) = XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(x).<Level>.Value
            End If
        Next x
    End Sub

    Public Sub Grenztöneauslesen_Dreiklänge()
        Ton_Dreiklänge(0) = XDoc_Dreiklänge.<Dreiklangdaten>.<SettingsOktavgrenzen>.<Setting>(0).<Ton>.Value 'Hier werden die Daten fuer den tiefsten und fuer den hoechsten Ton ausgelesen-beides spaeter App relevante Werte!
        Oktave_Dreiklänge(0) = XDoc_Dreiklänge.<Dreiklangdaten>.<SettingsOktavgrenzen>.<Setting>(0).<Oktave>.Value
        Ton_Dreiklänge(1) = XDoc_Dreiklänge.<Dreiklangdaten>.<SettingsOktavgrenzen>.<Setting>(1).<Ton>.Value
        Oktave_Dreiklänge(1) = XDoc_Dreiklänge.<Dreiklangdaten>.<SettingsOktavgrenzen>.<Setting>(1).<Oktave>.Value
    End Sub

    Public Sub Grenztöneberechnen_Dreiklänge()
        ' Call Grenztöneauslesen_Dreiklänge first. It uses the same formula as the interval range:
        ' note plus twelve per octave.
        Tiefton_Dreiklänge = Ton_Dreiklänge(0) + Oktave_Dreiklänge(0) * 12 'Hier wird die Spannweite der App berechnet-in unterschiedlichen Variablen sind die Vorberechnungen enthalten, damit man spaeter die Aufgaben einsetzen kann!
        Hochton_Dreiklänge = Ton_Dreiklänge(1) + Oktave_Dreiklänge(1) * 12

        Spanne_Dreiklänge = Hochton_Dreiklänge - Tiefton_Dreiklänge
    End Sub

    Public Sub Durchgangszahl_bestimmen_Dreiklänge()
        Durchgangszahl_Dreiklänge = XDoc_Dreiklänge.<Dreiklangdaten>.<durchgangszahl>.<Durchgang>(0).Value
    End Sub

    Public Sub DurchgangszahlTraining_bestimmen_Dreiklänge()
        DurchgangszahlTraining_Dreiklänge = XDoc_Dreiklänge.<Dreiklangdaten>.<durchgangszahl>.<Durchgang>(1).Value
    End Sub

    Public Sub XML_Speichern_Dreiklänge()
        ' Overwrites Dreiklang.xml in the working directory with the current document.
        XDoc_Dreiklänge.Save("Dreiklang.xml")
    End Sub

End Module
