''' <summary>
''' Loads twenty level values from the shared XML document and draws each one as a horizontal bar
''' against a vertical axis. Ten Dur tasks go in the left column and ten Moll tasks in the right.
''' The values are read on Load and read again at the start of every Paint, so each repaint shows
''' the document's current levels. Levels below 6 become green bars that grow leftward. Levels of 6
''' or more become red bars that grow rightward.
''' </summary>
Public Class Höre_Stufen_auswerten
    ''' <summary>
    ''' Indexes 0 to 9 hold the Dur levels and 10 to 19 the Moll levels, in task order.
    ''' </summary>
    Dim Level_Stufen(19) As Single
    Private Sub Datenauslesen_Stufen()
        Dim i As Integer
        '****** Anfang der Intervalle holen ******************************
        For i = 0 To 9
            ' Each of Dur and Moll must have at least ten Aufgabe entries, or indexing past the
            ' last one fails.
            Level_Stufen(i) = gemeinsameaufgaben_Stufen.XDoc_Stufen...<Intervalldaten>.<Aufgaben>.<Dur>.<Aufgabe>(i).<Level>.Value
            Level_Stufen(i + 10) = gemeinsameaufgaben_Stufen.XDoc_Stufen...<Intervalldaten>.<Aufgaben>.<Moll>.<Aufgabe>(i).<Level>.Value
        Next
    End Sub
    Private Sub Höre_Stufen_auswerten_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Datenauslesen_Stufen()
        Dim myPen1, myPen2, myPen3 As Pen
        Dim i As Integer
        ' Draw a horizontal line.
        For i = 0 To 9
            myPen1 = New Pen(System.Drawing.Color.GreenYellow, 20)
            myPen2 = New Pen(System.Drawing.Color.Red, 20)
            myPen3 = New Pen(System.Drawing.Color.DarkSlateGray, 2)
            Dim formGraphics As System.Drawing.Graphics = e.Graphics()
            ' Level 3 gives a bar from x 259 to 199, that is 20 pixels per step left of 6. Level 8
            ' gives a bar from 261 to 281, that is 10 pixels per step right. Row i sits at y = 35
            ' + 30·i.
            If Level_Stufen(i) < 6 Then
                formGraphics.DrawLine(myPen1, 259, CSng(35 + i * 30), CSng(259 + 20 * (Level_Stufen(i) - 6)), CSng(35 + i * 30))
            Else
                formGraphics.DrawLine(myPen2, 261, CSng(35 + i * 30), CSng(261 + 10 * (Level_Stufen(i) - 6)), CSng(35 + i * 30))
            End If
            formGraphics.DrawLine(myPen3, 260, 25, 260, 315)
            myPen1.Dispose() : myPen2.Dispose() : myPen3.Dispose()
        Next

        For i = 10 To 19
            myPen1 = New Pen(System.Drawing.Color.GreenYellow, 20)
            myPen2 = New Pen(System.Drawing.Color.Red, 20)
            myPen3 = New Pen(System.Drawing.Color.DarkSlateGray, 2)
            Dim formGraphics As System.Drawing.Graphics = e.Graphics()
            If Level_Stufen(i) < 6 Then
                ' The Moll column repeats the Dur layout 376 pixels further right, with rows
                ' restarting at the top through i − 10.
                formGraphics.DrawLine(myPen1, 635, CSng(35 + (i - 10) * 30), CSng(635 + 20 * (Level_Stufen(i) - 6)), CSng(35 + (i - 10) * 30))
            Else
                formGraphics.DrawLine(myPen2, 637, CSng(35 + (i - 10) * 30), CSng(637 + 10 * (Level_Stufen(i) - 6)), CSng(35 + (i - 10) * 30))
            End If
            formGraphics.DrawLine(myPen3, 636, 25, 636, 315)
            myPen1.Dispose() : myPen2.Dispose() : myPen3.Dispose()
        Next
    End Sub
    Private Sub Höre_Stufen_auswerten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Datenauslesen_Stufen()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
