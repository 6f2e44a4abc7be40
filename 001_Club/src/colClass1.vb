''' <summary>
''' Keeps each new Class2 in two stores, a keyed Collection for lookup and the inherited list, and
''' Clear empties both.
''' </summary>
Public Class colClass1 : Inherits CollectionBase
    Private mCol As New Collection
    Public Function Add(ByVal Key As String, ByVal Name As String) As Class2

        Dim objNewMember As New Class2
        objNewMember.Name = Name
        ' A duplicate key throws here before List.Add runs, so neither store gains the member.
        mCol.Add(objNewMember, Key)
        List.Add(objNewMember)
        Return objNewMember

    End Function

    Default Public ReadOnly Property Item(ByVal Key As String) As Class2
        Get
            Return mCol(Key)
        End Get
    End Property

    Protected Overrides Sub OnClearComplete()
        mCol.Clear()
    End Sub

End Class
