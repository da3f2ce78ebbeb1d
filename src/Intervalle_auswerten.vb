' Reads 24 level values from the loaded interval XML into a shared array and draws them as
' horizontal bars. Load fills the array and Paint reads it, so the bars show the values from the
' last read. Indices 0 to 11 form a left column around a baseline at x 260, and indices 12 to 23
' form a right column around x 636, with each row 30 pixels below the last. The button reads the
' data again and closes the form.
Imports System.Drawing.Drawing2D
Public Class Intervalle_auswerten
    'Intervalle auswerten

#Region "lokale Variablen"

    'Intervalle auswerten
    Dim Level(23) As Single

#End Region

    Sub Datenauslesen()


        ' Copies the Level of each of the first 24 Aufgabe elements, in document order, into
        ' indices 0 to 23 as Single.
        x = 0
        Do
            Level(x) = CType(XDoc1.<Intervalldaten>.<Aufgaben>.<Aufgabe>(x).<Level>.Value, Single)
            x = x + 1
        Loop While x <= 23

    End Sub

    Private Sub Intervalle_auswerten_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        Dim RectF_Balken1, BT_Balken1, AL_Balken1 As Pen

        For sA = 0 To 11
            RectF_Balken1 = New Pen(Color.GreenYellow, 20)
            BT_Balken1 = New Pen(Color.Red, 20)
            AL_Balken1 = New Pen(Color.DarkSlateGray, 2)
            Dim Balken1 As Graphics = e.Graphics()
            ' Level 6 is the zero point: below it a green bar grows left at 20 px per unit,
            ' otherwise a red bar grows right at 10 px per unit, e.g. level 4 ends at 259 + 20 ×
            ' (4 − 6) = 219 and level 9 at 261 + 10 × 3 = 291, while level 6 gives a zero-length
            ' bar.
            If Level(sA) < 6 Then
                'zeichnen nach links
                Balken1.DrawLine(RectF_Balken1, 259, 20 + (sA * 30), 259 + (20 * (Level(sA) - 6)), 20 + (sA * 30))
            Else
                'zeichnen nach rechts
                Balken1.DrawLine(BT_Balken1, 261, 20 + (sA * 30), 261 + (10 * (Level(sA) - 6)), 20 + (sA * 30))
            End If
            'Grundlinie
            Balken1.DrawLine(AL_Balken1, 260, 10, 260, 360)
            ' The pens are created anew for each row, so they are disposed here each time.
            RectF_Balken1.Dispose() : BT_Balken1.Dispose() : AL_Balken1.Dispose()
        Next sA

        ' Same drawing as the left column, with the row offset by 12 so that index 12 sits at the
        ' top row, y 20.
        For Level_dis = 12 To 23
            Dim RectF_Balken2, BT_Balken2, AL_Balken2 As Pen
            RectF_Balken2 = New Pen(Color.GreenYellow, 20)
            BT_Balken2 = New Pen(Color.Red, 20)
            AL_Balken2 = New Pen(Color.DarkSlateGray, 2)
            Dim Balken2 As Graphics = e.Graphics()

            If Level(Level_dis) < 6 Then
                'zeichnen nach links
                Balken2.DrawLine(RectF_Balken2, 635, 20 + ((Level_dis - 12) * 30), 635 + (20 * (Level(Level_dis) - 6)), 20 + ((Level_dis - 12) * 30))
            Else
                'zeichnen nach rechts
                Balken2.DrawLine(BT_Balken2, 637, 20 + ((Level_dis - 12) * 30), 637 + (10 * (Level(Level_dis) - 6)), 20 + ((Level_dis - 12) * 30))
            End If

            'Grundlinie
            Balken2.DrawLine(AL_Balken2, 636, 10, 636, 360)
            RectF_Balken2.Dispose() : BT_Balken2.Dispose() : AL_Balken2.Dispose()
        Next Level_dis

    End Sub

    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click
        'Fenster schliessen

        Me.Datenauslesen()
        Me.Close()
    End Sub

    Private Sub Intervalle_auswerten_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Me.Datenauslesen()
    End Sub
End Class
