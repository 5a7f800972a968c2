''' <summary>
''' Holds an observer's initials and last name as two string properties, both starting as empty
''' strings so reads before any assignment return empty text rather than Nothing.
''' </summary>
Public Class Observer
    Private msInitials As String = String.Empty
    Private msLastName As String = String.Empty

    Public Property Initials() As String
        Get
            Return msInitials
        End Get
        Set(ByVal value As String)
            ' Stored unchanged, with no trimming or check, so Nothing can be assigned here and
            ' later returned.
            msInitials = value
        End Set
    End Property

    Public Property LastName() As String
        Get
            Return msLastName
        End Get
        Set(ByVal value As String)
            msLastName = value
        End Set
    End Property

End Class
