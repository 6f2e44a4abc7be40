''' <summary>
''' Holds one name string, stored and returned unchanged through the Name property.
''' </summary>
Public Class Class2
    Private mvarName As String

    Public Property Name() As String
        Get
            Return mvarName
        End Get
        Set(ByVal value As String)
            mvarName = value
        End Set
    End Property

End Class
