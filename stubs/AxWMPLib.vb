' Stand-in for AxWMPLib, the Windows Media Player control (not here): it shows the address it is
' pointed at and plays nothing.

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Label
        Implements ComponentModel.ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Property URL As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
