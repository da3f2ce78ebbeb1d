Imports System.Collections.Concurrent
Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test step on one UI thread, in a working folder that holds copies of the shipped XML
''' files, as the program does when it is started from the folder that holds them.
''' </summary>
Friend Module Oberfläche
    Private ReadOnly Aufträge As New BlockingCollection(Of Action)
    Private ReadOnly Arbeitsordner As String = Starten()
    Private ReadOnly Wartende As New List(Of EventHandler)

    ''' <summary>The program's default form instances (My.Forms) of the UI thread.</summary>
    ReadOnly Property Formulare As Stufen_singen_2.My.MyProject.MyForms
        Get
            Return Stufen_singen_2.My.MyProject.Forms
        End Get
    End Property

    Private Function Starten() As String
        Dim Ordner As String = Path.Combine(Path.GetTempPath(), "Stufensingen2-Tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Ordner)
        ' The files must be there before Frische_Daten runs: the modules it touches load their file
        ' in their type initializer, which Mono may run as soon as that method is compiled.
        For Each Datei In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.xml")
            File.Copy(Datei, Path.Combine(Ordner, Path.GetFileName(Datei)))
        Next
        Directory.SetCurrentDirectory(Ordner)
        Dim Faden As New Thread(Sub()
                                    For Each Auftrag In Aufträge.GetConsumingEnumerable()
                                        Auftrag()
                                    Next
                                End Sub)
        Faden.SetApartmentState(ApartmentState.STA)
        Faden.IsBackground = True
        Faden.Start()
        Return Ordner
    End Function

    ''' <summary>
    ''' Runs the step on the UI thread, then closes the forms it leaves open and disposes the
    ''' program's default form instances, and rethrows what the step throws.
    ''' </summary>
    Sub Ausführen(ByVal Schritt As Action)
        Dim Fehler As Exception = Nothing
        Dim Fertig As New ManualResetEventSlim()
        Aufträge.Add(Sub()
                         Frische_Daten()
                         Dim Alt = Console.Out
                         Console.SetOut(TextWriter.Null)
                         Try
                             Schritt()
                         Catch ex As Exception
                             Fehler = ex
                         Finally
                             For Each Prüfer In Wartende
                                 RemoveHandler Application.Idle, Prüfer
                             Next
                             Wartende.Clear()
                             For Each Offen In Application.OpenForms.Cast(Of Form)().ToList()
                                 Offen.Close()
                             Next
                             For Each Fenster In Formulare.GetType().GetProperties()
                                 Fenster.SetValue(Formulare, Nothing)
                             Next
                             Console.SetOut(Alt)
                             Fertig.Set()
                         End Try
                     End Sub)
        Fertig.Wait()
        If Fehler IsNot Nothing Then Throw New Exception("Fehler im UI-Faden", Fehler)
    End Sub

    ''' <summary>
    ''' Puts the shipped data files back into the working folder and has every module load them
    ''' again, so that each test starts from the same data.
    ''' </summary>
    Private Sub Frische_Daten()
        For Each Datei In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.xml")
            File.Copy(Datei, Path.Combine(Arbeitsordner, Path.GetFileName(Datei)), True)
        Next
        XDoc1 = XDocument.Load("intervalle.xml")
        XDoc_Dreiklänge = XDocument.Load("Dreiklang.xml")
        XDoc_Stufen = XDocument.Load("stufen.xml")
        XDoc_Stufenhoeren = XDocument.Load("Hoere_stufen.xml")
        XDoc_Vierklänge = XDocument.Load("Vierklänge.xml")
        XDoc_Tonalimaginieren = XDocument.Load("Tonalimaginieren.xml")
    End Sub

    ''' <summary>
    ''' Once a form of type T shows (inside the modal loop that shows it), runs the step on it and
    ''' closes it, unless the step closed it.
    ''' </summary>
    Sub Beim_Zeigen(Of T As Form)(ByVal Schritt As Action(Of T))
        Dim Prüfer As EventHandler = Nothing
        Prüfer = Sub(s, e)
                     Dim Fenster = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                     If Fenster Is Nothing Then Return
                     RemoveHandler Application.Idle, Prüfer
                     Wartende.Remove(Prüfer)
                     Dim Geschlossen = False
                     Dim Merker As FormClosingEventHandler = Sub(f, g) Geschlossen = True
                     AddHandler Fenster.FormClosing, Merker
                     Schritt(Fenster)
                     RemoveHandler Fenster.FormClosing, Merker
                     If Not Geschlossen Then Fenster.Close()
                 End Sub
        AddHandler Application.Idle, Prüfer
        Wartende.Add(Prüfer)
    End Sub

    ''' <summary>Whether the action shows a form of type T (which is closed again).</summary>
    Function Zeigt(Of T As Form)(ByVal Auslöser As Action) As Boolean
        Dim Gezeigt = False
        Beim_Zeigen(Of T)(Sub(f) Gezeigt = True)
        Auslöser()
        Return Gezeigt
    End Function

    ''' <summary>What the data file in the working folder holds now.</summary>
    Function Daten(ByVal Name As String) As XDocument
        Return XDocument.Load(Path.Combine(Arbeitsordner, Name))
    End Function

    ''' <summary>The Levels of the data file in the working folder, in document order.</summary>
    Function Levels(ByVal Name As String) As Double()
        Return Daten(Name).Descendants("Level").Select(Function(l) CDbl(l.Value)).ToArray()
    End Function

    ''' <summary>The note number of a tone file such as 35.mp3.</summary>
    Function Ton(ByVal Datei As String) As Integer
        Return CInt(Datei.Replace(".mp3", ""))
    End Function

    ''' <summary>Lets the form's timers run for the given time.</summary>
    Sub Warten(ByVal Millisekunden As Integer)
        Dim Ende = Date.Now.AddMilliseconds(Millisekunden)
        While Date.Now < Ende
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>What the control's Paint handlers draw, in its client coordinates.</summary>
    Function Zeichnung(ByVal Fläche As Control) As Bitmap
        Dim Bild As New Bitmap(Fläche.ClientSize.Width, Fläche.ClientSize.Height)
        Using Grafik = Graphics.FromImage(Bild)
            Grafik.Clear(Color.White)
            Dim Malen = GetType(Control).GetMethod("OnPaint", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Malen.Invoke(Fläche, {New PaintEventArgs(Grafik, New Rectangle(Point.Empty, Fläche.ClientSize))})
        End Using
        Return Bild
    End Function

    ''' <summary>
    ''' Asserts the bars on the scale of the evaluations, beside the labels of the shown surface: the
    ''' task of Vier, at Level 4, ends green 40 px left of its zero line, the one of Neun, at Level 9,
    ''' red 30 px right of it.
    ''' </summary>
    Sub Balken_prüfen(ByVal Fläche As Control, ByVal Vier As Control, ByVal Neun As Control)
        Balken_prüfen(Fläche, Vier, Color.GreenYellow, -40)
        Balken_prüfen(Fläche, Neun, Color.Red, 30)
    End Sub

    ''' <summary>
    ''' Asserts a bar Länge px long (negative: to the left) in Farbe from the zero line, the first one
    ''' right of the label, on the label's row, inside the surface and clear of every label; returns
    ''' the zero line's x.
    ''' </summary>
    Function Balken_prüfen(ByVal Fläche As Control, ByVal Beschriftung As Control, ByVal Farbe As Color, ByVal Länge As Integer) As Integer
        Dim Bild = Zeichnung(Fläche)
        Dim y = Beschriftung.Top + Beschriftung.Height \ 2
        Dim Null = Enumerable.Range(Beschriftung.Right, Bild.Width - Beschriftung.Right).First(Function(x) Bild.GetPixel(x, y).ToArgb() = Color.DarkSlateGray.ToArgb())
        Dim Ende = Null + Länge
        Assert.Equal(Farbe.ToArgb(), Bild.GetPixel(Ende - 5 * Math.Sign(Länge), y - 4).ToArgb())
        Assert.Equal(Farbe.ToArgb(), Bild.GetPixel(Ende - 5 * Math.Sign(Länge), y + 4).ToArgb())
        Assert.NotEqual(Farbe.ToArgb(), Bild.GetPixel(Ende + 5 * Math.Sign(Länge), y).ToArgb())
        Dim Balken = Rectangle.FromLTRB(Math.Min(Null, Ende), y - 10, Math.Max(Null, Ende) + 1, y + 10)
        Assert.InRange(Balken.Right, 0, Fläche.ClientSize.Width)
        Assert.DoesNotContain(Fläche.Controls.OfType(Of Label)(), Function(l) l.Bounds.IntersectsWith(Balken))
        Return Null
    End Function

    ''' <summary>
    ''' After options were saved (one task on, all Levels reset) while the exercise stays open:
    ''' asserts that Aufgabe draws only that task and that + lowers it alone from the reset Levels.
    ''' </summary>
    Sub Nur_die_Aufgabe_und_der_Rücksetzer_gelten(ByVal Aufgabe As Action, ByVal Anzeige As Label, ByVal Text As String, ByVal Gut As Action, ByVal Datei As String, ByVal i As Integer)
        For Runde = 1 To 5
            Aufgabe()
            Assert.Equal(Text, Anzeige.Text)
        Next
        Gut()
        Nur_geändert(Levels(Datei).Select(Function(l) 6.0).ToArray(), Levels(Datei), i, -0.1)
    End Sub

    ''' <summary>Asserts that only task i changed, by Schritt.</summary>
    Sub Nur_geändert(ByVal Vorher() As Double, ByVal Nachher() As Double, ByVal i As Integer, ByVal Schritt As Double)
        For k = 0 To Vorher.Length - 1
            Assert.Equal(Vorher(k) + If(k = i, Schritt, 0), Nachher(k), 4)
        Next
    End Sub
End Module
