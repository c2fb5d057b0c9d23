Imports Microsoft.Office.Interop.Outlook

''' <summary>
''' Tracks open Outlook explorers in a list shared by all instances, keyed by a counter that is
''' shared too.
''' </summary>
Public Class ExplorerHelperClass

    Private Shared intID As Integer
    Public Shared ExplorerList As ExplorerWrapperCollection = New ExplorerWrapperCollection()


    ' This sub will add a new explorer to the ExplorerList collection
    Public Sub AddExplorer(ByVal Explorer As Explorer)
        Addtrace("Adding Explorer Start")
        Try
            Dim newExplorer As ExplorerColWrapper = New ExplorerColWrapper()
            newExplorer.Explorer = Explorer
            Addtrace("Explorer Set")
            newExplorer.Key = intID
            Addtrace("Explorer Key - " & intID)
            ' Add the Explorer to the collection
            ExplorerList.Add(newExplorer, intID)
            ExplorerList(intID) = newExplorer
            Addtrace("Explorer added to the list")
            ' Incremented only after a successful add, so a failed add leaves this key for the
            ' next call.
            intID = intID + 1
        Catch ex As Exception
            ' Failures are logged and swallowed, so the caller cannot tell whether the explorer
            ' was added.
            Addtrace("Exception in AddExplorer: " & ex.ToString)
        End Try
        Addtrace("Adding Explorer End")
    End Sub

    ' This sub will deactivate an Explorer and remove it from the ExplorerList collection
    Public Sub KillExplorer(ByVal intID As Integer, ByVal expWrap As ExplorerColWrapper)
        Addtrace("Killing Explorer Start")
        Try
            ' Remove the Explorer from the collection
            Dim remExplorer As ExplorerColWrapper
            ' The intID parameter shadows the field, so this looks up the key passed in.
            remExplorer = ExplorerList.Item(intID)

            If Not remExplorer Is Nothing Then
                Addtrace("Explorer found in the collection")
                ExplorerList.Remove(intID)
                Addtrace("Explorer removed from the list")
            Else
                Addtrace("Explorer not found")
            End If

        Catch ex As Exception
            Addtrace("Exception in KillExplorer: " & ex.ToString())
        End Try

        Addtrace("Killing Explorer End")
    End Sub


End Class
