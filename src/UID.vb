''' <summary>
''' Keeps two strings behind Object-typed properties: each setter converts its argument to String,
''' and each getter returns that string.
''' </summary>
Public Class UID

    Private _uid As String
    Private _uidsdi As String
    Public Property UID As Object
        Get
            Return _uid
        End Get
        Set(value As Object)
            ' This implicit narrowing conversion runs at run time, so a value that cannot become a
            ' String throws InvalidCastException here.
            _uid = value
        End Set
    End Property
    Public Property UIDSDI As Object
        Get
            Return _uidsdi
        End Get
        Set(value As Object)
            _uidsdi = value
        End Set
    End Property
End Class
