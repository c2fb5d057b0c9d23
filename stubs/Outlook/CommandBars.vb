' Stand-in for the Office command bars (Microsoft.Office.Core) of Microsoft Outlook's windows, written for
' this add-in: bars and controls held in memory; each window shows its visible bars as ToolStrips.
Imports System.Reflection

Namespace Microsoft.Office.Core

    Public Enum MsoBarPosition
        msoBarLeft = 0
        msoBarTop = 1
        msoBarRight = 2
        msoBarBottom = 3
        msoBarFloating = 4
        msoBarPopup = 5
        msoBarMenuBar = 6
    End Enum

    Public Enum MsoControlType
        msoControlCustom = 0
        msoControlButton = 1
        msoControlPopup = 10
    End Enum

    Public Enum MsoButtonStyle
        msoButtonAutomatic = 0
        msoButtonIcon = 1
        msoButtonCaption = 2
        msoButtonIconAndCaption = 3
    End Enum

    <Flags> Public Enum MsoBarProtection
        msoBarNoProtection = 0
        msoBarNoCustomize = 1
        msoBarNoResize = 2
        msoBarNoMove = 4
        msoBarNoChangeVisible = 8
        msoBarNoChangeDock = 16
        msoBarNoVerticalDock = 32
        msoBarNoHorizontalDock = 64
    End Enum

    Public Class CommandBars
        Implements IEnumerable
        Friend ReadOnly List As New List(Of CommandBar)
        Friend Changed As Action ' set by the window that shows these bars
        Public Event OnUpdate()

        ''' <summary>
        ''' MenuBar and Temporary are ignored here, whereas in Office MenuBar True replaces the
        ''' active menu bar and Temporary decides whether the bar is kept when the application
        ''' closes.
        ''' </summary>
        Public Function Add(Optional Name As Object = Nothing, Optional Position As Object = Nothing, Optional MenuBar As Object = Nothing, Optional Temporary As Object = Nothing) As CommandBar
            Dim bar As New CommandBar(Me, If(Given(Name), CStr(Name), "Custom " & (List.Count + 1)), If(Given(Position), CType(Position, MsoBarPosition), MsoBarPosition.msoBarTop))
            List.Add(bar)
            Return bar
        End Function

        ' By name (CommandBars("Standard")) or by 1-based index.
        Default Public ReadOnly Property Item(Index As Object) As CommandBar
            Get
                If Not TypeOf Index Is String Then Return List(CInt(Index) - 1)
                Dim bar = List.Find(Function(b) String.Equals(b.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
                If bar Is Nothing Then Throw New ArgumentException("No command bar named " & CStr(Index))
                Return bar
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        ' Searches every bar and its popups.
        Public Function FindControl(Optional Type As Object = Nothing, Optional Id As Object = Nothing, Optional Tag As Object = Nothing, Optional Visible As Object = Nothing) As CommandBarControl
            For Each bar In List
                Dim found = bar.Controls.Find(Type, Id, Tag, Visible, True)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return List.ToArray().GetEnumerator() ' a copy: callers delete bars while walking them
        End Function

        Friend Sub RaiseUpdate()
            RaiseEvent OnUpdate()
        End Sub

        ' Every change to a bar or control of these bars: the window redraws them and add-ins hear OnUpdate.
        Friend Sub Notify()
            If Changed IsNot Nothing Then Changed()
            RaiseEvent OnUpdate()
        End Sub

        Friend Shared Function Given(value As Object) As Boolean
            Return value IsNot Nothing AndAlso Not TypeOf value Is Missing
        End Function
    End Class

    Public Class CommandBar
        Friend ReadOnly Bars As CommandBars
        Private _visible As Boolean

        Friend Sub New(bars As CommandBars, name As String, position As MsoBarPosition)
            Me.Bars = bars
            Me.Name = name
            Me.Position = position
            Controls = New CommandBarControls(Me)
        End Sub

        Public Property Name As String
        ''' <summary>
        ''' Read-only in this stub; in Office a bar's Position can be set, which docks or floats it.
        ''' </summary>
        Public ReadOnly Property Position As MsoBarPosition
        Public Property RowIndex As Integer
        Public Property Protection As MsoBarProtection
        Public ReadOnly Property Controls As CommandBarControls

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Bars.Notify()
            End Set
        End Property

        Public Function FindControl(Optional Type As Object = Nothing, Optional Id As Object = Nothing, Optional Tag As Object = Nothing, Optional Visible As Object = Nothing, Optional Recursive As Object = Nothing) As CommandBarControl
            Return Controls.Find(Type, Id, Tag, Visible, CommandBars.Given(Recursive) AndAlso CBool(Recursive))
        End Function

        Public Sub Delete()
            Bars.List.Remove(Me)
            Bars.Notify()
        End Sub
    End Class

    Public Class CommandBarControls
        Inherits Microsoft.Office.Interop.Outlook.OlList(Of CommandBarControl)
        Friend ReadOnly Bar As CommandBar ' the bar the controls (or their popup) stand on

        Friend Sub New(bar As CommandBar)
            Me.Bar = bar
        End Sub

        ''' <summary>
        ''' Parameter and Temporary are ignored here; in Office, Temporary controls are removed when
        ''' the application closes.
        ''' </summary>
        Public Function Add(Optional Type As Object = Nothing, Optional Id As Object = Nothing, Optional Parameter As Object = Nothing, Optional Before As Object = Nothing, Optional Temporary As Object = Nothing) As CommandBarControl
            Dim control As CommandBarControl
            Dim kind = If(CommandBars.Given(Type), CType(Type, MsoControlType), MsoControlType.msoControlButton)
            Select Case kind
                Case MsoControlType.msoControlButton : control = New CommandBarButton(Me)
                Case MsoControlType.msoControlPopup : control = New CommandBarPopup(Me)
                ' Only buttons and popups can be added here, while Office also adds edit boxes,
                ' drop-downs and combo boxes.
                Case Else : Throw New NotSupportedException("Control type " & kind.ToString())
            End Select
            If CommandBars.Given(Id) Then control.Id = CInt(Id)
            List.Insert(If(CommandBars.Given(Before), Math.Min(CInt(Before) - 1, List.Count), List.Count), control)
            Bar.Bars.Notify()
            Return control
        End Function

        Friend Function Find(type As Object, id As Object, tag As Object, visible As Object, recursive As Boolean) As CommandBarControl
            For Each control In List
                If (Not CommandBars.Given(type) OrElse control.Type = CType(type, MsoControlType)) AndAlso
                   (Not CommandBars.Given(id) OrElse control.Id = CInt(id)) AndAlso
                   (Not CommandBars.Given(tag) OrElse control.Tag = CStr(tag)) AndAlso
                   (Not CommandBars.Given(visible) OrElse Not CBool(visible) OrElse control.Visible) Then Return control
                If recursive AndAlso TypeOf control Is CommandBarPopup Then
                    Dim found = DirectCast(control, CommandBarPopup).Controls.Find(type, id, tag, visible, True)
                    If found IsNot Nothing Then Return found
                End If
            Next
            Return Nothing
        End Function
    End Class

    Public MustInherit Class CommandBarControl
        Friend ReadOnly Parent As CommandBarControls
        Friend BuiltIn As Action ' the own job of Outlook's built-in controls
        Private _visible As Boolean = True

        Friend Sub New(parent As CommandBarControls, type As MsoControlType)
            Me.Parent = parent
            Me.Type = type
        End Sub

        Public ReadOnly Property Type As MsoControlType
        Public Property Id As Integer = 1 ' the id of every custom control
        Public Property Caption As String = ""
        Public Property Tag As String = ""
        Public Property Priority As Integer
        Public Property BeginGroup As Boolean
        Public Property Enabled As Boolean = True

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Parent.Bar.Bars.Notify()
            End Set
        End Property

        Public Overridable Sub Execute()
            If BuiltIn IsNot Nothing Then BuiltIn()
        End Sub

        Public Sub Delete(Optional Temporary As Object = Nothing)
            Parent.List.Remove(Me)
            Parent.Bar.Bars.Notify()
        End Sub
    End Class

    Public Interface _CommandBarButton
        Sub PasteFace()
    End Interface

    Public Class CommandBarButton
        Inherits CommandBarControl
        Implements _CommandBarButton
        Friend Face As Image ' pasted by PasteFace

        Public Event Click(Ctrl As CommandBarButton, ByRef CancelDefault As Boolean)

        Friend Sub New(parent As CommandBarControls)
            MyBase.New(parent, MsoControlType.msoControlButton)
        End Sub

        Public Property Style As MsoButtonStyle
        Public Property Picture As stdole.IPictureDisp
        Public Property Mask As stdole.IPictureDisp

        Public Overrides Sub Execute()
            Dim cancel As Boolean
            RaiseEvent Click(Me, cancel)
            If Not cancel Then MyBase.Execute()
        End Sub

        ' Takes the face and its mask from the clipboard, as bitmaps without their file header;
        ' white in the mask is transparent.
        Public Sub PasteFace() Implements _CommandBarButton.PasteFace
            Dim data = Clipboard.GetDataObject()
            Dim face = New Bitmap(Dib(data.GetData("Toolbar Button Face")))
            Dim mask = Dib(data.GetData("Toolbar Button Mask"))
            For x = 0 To Math.Min(face.Width, mask.Width) - 1
                For y = 0 To Math.Min(face.Height, mask.Height) - 1
                    If mask.GetPixel(x, y).GetBrightness() > 0.5 Then face.SetPixel(x, y, Color.Transparent)
                Next
            Next
            Me.Face = face
            Parent.Bar.Bars.Notify()
        End Sub

        Private Shared Function Dib(data As Object) As Bitmap
            Dim bits = DirectCast(data, IO.Stream)
            bits.Position = 0
            Dim dibBytes(CInt(bits.Length) - 1) As Byte
            bits.Read(dibBytes, 0, dibBytes.Length)
            Dim headerSize = BitConverter.ToInt32(dibBytes, 0), bitCount = BitConverter.ToInt16(dibBytes, 14)
            Dim colors = BitConverter.ToInt32(dibBytes, 32)
            If colors = 0 AndAlso bitCount <= 8 Then colors = 1 << bitCount
            Dim masks = If(headerSize = 40 AndAlso BitConverter.ToInt32(dibBytes, 16) = 3, 12, 0)
            Dim file As New IO.MemoryStream
            file.Write({66, 77}, 0, 2) ' "BM"
            file.Write(BitConverter.GetBytes(14 + dibBytes.Length), 0, 4)
            file.Write(BitConverter.GetBytes(0), 0, 4)
            file.Write(BitConverter.GetBytes(14 + headerSize + masks + colors * 4), 0, 4)
            file.Write(dibBytes, 0, dibBytes.Length)
            Return New Bitmap(file)
        End Function
    End Class

    Public Class CommandBarPopup
        Inherits CommandBarControl

        Friend Sub New(parent As CommandBarControls)
            MyBase.New(parent, MsoControlType.msoControlPopup)
            Controls = New CommandBarControls(parent.Bar)
        End Sub

        Public ReadOnly Property Controls As CommandBarControls
    End Class

End Namespace
