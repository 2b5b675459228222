' Stand-in for Windows Media Player's ActiveX control, which has no host here. It plays nothing:
' it keeps the URL that it is given and shows it as its text, so that the loaded lesson is seen.
' The project's root namespace, AxWMPLib, is the control's namespace.
Public Class AxWindowsMediaPlayer
    Inherits System.Windows.Forms.Label
    Implements System.ComponentModel.ISupportInitialize

    Public Property OcxState As System.Windows.Forms.AxHost.State

    Public Property URL As String
        Get
            Return Text
        End Get
        Set(ByVal value As String)
            Text = value
        End Set
    End Property

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
