' Stand-in for the Windows Media Player ActiveX control (AxWMPLib.AxWindowsMediaPlayer), which
' can't be had without COM. It plays nothing and opens no connection: setting URL prints the
' address it would play, and settings.volume keeps the volume within 0 to 100.
Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Private address As String

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public ReadOnly Property settings As New PlayerSettings

        Public Property URL As String
            Get
                Return address
            End Get
            Set(ByVal value As String)
                address = value
                Console.WriteLine(value)
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PlayerSettings
        ' A new player starts at half volume.
        Private level As Integer = 50

        Public Property volume As Integer
            Get
                Return level
            End Get
            Set(ByVal value As Integer)
                level = Math.Max(0, Math.Min(100, value))
            End Set
        End Property
    End Class
End Namespace
