''' <summary>
''' Clicks each exercise button of the Aufgabe_wählen menu in turn and records the title of the form
''' each one opens. Each Beim_Zeigen is registered before its click, because its step only runs
''' while that click shows the form modally. The helper closes each form again, after which the menu
''' must still be visible.
''' </summary>
Public Class StartTests

    <Fact>
    Sub Das_Menü_öffnet_jede_Übung()
        Ausführen(Sub()
                      Dim Geöffnet As New List(Of String)
                      Dim Menü = Formulare.Aufgabe_wählen
                      Menü.Show()
                      Beim_Zeigen(Of Intervalle_singen)(Sub(f) Geöffnet.Add(f.Text))
                      Menü.cmdIntervallesingen.PerformClick()
                      Beim_Zeigen(Of Dreiklänge_singen)(Sub(f) Geöffnet.Add(f.Text))
                      Menü.cmdDreiklängesingen.PerformClick()
                      Beim_Zeigen(Of Vierklänge_singen)(Sub(f) Geöffnet.Add(f.Text))
                      Menü.cmdVierklängesingen.PerformClick()
                      Beim_Zeigen(Of Stufensingen2)(Sub(f) Geöffnet.Add(f.Text))
                      Menü.cmdStufensingen.PerformClick()
                      Beim_Zeigen(Of Stufen_hören)(Sub(f) Geöffnet.Add(f.Text))
                      Menü.cmdStufenhören.PerformClick()
                      Beim_Zeigen(Of Tonalimaginieren)(Sub(f) Geöffnet.Add(f.Text))
                      Menü.cmdTonalimaginieren.PerformClick()
                      ' The expected titles are the forms' Text values as they stand, underscore
                      ' included for Vierklänge_singen.
                      Assert.Equal({"Intervalle singen", "Dreiklänge singen", "Vierklänge_singen", "Stufen singen", "Stufen hören", "Tonal Imaginieren"}, Geöffnet)
                      Assert.True(Menü.Visible)
                      Menü.Hide()
                  End Sub)
    End Sub
End Class
