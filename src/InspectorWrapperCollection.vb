' Stores InspectorWrapper objects by integer key, passing add, indexed read and write, and removal
' directly to the inherited dictionary.
Imports Microsoft.Office.Tools
Imports Microsoft.Office.Interop.Outlook

Public Class InspectorWrapperCollection
    Inherits System.Collections.DictionaryBase

    Public Sub Add(ByVal myWrap As InspectorWrapper, ByVal myKey As Integer)
        ' A key already present throws rather than being replaced; use the indexer's setter to
        ' overwrite.
        Dictionary.Add(myKey, myWrap)
    End Sub

    Default Public Property GetItem(ByVal theKey As Integer) As InspectorWrapper
        Get
            Return TryCast(Dictionary.Item(theKey), InspectorWrapper)
        End Get
        Set(ByVal value As InspectorWrapper)
            Dictionary.Item(theKey) = value
        End Set
    End Property
    Public Sub Remove(ByVal theKey As Integer)
        Dictionary.Remove(theKey)
    End Sub
End Class
