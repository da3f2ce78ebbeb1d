''' <summary>
''' Shows a short notice that closes itself: loading starts Timer1, its first tick closes the form,
''' and Button1 closes it sooner.
''' </summary>
Public Class Zyklus_ende

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        Me.Close()
        Timer1.Stop()

    End Sub

    Private Sub Zyklus_ende_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Timer1.Start()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
