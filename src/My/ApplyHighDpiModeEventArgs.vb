' Event data holding one HighDpiMode value, set by the constructor; handlers can replace it
' through the public setter on the shared instance.
Namespace My
    Public Class ApplyHighDpiModeEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' Backing field, written only through the HighDpiMode setter.
        ''' </summary>
        Private _HighDpiMode As HighDpiMode

        Public Sub New(highDpiMode As HighDpiMode)
            Me.HighDpiMode = highDpiMode
        End Sub

        Public Property HighDpiMode As HighDpiMode
            Get
                Return _HighDpiMode
            End Get
            Set(value As HighDpiMode)
                _HighDpiMode = value
            End Set
        End Property
    End Class
End Namespace
