' Stand-in for Word (Microsoft.Office.Interop.Word) as the editor of Microsoft Outlook's item windows, written
' for this add-in: the document is the item's body text with a caret, and the hyperlinks put in it.
Namespace Microsoft.Office.Interop.Word

    Public Enum WdProtectionType
        wdNoProtection = -1
        wdAllowOnlyRevisions = 0
        wdAllowOnlyComments = 1
        wdAllowOnlyFormFields = 2
        wdAllowOnlyReading = 3
    End Enum

    Public Enum WdGoToItem
        wdGoToLine = 3
    End Enum

    Public Enum WdGoToDirection
        wdGoToLast = -1
        wdGoToFirst = 1
    End Enum

    Public Class Document
        Friend ReadOnly Item As Outlook.OutlookItem
        Private _caret As Integer

        Friend Sub New(item As Outlook.OutlookItem, isProtected As Boolean)
            Me.Item = item
            ProtectionType = If(isProtected, WdProtectionType.wdAllowOnlyReading, WdProtectionType.wdNoProtection)
            Application = New Application(New Selection(Me))
            Hyperlinks = New Hyperlinks(Me)
        End Sub

        Public Property ProtectionType As WdProtectionType
        Public ReadOnly Property Application As Application
        Public ReadOnly Property Hyperlinks As Hyperlinks

        ''' <summary>
        ''' The password is ignored and protection is always lifted. Word's Unprotect fails when the
        ''' document's password is wrong.
        ''' </summary>
        Public Sub Unprotect(Optional Password As Object = Nothing)
            ProtectionType = WdProtectionType.wdNoProtection
        End Sub

        Friend Property Caret As Integer
            Get
                Return Math.Min(_caret, Item.Body.Length) ' the body may have been edited in the window
            End Get
            Set(value As Integer)
                _caret = value
            End Set
        End Property

        ' Inserts text; the caret and the hyperlinks at or after that place move on.
        Friend Sub Insert(at As Integer, text As String)
            If ProtectionType <> WdProtectionType.wdNoProtection Then Throw New InvalidOperationException("This method or property is not available because the document is protected.")
            Dim caretBefore = Caret
            For Each link In Hyperlinks.List
                If link.Start >= at Then link.Start += text.Length
            Next
            Item.Body = Item.Body.Insert(at, text)
            Caret = If(caretBefore >= at, caretBefore + text.Length, caretBefore)
        End Sub
    End Class

    Public Class Application
        Friend Sub New(selection As Selection)
            Me.Selection = selection
        End Sub

        Public ReadOnly Property Selection As Selection
    End Class

    Public Class Selection
        Private ReadOnly Doc As Document

        Friend Sub New(doc As Document)
            Me.Doc = doc
        End Sub

        Public Sub TypeText(Text As String)
            Doc.Insert(Doc.Caret, Text)
        End Sub

        ' The caret, as a collapsed range.
        Public ReadOnly Property Range As Range
            Get
                Return New Range(Doc.Caret, Doc.Caret)
            End Get
        End Property

        Public Function [GoTo](Optional What As Object = Nothing, Optional Which As Object = Nothing, Optional Count As Object = Nothing, Optional Name As Object = Nothing) As Range
            ' Only a jump to the first line is supported, and any other What or Which throws here.
            ' Word's GoTo accepts other items and directions.
            If CType(What, WdGoToItem) <> WdGoToItem.wdGoToLine OrElse CType(Which, WdGoToDirection) <> WdGoToDirection.wdGoToFirst Then Throw New NotSupportedException("GoTo supports the first line only")
            Doc.Caret = 0
            Return Range
        End Function
    End Class

    Public Class Range
        Friend Sub New(start As Integer, [end] As Integer)
            Me.Start = start
            Me.End = [end]
        End Sub

        Public ReadOnly Property Start As Integer
        Public ReadOnly Property [End] As Integer
    End Class

    Public Class Hyperlinks
        Inherits Microsoft.Office.Interop.Outlook.OlList(Of Hyperlink)
        Private ReadOnly Doc As Document

        Friend Sub New(doc As Document)
            Me.Doc = doc
        End Sub

        ' Puts TextToDisplay (else the address) at the anchor as a link; the caret ends after it.
        Public Function Add(Anchor As Object, Optional Address As Object = Nothing, Optional SubAddress As Object = Nothing, Optional ScreenTip As Object = Nothing, Optional TextToDisplay As Object = Nothing, Optional Target As Object = Nothing) As Hyperlink
            Dim text = If(String.IsNullOrEmpty(CStr(TextToDisplay)), CStr(Address), CStr(TextToDisplay))
            ' Only the anchor's start is used, so text is inserted before a non-empty anchor
            ' instead of replacing it as in Word. Target is ignored.
            Dim at = DirectCast(Anchor, Range).Start
            Doc.Insert(at, text)
            Dim link As New Hyperlink With {.Start = at, .Address = CStr(Address), .SubAddress = CStr(SubAddress), .ScreenTip = CStr(ScreenTip), .TextToDisplay = text}
            List.Add(link)
            Doc.Caret = at + text.Length
            Return link
        End Function
    End Class

    Public Class Hyperlink
        Friend Start As Integer
        Public Property Address As String
        Public Property SubAddress As String
        Public Property ScreenTip As String
        Public Property TextToDisplay As String
    End Class

End Namespace
