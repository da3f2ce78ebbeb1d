Public Class Vierklänge_auswerten

    ''' <summary>
    ''' Index order follows the Aufgabe elements in the file; Label N shows task N on the page of
    ''' its group, as in Vierklänge_trainieren.
    ''' </summary>
    Dim Level(79) As Single

    Sub Datenauslesen()
        For x As Integer = 0 To 79
            Level(x) = CSng(XDoc_Vierklänge.<Vierklängedaten>.<Aufgaben>.<Aufgabe>(x).<Level>.Value)
        Next x
    End Sub

    Private Sub Seite_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage1.Paint, TabPage2.Paint, TabPage3.Paint, TabPage4.Paint
        Balken_zeichnen(sender, Level, e.Graphics)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Vierklänge_auswerten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Datenauslesen()
    End Sub
End Class
