''' <summary>
''' Form that loads twenty level values from a shared XML document (ten Dur tasks, then ten Moll
''' tasks) and charts each as a horizontal bar in two columns. Load and Paint both refill the array,
''' so every repaint draws the current document values. Levels below 6 draw green bars extending
''' left of a vertical axis; 6 or more draw red bars extending right.
''' </summary>
Public Class Stufen_hören_Auswerten

    ''' <summary>
    ''' Indices 0–9 hold Dur levels and 10–19 hold Moll levels, matching the two drawing loops.
    ''' </summary>
    Dim Level_Stufenhoeren(((2 * 10) - 1)) As Single

    Private Sub Datenauslesen_Stufenhoeren()
        x = 0
        Do

            ' Each Level text is converted to Single on assignment.
            Level_Stufenhoeren(x) = Hören_Stufen_gemeinsame_Aufgaben.XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(x).<Level>.Value
            Level_Stufenhoeren(x + 10) = Hören_Stufen_gemeinsame_Aufgaben.XDoc_Stufenhoeren.<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(x).<Level>.Value

            x = x + 1
        Loop Until x = 10
    End Sub

    Private Sub Stufen_hören_Auswerten_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Datenauslesen_Stufenhoeren()
        Dim i As Integer = 0
        Do
            Dim kante As New Pen(Color.GreenYellow, 20)
            Dim kante1 As New Pen(Color.Red, 20)
            Dim kante2 As New Pen(Color.DarkSlateGray, 2)

            Dim grafik As Graphics = e.Graphics

            ' Rows sit 30 px apart from y 35. Level 4 runs from 259 to 219 (20 px per point
            ' leftward); level 8 runs from 261 to 281 (10 px per point rightward).
            If Level_Stufenhoeren(i) < 6.0 Then
                grafik.DrawLine(kante, 259, (35 + (i * 30)), 259 + (20 * (Level_Stufenhoeren(i) - 6)), (35 + (i * 30)))
            Else : grafik.DrawLine(kante1, 261, (35 + (i * 30)), 261 + (10 * (Level_Stufenhoeren(i) - 6)), (35 + (i * 30)))
            End If

            grafik.DrawLine(kante2, 260, 25, 260, 315)
            kante.Dispose() : kante1.Dispose() : kante2.Dispose()


            i = i + 1
        Loop Until i > 9

        Dim x As Integer = 10
        Do
            Dim kante20 As New Pen(Color.GreenYellow, 20)
            Dim kante21 As New Pen(Color.Red, 20)
            Dim kante22 As New Pen(Color.DarkSlateGray, 2)

            Dim grafik As Graphics = e.Graphics

            If Level_Stufenhoeren(x) < 6.0 Then
                ' Same mapping as the left column, shifted to the axis at 636, with row index x -
                ' 10.
                grafik.DrawLine(kante20, 635, (35 + ((x - 10) * 30)), 635 + (20 * (Level_Stufenhoeren(x) - 6)), (35 + ((x - 10) * 30)))
            Else : grafik.DrawLine(kante21, 637, (35 + ((x - 10) * 30)), 637 + (10 * (Level_Stufenhoeren(x) - 6)), (35 + ((x - 10) * 30)))
            End If

            grafik.DrawLine(kante22, 636, 25, 636, 315)
            kante20.Dispose() : kante21.Dispose() : kante22.Dispose()


            x = x + 1
        Loop Until x > 19

    End Sub


    Private Sub Stufen_hören_Auswerten_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Datenauslesen_Stufenhoeren()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
