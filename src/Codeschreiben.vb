''' <summary>
''' Generates Windows Forms designer-style Visual Basic statements for 38 labels when the form
''' loads, and writes them into TextBox1 as text. Each label's name and tag come from
''' ID_Tonalimaginieren, and its caption from Textaufgabe_Tonalimaginieren at the same index, so
''' both must hold entries at indexes 0 through 37. The labels are placed in two columns with rows
''' 30 pixels apart, in four groups of 10, 9, 10 and 9.
''' </summary>
Public Class Codeschreiben

    Private Sub Codeschreiben_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This call runs before any array element is read, and x is reset right after it.
        Aufgabenauslesen_Tonalimaginieren()
        x = 0
        Do
            ' Appends seven statements and a blank line for each label; every label gets size 153
            ' by 17 and TabIndex 1. For example, x = 3 gives Point(23, 124), because 34 + 3 * 30 =
            ' 124.
            TextBox1.Text = TextBox1.Text & "Me.Label" & ID_Tonalimaginieren(x) & ".AutoSize = True" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Location = New System.Drawing.Point(23, " & 34 + (x) * 30 & ")" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Name = ""Label" & ID_Tonalimaginieren(x) & """" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Size = New System.Drawing.Size(153, 17)" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".TabIndex = 1" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Tag = " & ID_Tonalimaginieren(x) & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Text = """ & Textaufgabe_Tonalimaginieren(x) & """" & vbNewLine & vbNewLine
            x = x + 1
        Loop While x <= 9
        ' Indexes 10 to 18 go in the right column at 403. Subtracting 10 restarts the rows, so x =
        ' 10 lands at y 34.
        x = 10
        Do
            TextBox1.Text = TextBox1.Text & "Me.Label" & ID_Tonalimaginieren(x) & ".AutoSize = True" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Location = New System.Drawing.Point(403, " & 34 + (x - 10) * 30 & ")" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Name = ""Label" & ID_Tonalimaginieren(x) & """" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Size = New System.Drawing.Size(153, 17)" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".TabIndex = 1" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Tag = " & ID_Tonalimaginieren(x) & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Text = """ & Textaufgabe_Tonalimaginieren(x) & """" & vbNewLine & vbNewLine
            x = x + 1
        Loop While x <= 18
        ' Indexes 19 to 28 return to the left column with the same coordinates as the first group.
        x = 19
        Do
            TextBox1.Text = TextBox1.Text & "Me.Label" & ID_Tonalimaginieren(x) & ".AutoSize = True" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Location = New System.Drawing.Point(23, " & 34 + (x - 19) * 30 & ")" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Name = ""Label" & ID_Tonalimaginieren(x) & """" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Size = New System.Drawing.Size(153, 17)" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".TabIndex = 1" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Tag = " & ID_Tonalimaginieren(x) & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Text = """ & Textaufgabe_Tonalimaginieren(x) & """" & vbNewLine & vbNewLine
            x = x + 1
        Loop While x <= 28
        ' Indexes 29 to 37 use the right column, with y from 34 to 274.
        x = 29
        Do
            TextBox1.Text = TextBox1.Text & "Me.Label" & ID_Tonalimaginieren(x) & ".AutoSize = True" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Location = New System.Drawing.Point(403, " & 34 + (x - 29) * 30 & ")" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Name = ""Label" & ID_Tonalimaginieren(x) & """" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Size = New System.Drawing.Size(153, 17)" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".TabIndex = 1" & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Tag = " & ID_Tonalimaginieren(x) & vbNewLine & "Me.Label" & ID_Tonalimaginieren(x) & ".Text = """ & Textaufgabe_Tonalimaginieren(x) & """" & vbNewLine & vbNewLine
            x = x + 1
        Loop While x <= 37
    End Sub
End Class
