' Stand-in for the Windows Media Player ActiveX control, which needs COM and does not run here.
' It plays nothing: setting URL prints which file the control would play.
Public Class AxWindowsMediaPlayer
    Inherits System.Windows.Forms.Control
    Implements System.ComponentModel.ISupportInitialize

    Private Datei As String = ""

    Public Property OcxState As System.Windows.Forms.AxHost.State

    Public Property URL As String
        Get
            Return Datei
        End Get
        Set(value As String)
            Datei = value
            System.Console.WriteLine(Name & " plays " & value)
        End Set
    End Property

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
