''' <summary>
''' Holds the phone numbers that SmsControl.Send joins into its request, as TelNumbersItem objects
''' in the CollectionBase inner list. The string overloads wrap each number in a new item.
''' Duplicates are kept, and the order in which numbers are added is the order in which they are
''' sent.
''' </summary>
Public Class ToolBoxItemCollection
    Inherits CollectionBase

    Public Function Add(ByVal value As String) As TelNumbersItem

        Dim T As New TelNumbersItem
        T.TelNumber = value
        InnerList.Add(T)
        Return T

    End Function

    ''' <summary>
    ''' The item is stored as given, so one instance added twice appears twice.
    ''' </summary>
    Public Function Add(ByVal value As TelNumbersItem) As TelNumbersItem
        InnerList.Add(value)
        Return value
    End Function

    Public Sub AddRange(ByVal values As String())

        Dim tel As TelNumbersItem

        For Each v As String In values

            tel = New TelNumbersItem
            tel.TelNumber = v

            InnerList.Add(tel)

        Next

    End Sub

    Public Sub AddRange(ByVal values As TelNumbersItem())
        InnerList.AddRange(values)
    End Sub


    ''' <summary>
    ''' Matching uses Equals, which TelNumbersItem does not override, so only that same instance is
    ''' removed; an item that is not present is ignored.
    ''' </summary>
    Public Sub Remove(ByVal value As TelNumbersItem)
        InnerList.Remove(value)
    End Sub

    Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As TelNumbersItem
        Get
            Return InnerList(index)
        End Get
    End Property

    ''' <summary>
    ''' A linear search returns the first item whose number matches exactly; when nothing matches,
    ''' the property ends without a Return and yields Nothing.
    ''' </summary>
    Default Public Overloads ReadOnly Property Item(ByVal TelNumber As String) As TelNumbersItem
        Get
            Dim I As TelNumbersItem
            For Each I In InnerList
                If I.TelNumber = TelNumber Then Return I
            Next
        End Get
    End Property

    Public Function Contains(ByVal value As TelNumbersItem) As Boolean
        Return InnerList.Contains(value)
    End Function

End Class

''' <summary>
''' A mutable holder for one phone number string.
''' </summary>
Public Class TelNumbersItem

    Private _TelNumber As String

    Public Sub New()

    End Sub

    Public Sub New(ByVal TelNumber As String)
        _TelNumber = TelNumber
    End Sub

    Public Property TelNumber() As String
        Get
            Return _TelNumber
        End Get
        Set(ByVal Value As String)
            _TelNumber = Value
        End Set
    End Property

End Class
