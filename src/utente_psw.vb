''' <summary>
''' Holds a user name, password and path as three plain string properties, each read and written
''' straight through its own field with no checks, so any value never set stays Nothing.
''' </summary>
Public Class utente_psw
    Dim u As String
    Dim p As String
    Dim pa As String

    Public Property user() As String
        Get
            Return u
        End Get
        Set(ByVal value As String)
            u = value
        End Set
    End Property

    Public Property psw() As String
        Get
            Return p
        End Get
        Set(ByVal value As String)
            p = value
        End Set
    End Property

    Public Property path() As String
        Get
            Return pa
        End Get
        Set(ByVal value As String)
            pa = value
        End Set
    End Property

End Class
