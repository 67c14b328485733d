' Stand-in for the MCI multimedia ActiveX control (a sound device, which these machines lack).
' It keeps the file name and the last command it was given, and plays nothing.
Public Class AxMMControl
    Inherits System.Windows.Forms.Control
    Implements System.ComponentModel.ISupportInitialize

    Public Property OcxState As System.Windows.Forms.AxHost.State
    Public Shadows Property RightToLeft As Boolean
    Public Property FileName As String
    Public Property Command As String

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
