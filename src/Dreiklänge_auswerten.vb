''' <summary>
''' Shows twenty stored Level values as a horizontal bar chart around a vertical axis that stands
''' for the value 6. On Load, Datenauslesen copies each Level from the Aufgabe elements of
''' XDoc_Dreiklänge into the Level array, and the Paint handler draws them. Entries 0 to 9 form the
''' left column and entries 10 to 19 the right.
''' </summary>
Public Class Dreiklänge_auswerten

    Sub New()

        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf zufügen.


    End Sub

    ''' <summary>
    ''' Holds 20 values, indexes 0 to 19, one for each of the first 20 Aufgabe elements in document
    ''' order.
    ''' </summary>
    Dim Level(19) As Single

    Sub Datenauslesen()

        ' The shared field gemeinsame_Arbeitschritte.x is the loop counter, so it holds 20 once
        ' the loop ends.
        For gemeinsame_Arbeitschritte.x = 0 To 19

            Level(gemeinsame_Arbeitschritte.x) = CSng(XDoc_Dreiklänge.<Dreiklangdaten>.<Aufgaben>.<Aufgabe>(gemeinsame_Arbeitschritte.x).<Level>.Value)

        Next gemeinsame_Arbeitschritte.x

    End Sub


    Private Sub Dreiklänge_auswerten_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        For x As Integer = 0 To 9
            Dim grünerStift As Pen = New Pen(Color.GreenYellow, 20)
            Dim roterStift As Pen = New Pen(Color.Red, 20)
            Dim schwarzerStift As Pen = New Pen(Color.DarkSlateGray, 2)
     
            Dim meineGrafik As Graphics = e.Graphics

            ' Values below 6 give green bars that grow left at 20 pixels per unit, and other
            ' values give red bars that grow right at 10 pixels per unit. For example, Level 3
            ' ends at 199, Level 8 ends at 281, and Level 6 draws nothing.
            If Level(x) < 6 Then
                meineGrafik.DrawLine(grünerStift, 259, 45 + x * 30, 259 + 20 * (Level(x) - 6), 45 + x * 30)
            Else
                meineGrafik.DrawLine(roterStift, 261, 45 + x * 30, 261 + 10 * (Level(x) - 6), 45 + x * 30)
            End If
            meineGrafik.DrawLine(schwarzerStift, 260, 35, 260, 325)
            grünerStift.Dispose() : roterStift.Dispose() : schwarzerStift.Dispose()
        Next x

        For x As Integer = 10 To 19
            Dim grünerStift As Pen = New Pen(Color.GreenYellow, 20)
            Dim roterStift As Pen = New Pen(Color.Red, 20)
            Dim schwarzerStift As Pen = New Pen(Color.DarkSlateGray, 2)
            Dim meineGrafik As Graphics = e.Graphics
            If Level(x) < 6 Then
                ' x - 10 starts the right column at the top row, 30 pixels per row.
                meineGrafik.DrawLine(grünerStift, 635, 45 + (x - 10) * 30, 635 + 20 * (Level(x) - 6), 45 + (x - 10) * 30)
            Else
                meineGrafik.DrawLine(roterStift, 637, 45 + (x - 10) * 30, 637 + 10 * (Level(x) - 6), 45 + (x - 10) * 30)
            End If
            meineGrafik.DrawLine(schwarzerStift, 636, 35, 636, 325)
            grünerStift.Dispose() : roterStift.Dispose() : schwarzerStift.Dispose()

        Next x

    End Sub
    'x ist alle  x ist 0 bis 19 Aufsteigende Dreiklänge 1-10 Absteigende 11 bis 20

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Reads the values again, then closes the form.
        Datenauslesen()
        Me.Close()

    End Sub

    Private Sub Dreiklänge_auswerten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Datenauslesen()

    End Sub
End Class
