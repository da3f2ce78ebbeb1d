Public Class Tonalimaginieren_auswerten

    ''' <summary>
    ''' Index order follows the Aufgabe elements in the file; the labels are those Codeschreiben
    ''' prints, Label ID with Tag ID, tasks 1 to 19 on the first page and 20 to 38 on the second.
    ''' </summary>
    Dim Level(37) As Single

    Sub Datenauslesen()
        For x As Integer = 0 To 37
            Level(x) = CSng(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(x).<Level>.Value)
        Next x
    End Sub

    Private Sub Seite_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage1.Paint, TabPage2.Paint
        Balken_zeichnen(sender, Level, e.Graphics)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Tonalimaginieren_auswerten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Datenauslesen()
    End Sub
End Class
