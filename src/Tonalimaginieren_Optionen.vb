''' <summary>
''' Lets the user edit the settings for 38 tasks, each shown as one checkbox, plus a pass count, all
''' held in the shared XML document XDoc_Tonalimaginieren. On load, each task's Option value is read
''' into its checkbox, and the pass count is fetched into the numeric control. Any close of the
''' form, whether through Button1 or the window frame, raises FormClosing, which writes every
''' control back into the document and saves it. The checkbox number and the task index are offset
''' by one, so checkbox1 maps to Aufgabe(0) and checkbox38 maps to Aufgabe(37). A separate button
''' resets every task's Level to 6 and saves straight away.
''' </summary>
Public Class Tonalimaginieren_Optionen

    ''' <summary>
    ''' Copies each task's Option text into its checkbox by position, so the document must hold at
    ''' least 38 Aufgabe elements in this order. CType with a Boolean target reads "True" and
    ''' "False" regardless of case, which is the form Daten_abspeichern writes. Text that cannot be
    ''' converted raises an InvalidCastException and stops the load partway through.
    ''' </summary>
    Private Sub Checkbox_Bestimmen_Tonalimaginieren()
        ' Index 0 feeds checkbox1, and each later line keeps the same offset. For example,
        ' Aufgabe(9) goes to checkbox10.
        checkbox1.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(0).<Option>.Value, Boolean)
        checkbox2.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(1).<Option>.Value, Boolean)
        checkbox3.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(2).<Option>.Value, Boolean)
        checkbox4.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(3).<Option>.Value, Boolean)
        checkbox5.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(4).<Option>.Value, Boolean)
        checkbox6.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(5).<Option>.Value, Boolean)
        checkbox7.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(6).<Option>.Value, Boolean)
        checkbox8.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(7).<Option>.Value, Boolean)
        checkbox9.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(8).<Option>.Value, Boolean)
        checkbox10.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(9).<Option>.Value, Boolean)
        checkbox11.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(10).<Option>.Value, Boolean)
        checkbox12.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(11).<Option>.Value, Boolean)
        checkbox13.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(12).<Option>.Value, Boolean)
        checkbox14.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(13).<Option>.Value, Boolean)
        checkbox15.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(14).<Option>.Value, Boolean)
        checkbox16.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(15).<Option>.Value, Boolean)
        checkbox17.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(16).<Option>.Value, Boolean)
        checkbox18.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(17).<Option>.Value, Boolean)
        checkbox19.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(18).<Option>.Value, Boolean)
        checkbox20.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(19).<Option>.Value, Boolean)
        checkbox21.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(20).<Option>.Value, Boolean)
        checkbox22.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(21).<Option>.Value, Boolean)
        checkbox23.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(22).<Option>.Value, Boolean)
        checkbox24.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(23).<Option>.Value, Boolean)
        checkbox25.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(24).<Option>.Value, Boolean)
        checkbox26.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(25).<Option>.Value, Boolean)
        checkbox27.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(26).<Option>.Value, Boolean)
        checkbox28.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(27).<Option>.Value, Boolean)
        checkbox29.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(28).<Option>.Value, Boolean)
        checkbox30.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(29).<Option>.Value, Boolean)
        checkbox31.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(30).<Option>.Value, Boolean)
        checkbox32.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(31).<Option>.Value, Boolean)
        checkbox33.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(32).<Option>.Value, Boolean)
        checkbox34.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(33).<Option>.Value, Boolean)
        checkbox35.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(34).<Option>.Value, Boolean)
        checkbox36.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(35).<Option>.Value, Boolean)
        checkbox37.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(36).<Option>.Value, Boolean)
        checkbox38.Checked = CType(XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(37).<Option>.Value, Boolean)
    End Sub
    ''' <summary>
    ''' Mirrors Checkbox_Bestimmen_Tonalimaginieren in reverse, using the same index mapping, so the
    ''' file a load reads is the file a close writes. Only the Option and Durchgang values are
    ''' changed here. Level values, including any reset made on this form, stay in the document as
    ''' they are and are saved with it.
    ''' </summary>
    Private Sub Daten_abspeichern()
        ' CStr of a Boolean gives "True" or "False", which CType turns back into the same checkbox
        ' state on the next load.
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(0).<Option>.Value = CStr(checkbox1.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(1).<Option>.Value = CStr(checkbox2.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(2).<Option>.Value = CStr(checkbox3.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(3).<Option>.Value = CStr(checkbox4.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(4).<Option>.Value = CStr(checkbox5.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(5).<Option>.Value = CStr(checkbox6.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(6).<Option>.Value = CStr(checkbox7.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(7).<Option>.Value = CStr(checkbox8.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(8).<Option>.Value = CStr(checkbox9.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(9).<Option>.Value = CStr(checkbox10.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(10).<Option>.Value = CStr(checkbox11.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(11).<Option>.Value = CStr(checkbox12.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(12).<Option>.Value = CStr(checkbox13.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(13).<Option>.Value = CStr(checkbox14.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(14).<Option>.Value = CStr(checkbox15.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(15).<Option>.Value = CStr(checkbox16.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(16).<Option>.Value = CStr(checkbox17.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(17).<Option>.Value = CStr(checkbox18.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(18).<Option>.Value = CStr(checkbox19.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(19).<Option>.Value = CStr(checkbox20.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(20).<Option>.Value = CStr(checkbox21.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(21).<Option>.Value = CStr(checkbox22.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(22).<Option>.Value = CStr(checkbox23.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(23).<Option>.Value = CStr(checkbox24.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(24).<Option>.Value = CStr(checkbox25.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(25).<Option>.Value = CStr(checkbox26.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(26).<Option>.Value = CStr(checkbox27.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(27).<Option>.Value = CStr(checkbox28.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(28).<Option>.Value = CStr(checkbox29.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(29).<Option>.Value = CStr(checkbox30.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(30).<Option>.Value = CStr(checkbox31.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(31).<Option>.Value = CStr(checkbox32.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(32).<Option>.Value = CStr(checkbox33.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(33).<Option>.Value = CStr(checkbox34.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(34).<Option>.Value = CStr(checkbox35.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(35).<Option>.Value = CStr(checkbox36.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(36).<Option>.Value = CStr(checkbox37.Checked)
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(37).<Option>.Value = CStr(checkbox38.Checked)
        ' The numeric control's Decimal value is stored as text in the first durchgangszahl entry.
        ' A whole number such as 5 is written as "5".
        XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<durchgangszahl>(0).<Durchgang>.Value = CStr(NumDurchgangszahl_Tonalimaginieren.Value)
        ' Saving comes only after all 39 values are in the document, so the written file holds the
        ' complete state of the form.
        Call XML_Speichern_Tonalimaginieren()
    End Sub
    ''' <summary>
    ''' Saving happens in FormClosing rather than here, so closing the window any other way stores
    ''' the same data.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs for every close reason, so the document is always written back when the form closes.
    ''' Because it comes after Load, the controls already hold the values that were read in.
    ''' </summary>
    Private Sub Tonalimaginieren_Optionen_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call Daten_abspeichern()
    End Sub

    ''' <summary>
    ''' The order matters because Durchgangszahl_bestimmen_Tonalimaginieren has to run before
    ''' Durchgangszahl_Tonalimaginieren is read two lines further down.
    ''' </summary>
    Private Sub Tonalimaginieren_Optionen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Checkbox_Bestimmen_Tonalimaginieren()
        Call Durchgangszahl_bestimmen_Tonalimaginieren()
        ' A NumericUpDown throws ArgumentOutOfRangeException if the stored count lies outside its
        ' Minimum and Maximum, so the values kept in the file have to fit the control's range.
        NumDurchgangszahl_Tonalimaginieren.Value = Durchgangszahl_Tonalimaginieren
    End Sub

    ''' <summary>
    ''' Sets every task's Level back to 6 without touching the checkboxes or the Option values.
    ''' Because the document is shared, the reset Level values are also written again on the save
    ''' that follows when the form closes.
    ''' </summary>
    Private Sub cmdDreiklänge_Rücksetzen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDreiklänge_Rücksetzen.Click
        ' The bounds 0 to 37 cover the same 38 tasks as the checkboxes. Fewer Aufgabe elements in
        ' the document would make the loop fail partway, leaving only the earlier tasks reset.
        For x = 0 To 37
            XDoc_Tonalimaginieren.<Tonalimaginierendaten>.<Aufgaben>.<Aufgabe>(x).<Level>.Value = CStr(6)
            ' The save sits inside the loop, so the file is written 38 times, and after each pass
            ' it holds every Level reset up to that task.
            XML_Speichern_Tonalimaginieren()
        Next
    End Sub

End Class
