' Holds a pair of strings, a name and a value, and reports only the name when the item is turned
' into text, so the value travels with the item without being shown.
Option Compare Text

Public Class GenericListItem

    Private msName As String = String.Empty
    Private msValue As String = String.Empty

    ''' <summary>
    ''' Both fields are already empty from their initializers, so a parameterless item returns empty
    ''' strings rather than Nothing until a caller assigns Nothing.
    ''' </summary>
    Public Sub New()
        msName = String.Empty
        msValue = String.Empty
    End Sub

    Public Sub New(ByVal vsName As String, ByVal vsValue As String)
        msName = vsName
        msValue = vsValue
    End Sub

    Public Property Name() As String
        Get
            Return msName
        End Get
        Set(ByVal vsName As String)
            msName = vsName
        End Set
    End Property

    Public Property Value() As String
        Get
            Return msValue
        End Get
        Set(ByVal vsValue As String)
            msValue = vsValue
        End Set
    End Property

    Public Overrides Function ToString() As String
        Return msName
    End Function

End Class
