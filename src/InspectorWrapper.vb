' Wraps one Outlook inspector window so it gets a toolbar button and is tracked in a shared list
' under a numeric key. InspectorHelperClass.AddInsp builds a wrapper, sets its Inspector (which
' classifies the open item) and Key, and stores it. The inspector's Activate event then builds the
' button, and its Close event removes the button, calls KillInsp to drop the wrapper from the
' list, and clears the reference. A button click passes the inspector, or a reply-all copy of it,
' to ExplorerColWrapper according to the item kind. Option Strict Off permits the late-bound calls
' on CurrentItem, such as Sent and ReplyAll.
Option Strict Off

Imports Outlook = Microsoft.Office.Interop.Outlook
Public Class InspectorWrapper

#Region "Declarations"

    ''' <summary>
    ''' Declared WithEvents so that the Activate and Close handlers below bind to whichever
    ''' inspector the Inspector property assigns.
    ''' </summary>
    Private WithEvents CurrentInsp As Outlook.Inspector = Nothing
    ''' <summary>
    ''' Set only by the Inspector setter: True for appointment or task items, which the click
    ''' handler treats alike.
    ''' </summary>
    Private forAppItem As Boolean
    Private forMailItem As Boolean

    ''' <summary>
    ''' Key of this wrapper in InspectorHelperClass.InspectorsList, also used as the suffix of the
    ''' button Tag so each wrapper's button can be found by tag.
    ''' </summary>
    Private _intID As Integer

    Dim WithEvents LanviNorButton As Microsoft.Office.Core.CommandBarButton
    Dim WithEvents LanviNorSignatureButton As Microsoft.Office.Core.CommandBarButton
    ''' <summary>
    ''' Holds either a bar this wrapper created (Word editor) or the inspector's built-in Standard
    ''' bar; RemoveToolbar deletes only the former.
    ''' </summary>
    Dim _cmdBar As Microsoft.Office.Core.CommandBar
    Private WithEvents WordButtonDalmevelInsertInfo As Microsoft.Office.Core.CommandBarButton
    Private WithEvents WordButtonDalmevelInsertSignature As Microsoft.Office.Core.CommandBarButton

#End Region


#Region "Properties"

    ''' <summary>
    ''' The Set narrows Long to Integer implicitly under Option Strict Off, so a value outside the
    ''' Integer range raises an overflow.
    ''' </summary>
    Property Key() As Long
        Get
            Return _intID
        End Get
        Set(ByVal Value As Long)
            _intID = Value
        End Set
    End Property


    Public Property Inspector() As Outlook.Inspector
        Get
            Return CurrentInsp
        End Get
        Set(ByVal Value As Outlook.Inspector)
            CurrentInsp = Value
            forAppItem = (TypeOf CurrentInsp.CurrentItem Is Outlook.AppointmentItem _
                                        OrElse TypeOf CurrentInsp.CurrentItem Is Outlook.TaskItem)
            forMailItem = (TypeOf CurrentInsp.CurrentItem Is Outlook.MailItem)
        End Set
    End Property

#End Region

#Region " Toolbar Support Code "

    Private Sub CurrentInsp_Activate() Handles CurrentInsp.Activate
        ' Activate can fire many times per window; CreateToolbarForCompose returns at once when
        ' _cmdBar is already set, so the button is built only once.
        CreateToolbarForCompose()
        If Not WordButtonDalmevelInsertSignature Is Nothing Then
            ' HasSignature returns False here, so this button stays hidden whenever it exists.
            WordButtonDalmevelInsertSignature.Visible = Me.HasSignature()
        End If
    End Sub

    Private Sub CurrentInsp_Close() Handles CurrentInsp.Close
        ' CurrentInsp is cleared only at the end because both trace lines still read its Caption.
        Addtrace("Closing the inspector Start with caption - " + CurrentInsp.Caption)
        RemoveToolbar()
        ' Passes this wrapper's own key so the helper removes the matching entry from the shared
        ' list.
        Globals.ThisAddIn.myApplicationWrapper.allInspectorHelper.KillInsp(_intID, Me)
        Addtrace("Closing the inspector End - " + CurrentInsp.Caption)
        CurrentInsp = Nothing
    End Sub

    Private Function HasSignature() As Boolean
        Return False
    End Function

    Public Sub CreateToolbarForCompose()
        If _cmdBar Is Nothing Then

            Addtrace("Creating toolbar Start")
            Dim blnHasSignature As Boolean
            Try
                blnHasSignature = Me.HasSignature()
                Dim standardCmdBar As Microsoft.Office.Core.CommandBar
                If CurrentInsp.EditorType = Outlook.OlEditorType.olEditorWord Then
                    For Each standardCmdBar In CurrentInsp.CommandBars
                        ' Case-insensitive match; any existing bar with this name in the same
                        ' inspector is hidden before a fresh one is added.
                        If String.Compare(standardCmdBar.Name, "DalmevelConferencing", True) = 0 Then
                            standardCmdBar.Visible = False
                        End If
                    Next standardCmdBar
                    ' Arguments are name, top position, not a menu bar, and temporary.
                    _cmdBar = CurrentInsp.CommandBars.Add("DalmevelConferencing", Microsoft.Office.Core.MsoBarPosition.msoBarTop, False, True)
                    _cmdBar.Visible = True
                    _cmdBar.RowIndex = -1
                    ' Inserted before position 1 as a temporary control, so it is the first button
                    ' on the new bar.
                    WordButtonDalmevelInsertInfo = _cmdBar.Controls.Add(Microsoft.Office.Core.MsoControlType.msoControlButton, Type.Missing, Type.Missing, 1, True)
                    If WordButtonDalmevelInsertInfo Is Nothing Then
                        ' Leaves the setup early; _cmdBar is already set, so later Activate events
                        ' do not retry.
                        Exit Try
                    End If
                    WordButtonDalmevelInsertInfo.Style = Microsoft.Office.Core.MsoButtonStyle.msoButtonIconAndCaption
                    PasteImage(WordButtonDalmevelInsertInfo, My.Resources.dalmevel_16x16, My.Resources.mask)
                    WordButtonDalmevelInsertInfo.Caption = "Insert Dalmevel Meeting Info"
                    ' For key 3 the tag is "Dalmevel3", the value the non-Word branch searches for
                    ' with FindControl.
                    WordButtonDalmevelInsertInfo.Tag = "Dalmevel" & _intID
                    WordButtonDalmevelInsertInfo.Visible = True
                    WordButtonDalmevelInsertInfo.Enabled = True
                Else
                    ' Non-Word editors reuse the built-in Standard bar instead of adding a new
                    ' one.
                    _cmdBar = CurrentInsp.CommandBars("Standard")
                    Dim LanviNorButtonDlg As Microsoft.Office.Core.CommandBarButton
                    Try
                        ' Looks up by tag across all command bars and deletes any button already
                        ' carrying this wrapper's tag, so a second copy is not added.
                        LanviNorButtonDlg = CurrentInsp.CommandBars.FindControl(, , "Dalmevel" & _intID)
                        If Not LanviNorButtonDlg Is Nothing Then
                            LanviNorButtonDlg.Delete(True)
                        End If
                        LanviNorButtonDlg = Nothing
                    Catch ex As Exception
                        Addtrace("Exception while deleting toolbar button LanviNor - " + ex.ToString())
                    End Try
                    ' Checked again on the Standard bar itself; a button is added only when no
                    ' control with the tag remains there.
                    If _cmdBar.FindControl(, , "Dalmevel" & _intID, , ) Is Nothing Then

                        LanviNorButton = _cmdBar.Controls.Add(Microsoft.Office.Core.MsoControlType.msoControlButton, , , , True)
                        With LanviNorButton
                            .Style = Microsoft.Office.Core.MsoButtonStyle.msoButtonIconAndCaption
                            .Picture = ExplorerColWrapper.getImage()
                            .Mask = ExplorerColWrapper.getMask()
                            .Caption = "Insert Dalmevel Meeting Info"
                            .Tag = "Dalmevel" & _intID
                            ' Starts a new group so the button is set apart from the built-in
                            ' controls before it.
                            .BeginGroup = True
                            .Visible = True
                            .Enabled = True
                        End With
                    End If

                End If
            Catch ex As Exception
                Addtrace("Exception while creating toolbar in CreateToolbarForCompose - " + ex.ToString())
            End Try
            Addtrace("Creating toolbar in CreateToolbarForCompose End")
        End If
    End Sub


    Public Function RemoveToolbar() As Boolean
        Addtrace("Removing toolbar Start- InspectorWrapper")
        ' Each button and the bar is removed in its own Try block so one failing deletion does not
        ' stop the rest; since every block swallows its error, the function returns True once
        ' these steps run.
        Try
            Try
                If Not WordButtonDalmevelInsertInfo Is Nothing Then
                    WordButtonDalmevelInsertInfo.Delete(True)
                    ' Releasing the COM reference and setting the field to Nothing lets
                    ' CreateToolbarForCompose rebuild later, because it tests these fields for
                    ' Nothing.
                    Runtime.InteropServices.Marshal.ReleaseComObject(WordButtonDalmevelInsertInfo)
                    WordButtonDalmevelInsertInfo = Nothing
                End If
            Catch
            End Try
            Try
                If Not WordButtonDalmevelInsertSignature Is Nothing Then
                    WordButtonDalmevelInsertSignature.Delete(True)
                    Runtime.InteropServices.Marshal.ReleaseComObject(WordButtonDalmevelInsertSignature)
                    WordButtonDalmevelInsertSignature = Nothing
                End If
            Catch
            End Try
            Try
                If Not LanviNorButton Is Nothing Then
                    LanviNorButton.Delete()
                    Runtime.InteropServices.Marshal.ReleaseComObject(LanviNorButton)
                    LanviNorButton = Nothing
                End If
            Catch
            End Try
            Try
                If Not LanviNorSignatureButton Is Nothing Then
                    LanviNorSignatureButton.Delete()
                    Runtime.InteropServices.Marshal.ReleaseComObject(LanviNorSignatureButton)
                    LanviNorSignatureButton = Nothing
                End If
            Catch
            End Try
            Try
                If Not _cmdBar Is Nothing Then
                    ' The shared Standard bar is only released, never deleted, because it belongs
                    ' to the inspector rather than to this wrapper.
                    If _cmdBar.Name.ToUpper <> "STANDARD" Then
                        _cmdBar.Delete()
                    End If
                    Runtime.InteropServices.Marshal.ReleaseComObject(_cmdBar)
                    _cmdBar = Nothing
                End If
            Catch
            End Try
        Catch ex As Exception
            Addtrace("Exception while removing toolbar in RemoveToolbar of InspectorWrapper - " + ex.ToString())
            Return False
        End Try
        Addtrace("Removing toolbar End - InspectorWrapper")
        Return True
    End Function

#End Region

    ''' <summary>
    ''' Sets a button face by placing the image and mask on the clipboard in the formats PasteFace
    ''' reads, then pasting.
    ''' </summary>
    Private Sub PasteImage(ByVal cbb As Microsoft.Office.Core._CommandBarButton, ByVal bmpImage As Image, ByVal imageMask As Image)

        Try
            'Grab the clipboard stuff
            Dim Buffer As Byte()
            Dim oData As New DataObject
            Dim MImageMemoryStream = New IO.MemoryStream
            Dim MImageStream = New IO.MemoryStream
            bmpImage.Save(MImageMemoryStream, System.Drawing.Imaging.ImageFormat.Bmp)
            Buffer = MImageMemoryStream.GetBuffer()
            ' Skips the 14-byte BMP file header so only the bitmap info and pixel data are stored;
            ' Length is used rather than the GetBuffer array size, which can be larger.
            MImageStream.Write(Buffer, 14, CInt(MImageMemoryStream.Length - 14))
            MImageMemoryStream.Position = 0
            oData.SetData("Toolbar Button Face", MImageStream)

            'Grab the clipboard stuff
            Dim MaskBuffer() As Byte

            Dim MMaskImageMemoryStream = New IO.MemoryStream
            Dim MMaskImageStream = New IO.MemoryStream
            imageMask.Save(MMaskImageMemoryStream, System.Drawing.Imaging.ImageFormat.Bmp)
            MaskBuffer = MMaskImageMemoryStream.GetBuffer()
            ' Same header stripping for the mask image, stored under the mask format.
            MMaskImageStream.Write(MaskBuffer, 14, CInt(MMaskImageMemoryStream.Length - 14))
            MMaskImageMemoryStream.Position = 0
            oData.SetData("Toolbar Button Mask", MMaskImageStream)

            'Put our data on the clipboard
            Clipboard.SetDataObject(oData)

            'Paste It!
            cbb.PasteFace()

            ' Emptied after pasting so the button images do not stay on the clipboard.
            Clipboard.Clear()


        Catch exp As Exception
            Addtrace("Exception: '{0}'" + exp.ToString())
        End Try
    End Sub

#Region "Tool Bar buttons Click Events"

    Private Sub LanviNorButton_Click(ByVal Ctrl As Microsoft.Office.Core.CommandBarButton, ByRef CancelDefault As Boolean) Handles LanviNorButton.Click
        Addtrace("Entering LanviNorButton_Click")
        Try
            If forAppItem Then
                ExplorerColWrapper.ScheduleDalmevelMeeting(Me.CurrentInsp, False, False)
            ElseIf forMailItem Then
                ' A sent mail cannot be edited, so a reply-all copy is opened and its inspector is
                ' passed on instead of the current one.
                If CurrentInsp.CurrentItem.Sent Then 'reply or forward case
                    Dim MailItemCopy As Outlook.MailItem = CurrentInsp.CurrentItem.ReplyAll
                    MailItemCopy.Display()
                    ExplorerColWrapper.ScheduleDalmevelMeeting(MailItemCopy.GetInspector, False, False)
                Else ' new message case
                    ExplorerColWrapper.ScheduleDalmevelMeeting(Me.CurrentInsp, False, False)
                End If
            Else
                ' Items that are neither appointment, task nor mail are passed as a one-element
                ' array to a different routine.
                ExplorerColWrapper.CreateDalmevelMeeting(New Object() {CurrentInsp.CurrentItem})
            End If
        Catch ex As Exception
            Addtrace("Exception in LanviNorButton_Click: " + ex.ToString())
        End Try
        Addtrace("Exiting LanviNorButton_Click")
    End Sub

    Private Sub WordButtonDalmevelInsertInfo_Click(ByVal Ctrl As Microsoft.Office.Core.CommandBarButton, ByRef CancelDefault As Boolean) Handles WordButtonDalmevelInsertInfo.Click
        ' Reuses the LanviNor handler; the control argument is not used there, and the literal
        ' False means any change to CancelDefault is discarded.
        LanviNorButton_Click(Nothing, False)
    End Sub
    Private Sub WordButtonDalmevelInsertSignature_Click(ByVal Ctrl As Microsoft.Office.Core.CommandBarButton, ByRef CancelDefault As Boolean) Handles WordButtonDalmevelInsertSignature.Click
        LanviNorSignatureButton_Click(Nothing, False)
    End Sub
    Private Sub LanviNorSignatureButton_Click(ByVal Ctrl As Microsoft.Office.Core.CommandBarButton, ByRef CancelDefault As Boolean) Handles LanviNorSignatureButton.Click
        Addtrace("Entering LanviNorSignatureButton_Click")
        Try
            ' Same call as for the info button except for the third argument, True.
            ExplorerColWrapper.ScheduleDalmevelMeeting(Me.CurrentInsp, False, True)
        Catch ex As Exception
            Addtrace("Exception in LanviNorSignatureButton_Click: " + ex.ToString())
        End Try
        Addtrace("Exiting LanviNorSignatureButton_Click")
    End Sub

#End Region

End Class
Public Class InspectorHelperClass
    ''' <summary>
    ''' Next key to hand out; it is per instance, while the list it indexes is Shared across all
    ''' instances.
    ''' </summary>
    Private intID As Integer
    Public Shared InspectorsList As Dictionary(Of Integer, InspectorWrapper) = New Dictionary(Of Integer, InspectorWrapper)

    Public Sub AddInsp(ByVal Inspector As Outlook.Inspector)
        Addtrace("Adding Inspector Start")
        Dim wrap As InspectorWrapper = Nothing
        ' A wrapper is created only when the current counter is not yet a key. For a first call
        ' the counter is 0: a wrapper with key 0 is stored and the counter becomes 1.
        InspectorsList.TryGetValue(intID, wrap)
        If Not wrap Is Nothing Then
        Else
            wrap = New InspectorWrapper
            wrap.Inspector = Inspector
            wrap.Key = intID
            InspectorsList.Add(intID, wrap)
            InspectorsList.Item(intID) = wrap
            Addtrace("Inspector added to the list")
            intID = intID + 1
        End If
        wrap = Nothing
        Addtrace("Adding Inspector End")
    End Sub

    ''' <summary>
    ''' The intID parameter hides the field of the same name, so the lookup uses the caller's key.
    ''' </summary>
    Public Sub KillInsp(ByVal intID As Integer, ByVal inspWrap As InspectorWrapper)
        Addtrace("Killing Inspector Start")
        Dim wrap As InspectorWrapper = Nothing
        InspectorsList.TryGetValue(intID, wrap)
        If Not wrap Is Nothing Then
            ' Removed before the scan below, so the closing inspector itself does not count as a
            ' remaining Word editor.
            InspectorsList.Remove(intID)
            Try
                If wrap.Inspector.EditorType = Outlook.OlEditorType.olEditorWord Then
                    Dim CurrentWordDocIsOpened As Boolean = False
                    Dim inspect As InspectorWrapper
                    For Each inspect In InspectorsList.Values
                        If inspect.Inspector.EditorType = Outlook.OlEditorType.olEditorWord Then
                            CurrentWordDocIsOpened = True
                            Exit For
                        End If
                    Next
                    ' Only when no remaining wrapped inspector uses the Word editor are the named
                    ' bars deleted from the closing inspector's command bars; each deletion has
                    ' its own Try so one failure does not end the loop.
                    If CurrentWordDocIsOpened = False Then
                        Dim standardCmdBar As Microsoft.Office.Core.CommandBar
                        For Each standardCmdBar In wrap.Inspector.CommandBars
                            Try
                                If String.Compare(standardCmdBar.Name, "DalmevelConferencing", True) = 0 Then
                                    standardCmdBar.Delete()
                                End If
                            Catch
                            End Try
                        Next standardCmdBar
                    End If
                End If
            Catch
            End Try
            Addtrace("Inspector removed from the list")
        End If
        wrap = Nothing
        Addtrace("Killing Inspector End")
    End Sub

End Class
