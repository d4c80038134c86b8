''' <summary>
''' Panel whose window uses composited painting to reduce flicker.
''' </summary>
Public Class NonFlickerPanel
    Inherits Panel
    Public Sub New()

    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get

            Dim cp As CreateParams = MyBase.CreateParams
            ' 0x2000000 is WS_EX_COMPOSITED, which double-buffers the panel together with its
            ' child controls.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

End Class
