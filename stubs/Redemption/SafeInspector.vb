' Stand-in for Redemption (RedemptionLoader and SafeInspector over a Microsoft Outlook item window), written for
' this add-in, from the Outlook object model's public members only.
Option Strict Off
Imports Microsoft.Office.Interop.Outlook

Namespace Redemption

    Public NotInheritable Class RedemptionLoader
        Public Shared Function new_SafeInspector() As SafeInspector
            Return New SafeInspector()
        End Function
    End Class

    Public Class SafeInspector
        ' The Outlook Inspector it works on.
        Public Property Item As Inspector

        ' The window's Word document; Nothing when it uses the plain editor.
        Public ReadOnly Property WordEditor As Object
            Get
                Return Item.WordEditor
            End Get
        End Property

        ' The item's plain body.
        Public Property Text As String
            Get
                Return Item.CurrentItem.Body
            End Get
            Set(value As String)
                Item.CurrentItem.Body = value
            End Set
        End Property

        ' Activating the window puts the caret in its body.
        Public Sub FocusEditor()
            DirectCast(Item, _Inspector).Activate()
        End Sub
    End Class

End Namespace
