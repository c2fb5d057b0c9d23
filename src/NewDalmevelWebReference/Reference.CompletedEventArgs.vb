' Carries the outcome of each asynchronous remote call back to its handler, with one
' event-argument class per operation, each holding the call's raw result array next to the error,
' cancellation flag and caller state kept by AsyncCompletedEventArgs. Code in the same assembly
' builds an instance through the Friend constructor once a call finishes, passing the returned
' values as an Object array. A handler then reads Result, which first lets the base class throw if
' the call failed or was cancelled, and only then casts element 0 to that operation's response
' type. Handlers should therefore test Error and Cancelled before touching Result, because in
' either case the getter throws instead of returning Nothing. Every class below has the same
' shape, and only the type produced by Result differs.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace NewDalmevelWebReference
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over this class's constructor and getter instead
    ''' of into them. DesignerCategory("code") makes the IDE open the file in code view rather than
    ''' a designer surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pauseRecordingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Refers to the caller's array itself, so changes its creator makes to it later are
        ''' visible through Result. Only element 0 is ever read, and any further elements are kept
        ''' but never surfaced.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope limits construction to this assembly. A Nothing or empty results array is
        ''' accepted here without complaint and only fails later, when Result indexes into it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores these three values and exposes them as Error, Cancelled and
            ' UserState. Result relies on the first two to decide whether to throw.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PauseRecordingResponse
            Get
                ' Runs before any cast. If Error is set it throws a TargetInvocationException
                ' wrapping that error; otherwise, if Cancelled is True, it throws
                ' InvalidOperationException. Only when neither holds does the getter read the
                ' array.
                Me.RaiseExceptionIfNecessary
                ' Element 0 must be a PauseRecordingResponse or Nothing, and Nothing is returned
                ' as Nothing. Any other type raises InvalidCastException, an empty array raises
                ' IndexOutOfRangeException, and a Nothing array raises NullReferenceException.
                Return CType(Me.results(0),PauseRecordingResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class resumeRecordingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same role as in the other classes: element 0 is the only slot Result reads, and nothing
        ''' else in the class reassigns this field after the constructor.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor call has to come first in a VB constructor, so the error,
            ' cancellation and state values are in place before the array is stored.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ResumeRecordingResponse
            Get
                ' For example, with exception = Nothing and cancelled = True, this throws
                ' InvalidOperationException even when results(0) already holds a
                ' ResumeRecordingResponse.
                Me.RaiseExceptionIfNecessary
                ' CType is an explicit conversion, so it behaves the same under Option Strict Off.
                ' A mismatched element raises InvalidCastException here rather than a late-bound
                ' failure further on.
                Return CType(Me.results(0),ResumeRecordingResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class stopRecordingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stays as the constructor set it, so reading Result twice casts the same element and
        ''' returns the same object both times.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The userState passed here comes back unchanged through UserState, which lets a
            ' handler match this completion to the call that started it.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StopRecordingResponse
            Get
                ' When both an exception and cancelled = True are supplied, the error check wins:
                ' the thrown TargetInvocationException has that exception as its InnerException.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored object itself, not a copy, so a handler that alters the
                ' StopRecordingResponse alters what later reads of Result return.
                Return CType(Me.results(0),StopRecordingResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class createWebcastURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept alongside the base class's state for the life of the event arguments.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing cancelled = False and exception = Nothing is the only combination under
            ' which Result will reach its cast.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateWebcastURLResponse
            Get
                ' Error and Cancelled can be read without this check, so a handler that inspects
                ' them first avoids the exception entirely.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element produces a Nothing CreateWebcastURLResponse, so a successful
                ' call can still hand the handler Nothing.
                Return CType(Me.results(0),CreateWebcastURLResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class createWebcastPINCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The single-slot convention holds here too: results(0) carries the
        ''' CreateWebcastPINResponse and any other slots are ignored.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' No argument is validated, and the exception object is kept as given, so its type and
            ' stack trace reach the handler through Error.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateWebcastPINResponse
            Get
                ' Throwing here turns a failed or cancelled call into an exception at the point of
                ' reading, not a silent Nothing.
                Me.RaiseExceptionIfNecessary
                ' Index 0 is fixed, so a results array of length 0 throws IndexOutOfRangeException
                ' even after the error and cancellation checks pass.
                Return CType(Me.results(0),CreateWebcastPINResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class removeWebcastURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array is only referenced, never cloned, on its way in.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Follows the same order as the other constructors: base state first, then the results
            ' array.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoveWebcastURLResponse
            Get
                ' For example, with exception set to a timeout error, Result throws
                ' TargetInvocationException and Error still returns that timeout error directly.
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds for a RemoveWebcastURLResponse or any type derived from it.
                Return CType(Me.results(0),RemoveWebcastURLResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class removeWebcastPINCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Read solely by Result, through index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Cancelled is taken as given, so a True value here makes every later read of Result
            ' throw, whatever the array holds.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoveWebcastPINResponse
            Get
                ' Must stay ahead of the cast, because a failed call may leave results as Nothing
                ' and indexing it would hide the real error behind a NullReferenceException.
                Me.RaiseExceptionIfNecessary
                ' Yields a RemoveWebcastPINResponse, or Nothing when element 0 is Nothing.
                Return CType(Me.results(0),RemoveWebcastPINResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getWebcastURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds whatever the creator passed, including Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The three base values cannot be changed after this call, since
            ' AsyncCompletedEventArgs exposes them read-only.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetWebcastURLResponse
            Get
                ' Rechecked on every read, so each access to Result throws again for a failed or
                ' cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to GetWebcastURLResponse; a value of an unrelated type raises
                ' InvalidCastException at this line.
                Return CType(Me.results(0),GetWebcastURLResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getUserNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to hold a GetUserNameResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Hands the error, the cancellation flag and the caller state to
            ' AsyncCompletedEventArgs before the array is kept.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetUserNameResponse
            Get
                ' The check order is error first, then cancellation, matching every other Result
                ' getter here.
                Me.RaiseExceptionIfNecessary
                ' No null test follows the cast, so callers must handle a Nothing
                ' GetUserNameResponse themselves.
                Return CType(Me.results(0),GetUserNameResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getEntityByRoomKeyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept by reference for Result to cast on demand.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Friend access means code outside this assembly can read these arguments but cannot
            ' create them.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetEntityByRoomKeyResponse
            Get
                ' An exception raised here comes from the base class, not from this getter's own
                ' logic.
                Me.RaiseExceptionIfNecessary
                ' Reads element 0 each time instead of caching it, so a later change to results(0)
                ' by the array's owner shows up on the next read.
                Return CType(Me.results(0),GetEntityByRoomKeyResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getRoomProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same single-slot layout: results(0) carries the GetRoomProfileResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' A Nothing userState is allowed and comes back as Nothing through UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetRoomProfileResponse
            Get
                ' Keeps Result from exposing a partial or stale response when the call did not
                ' complete normally.
                Me.RaiseExceptionIfNecessary
                ' A stored value of another response type, for example a SetRoomProfileResponse,
                ' fails this cast with InvalidCastException unless it derives from
                ' GetRoomProfileResponse.
                Return CType(Me.results(0),GetRoomProfileResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class setRoomProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Set once in the constructor and only read afterwards.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps these values and makes them available to every handler of the
            ' event.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetRoomProfileResponse
            Get
                ' For example, with exception = Nothing and cancelled = False, this returns
                ' without effect and the cast below runs.
                Me.RaiseExceptionIfNecessary
                ' Returns a SetRoomProfileResponse taken from the first array slot.
                Return CType(Me.results(0),SetRoomProfileResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class removeRoomProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only the first element is used.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Takes the same four arguments in the same order as every other constructor here.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoveRoomProfileResponse
            Get
                ' Reaching the next line means both Error is Nothing and Cancelled is False.
                Me.RaiseExceptionIfNecessary
                ' InvalidCastException here means element 0 held a type other than
                ' RemoveRoomProfileResponse.
                Return CType(Me.results(0),RemoveRoomProfileResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class removeModeratorURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the value array for one completed call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Base state first, array second, as in the other classes.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoveModeratorURLResponse
            Get
                ' Turns a recorded failure into TargetInvocationException whose InnerException is
                ' the original error.
                Me.RaiseExceptionIfNecessary
                ' Gives back a RemoveModeratorURLResponse, or Nothing if element 0 is Nothing.
                Return CType(Me.results(0),RemoveModeratorURLResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getModeratorURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Read at index 0 only.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState are fixed from this point on.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetModeratorURLResponse
            Get
                ' A cancellation with no error surfaces as InvalidOperationException at this call.
                Me.RaiseExceptionIfNecessary
                ' Casts results(0) to GetModeratorURLResponse and does nothing else with the
                ' array.
                Return CType(Me.results(0),GetModeratorURLResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getModeratorURLWithTokenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the array unchanged.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Accepts any exception instance, which Result later wraps rather than rethrows.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetModeratorURLWithTokenResponse
            Get
                ' Guards the cast so that only a completed, uncancelled call yields a value.
                Me.RaiseExceptionIfNecessary
                ' Expects a GetModeratorURLWithTokenResponse; a GetModeratorURLResponse in this
                ' slot fails unless it derives from this type.
                Return CType(Me.results(0),GetModeratorURLWithTokenResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class createModeratorPINCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-slot convention: the CreateModeratorPINResponse sits at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the base values before the array, the order VB requires.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateModeratorPINResponse
            Get
                ' Throws on every read while Error is set, not just the first.
                Me.RaiseExceptionIfNecessary
                ' Yields the CreateModeratorPINResponse or Nothing.
                Return CType(Me.results(0),CreateModeratorPINResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class removeModeratorPINCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Shared by reference with the creator.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' A cancelled call can still carry an exception, and Result then reports the exception
            ' rather than the cancellation.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoveModeratorPINResponse
            Get
                ' Stops the getter before indexing when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Element 0 converted to RemoveModeratorPINResponse.
                Return CType(Me.results(0),RemoveModeratorPINResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getConferenceIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds results for Result, index 0 only.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The four values fully determine how Result behaves.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetConferenceIDResponse
            Get
                ' For example, with cancelled = True and exception = Nothing, a handler gets
                ' InvalidOperationException, while Cancelled returns True without throwing.
                Me.RaiseExceptionIfNecessary
                ' Returns GetConferenceIDResponse from the first slot.
                Return CType(Me.results(0),GetConferenceIDResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class generateAuthTokenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept as supplied.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Base class state is fixed here.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GenerateAuthTokenResponse
            Get
                ' Error takes precedence over Cancelled when both are set.
                Me.RaiseExceptionIfNecessary
                ' Cast to GenerateAuthTokenResponse; an element of another type raises
                ' InvalidCastException.
                Return CType(Me.results(0),GenerateAuthTokenResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class createScheduledRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' One slot read, at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Same initialization order as the other classes.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateScheduledRoomResponse
            Get
                ' Prevents a cast on results that may not exist after a failure.
                Me.RaiseExceptionIfNecessary
                ' Produces the CreateScheduledRoomResponse or Nothing.
                Return CType(Me.results(0),CreateScheduledRoomResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getPortalFeaturesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Here element 0 holds a whole array, not a single response object.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Accepts the same arguments as the single-object variants.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PortalFeature()
            Get
                ' Applies the same error-then-cancellation check before the array is touched.
                Me.RaiseExceptionIfNecessary
                ' Succeeds for a PortalFeature array or, by array covariance, an array of a
                ' derived element type. An Object() that merely contains PortalFeature items does
                ' not convert and raises InvalidCastException. The array itself is returned, so
                ' changes to its items are seen by later reads.
                Return CType(Me.results(0),PortalFeature())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getActiveSessionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 carries the GetActiveSessionsResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the error, the cancellation flag and the caller state in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetActiveSessionsResponse
            Get
                ' Throws before the cast for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns GetActiveSessionsResponse from the first slot.
                Return CType(Me.results(0),GetActiveSessionsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class logoutAllOtherSessionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept by reference.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Same constructor pattern as every other class here.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LogoutAllOtherSessionsResponse
            Get
                ' For example, a recorded error here surfaces as TargetInvocationException, not as
                ' the error's own type, so catch blocks must unwrap InnerException.
                Me.RaiseExceptionIfNecessary
                ' Cast to LogoutAllOtherSessionsResponse.
                Return CType(Me.results(0),LogoutAllOtherSessionsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class disconnectConferenceAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' One-slot results array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Base state set first.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As disconnectConferenceAllResponse
            Get
                ' Guards the cast exactly as in the other getters.
                Me.RaiseExceptionIfNecessary
                ' Element 0 must be a disconnectConferenceAllResponse or Nothing.
                Return CType(Me.results(0),disconnectConferenceAllResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class muteAudioClientAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Read only at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the three base values before the array.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As muteAudioClientAllResponse
            Get
                ' Throws while Error is set or Cancelled is True.
                Me.RaiseExceptionIfNecessary
                ' Returns the muteAudioClientAllResponse held at index 0.
                Return CType(Me.results(0),muteAudioClientAllResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class muteVideoServerAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept unchanged for Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Same four arguments, in the same order.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As muteVideoServerAllResponse
            Get
                ' No value is returned after a failure or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Converts the first element to muteVideoServerAllResponse.
                Return CType(Me.results(0),muteVideoServerAllResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class muteVideoClientAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-slot convention.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Base state first.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As muteVideoClientAllResponse
            Get
                ' Same error-first check as elsewhere.
                Me.RaiseExceptionIfNecessary
                ' Yields a muteVideoClientAllResponse, or Nothing.
                Return CType(Me.results(0),muteVideoClientAllResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getOnetimeAccessUrlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 holds an OnetimeAccessResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the base values.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As OnetimeAccessResponse
            Get
                ' Throws for a failed or cancelled call before any indexing.
                Me.RaiseExceptionIfNecessary
                ' The result type name differs from the class name, so the cast target is
                ' OnetimeAccessResponse, not a type named after the operation.
                Return CType(Me.results(0),OnetimeAccessResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getRoomAccessOptionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds an array of RoomAccessOption.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Same constructor pattern.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RoomAccessOption()
            Get
                ' Runs the error and cancellation check before the array slot is read.
                Me.RaiseExceptionIfNecessary
                ' Like the PortalFeature case, this needs a real RoomAccessOption array, or one of
                ' a derived element type, in element 0; a Nothing element returns Nothing instead
                ' of an empty array.
                Return CType(Me.results(0),RoomAccessOption())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getPortalPrefixCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 holds a PortalPrefixResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Base state set first.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PortalPrefixResponse
            Get
                ' Throws when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' The cast target is PortalPrefixResponse, whose name again differs from the class
                ' name.
                Return CType(Me.results(0),PortalPrefixResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getLoginAndWelcomeBannerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' One slot used.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the three base values.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As getLoginAndWelcomeBannerResponse
            Get
                ' Same guard as the other getters.
                Me.RaiseExceptionIfNecessary
                ' Returns getLoginAndWelcomeBannerResponse from the first slot.
                Return CType(Me.results(0),getLoginAndWelcomeBannerResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getUserAccountTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Read only at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Same initialization order as every class above.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As getUserAccountTypeResponse
            Get
                ' Error is checked first, then Cancelled, before any value is returned.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to getUserAccountTypeResponse. A Nothing element returns Nothing
                ' and any other type raises InvalidCastException.
                Return CType(Me.results(0),getUserAccountTypeResponse)
            End Get
        End Property
    End Class
    
End Namespace
