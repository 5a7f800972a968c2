' Stand-in for the Pocket PC's soft input panel (the on-screen keyboard of the .NET Compact
' Framework's Microsoft.WindowsCE.Forms). It is part of the device, so here it only keeps the
' panel's state: Enabled is set when the keyboard is shown or hidden, and VisibleDesktop is the
' part of a 240x320 screen, below the title bar and above the menu bar, that the panel leaves
' uncovered.

Namespace Microsoft.WindowsCE.Forms

    Public Class InputPanel

        Private Const DESKTOP_TOP As Integer = 26
        Private Const DESKTOP_WIDTH As Integer = 240
        Private Const DESKTOP_HEIGHT As Integer = 268
        Private Const PANEL_HEIGHT As Integer = 80

        Private mbEnabled As Boolean = False

        Public Event EnabledChanged As EventHandler

        Public Sub New()
        End Sub

        ''' <summary>
        ''' True while the panel is up. Changing it raises EnabledChanged.
        ''' </summary>
        Public Property Enabled() As Boolean
            Get
                Return mbEnabled
            End Get
            Set(ByVal Value As Boolean)
                If Value <> mbEnabled Then
                    mbEnabled = Value
                    RaiseEvent EnabledChanged(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The desktop left visible, in screen coordinates: the panel's height less while it is up.
        ''' </summary>
        Public ReadOnly Property VisibleDesktop() As Rectangle
            Get
                If mbEnabled Then
                    Return New Rectangle(0, DESKTOP_TOP, DESKTOP_WIDTH, DESKTOP_HEIGHT - PANEL_HEIGHT)
                Else
                    Return New Rectangle(0, DESKTOP_TOP, DESKTOP_WIDTH, DESKTOP_HEIGHT)
                End If
            End Get
        End Property

    End Class

End Namespace
