Module Auswertung_Balken

    ''' <summary>
    ''' Draws beside each label of a page the bar of the task whose 1-based number the label's Tag
    ''' holds, on the scale of the other evaluations: Level 6 is the zero line 270 px right of the
    ''' label's column, or further right where the column's widest label on any page needs it, so
    ''' that a full bar (Level 1) clears every label; below 6 the bar runs green to the left at 20 px
    ''' a step, from 6 up red to the right at 10 px a step.
    ''' </summary>
    Sub Balken_zeichnen(ByVal Seite As Control, ByVal Level() As Single, ByVal Grafik As Graphics)
        For Each Beschriftung As Control In Seite.Controls
            Dim x As Integer = CInt(Beschriftung.Tag) - 1
            Dim Spalte = Seite.Parent.Controls.Cast(Of Control)().SelectMany(Function(s) s.Controls.Cast(Of Control)()).Where(Function(l) l.Left = Beschriftung.Left)
            Dim Mitte As Integer = Math.Max(Beschriftung.Left + 270, Spalte.Max(Function(l) l.Right) + 110)
            Dim y As Integer = Beschriftung.Top + Beschriftung.Height \ 2
            Using Grün As New Pen(Color.GreenYellow, 20), Rot As New Pen(Color.Red, 20), Grau As New Pen(Color.DarkSlateGray, 2)
                If Level(x) < 6 Then
                    'zeichnen nach links
                    Grafik.DrawLine(Grün, Mitte - 1, y, Mitte - 1 + 20 * (Level(x) - 6), y)
                Else
                    'zeichnen nach rechts
                    Grafik.DrawLine(Rot, Mitte + 1, y, Mitte + 1 + 10 * (Level(x) - 6), y)
                End If
                'Grundlinie
                Grafik.DrawLine(Grau, Mitte, y - 15, Mitte, y + 15)
            End Using
        Next
    End Sub
End Module
