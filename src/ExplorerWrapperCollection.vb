''' <summary>
''' Keeps ExplorerColWrapper objects by integer key in the base class's hashtable; Add throws on a
''' key that is already present, while the Item setter adds or replaces, reading an absent key gives
''' Nothing, and removing an absent key does nothing.
''' </summary>
Public Class ExplorerWrapperCollection
    Inherits System.Collections.DictionaryBase

    Public Sub Add(ByVal myWrap As ExplorerColWrapper, ByVal myKey As Integer)
        Dictionary.Add(myKey, myWrap)
    End Sub

    Default Public Property Item(ByVal theKey As Integer) As ExplorerColWrapper
        Get
            Return TryCast(Dictionary.Item(theKey), ExplorerColWrapper)
        End Get
        Set(ByVal value As ExplorerColWrapper)
            Dictionary.Item(theKey) = value
        End Set
    End Property

    Public Sub Remove(ByVal theKey As Integer)
        Dictionary.Remove(theKey)
    End Sub
End Class
