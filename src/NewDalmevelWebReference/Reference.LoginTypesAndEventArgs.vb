' Defines the XML message classes for a user service's login-related data, plus one
' completion-argument class for each asynchronous service operation. The data classes are property
' bags whose attributes steer XmlSerializer: which elements are written as nil, how an array
' becomes repeated sibling elements, and how a Specified flag decides whether a date is written at
' all. Each completion class is built from the raw results array, any error, a cancellation flag
' and the caller's state token. Its Result property first rethrows a recorded failure or
' cancellation, then casts the first array element to that operation's response type. Code in this
' assembly that builds these arguments must therefore put the response object at index 0.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace NewDalmevelWebReference
    
    ''' <summary>
    ''' Carries the welcome banner text, the recorded login attempts and an optional password expiry
    ''' date. AnonymousType:=true makes XmlSerializer treat it as the inline type of an element
    ''' rather than a named schema type. The namespace setting places its child elements in the user
    ''' service's XML namespace, so elements in another namespace are not matched to these
    ''' properties. Serializable also permits runtime serialization, and DebuggerStepThrough makes
    ''' the debugger step over its accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class WelcomeBannerContent
        
        ''' <summary>
        ''' Holds the banner text. Its property is marked IsNullable:=true, so a Nothing value is
        ''' written as an empty element flagged xsi:nil="true" instead of being left out, and a nil
        ''' element read back yields Nothing.
        ''' </summary>
        Private welcomeBannerTextField As String
        
        ''' <summary>
        ''' Holds the login attempts in the order they appear in the message. Its property maps each
        ''' item to its own LoginAttempt element with no wrapping element: an array of three
        ''' attempts is written as three sibling LoginAttempt elements, and a Nothing array writes
        ''' none.
        ''' </summary>
        Private loginAttemptField() As LoginAttempt
        
        ''' <summary>
        ''' Holds the expiry date. As a value type it can never be Nothing, so when no date was sent
        ''' it keeps the Date default (Date.MinValue); only the companion flag below tells a real
        ''' value apart from that default.
        ''' </summary>
        Private welcomeBannerPasswordExpiryDateField As Date
        
        ''' <summary>
        ''' Specified flag for the expiry date. XmlSerializer recognises the name-plus-Specified
        ''' pattern: when writing, it emits the date element only while this is True, and when
        ''' reading, it sets this to True if the element is present. A caller that assigns a date
        ''' but leaves this False sends no date at all.
        ''' </summary>
        Private welcomeBannerPasswordExpiryDateFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property welcomeBannerText() As String
            Get
                Return Me.welcomeBannerTextField
            End Get
            Set
                Me.welcomeBannerTextField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("LoginAttempt")>  _
        Public Property LoginAttempt() As LoginAttempt()
            Get
                Return Me.loginAttemptField
            End Get
            Set
                Me.loginAttemptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property welcomeBannerPasswordExpiryDate() As Date
            Get
                ' Meaningful only while welcomeBannerPasswordExpiryDateSpecified is True;
                ' otherwise this returns the Date default rather than a date from the service.
                Return Me.welcomeBannerPasswordExpiryDateField
            End Get
            Set
                Me.welcomeBannerPasswordExpiryDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property welcomeBannerPasswordExpiryDateSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag itself out of the XML. It only controls whether the
                ' date element is written and reports whether the date element was read.
                Return Me.welcomeBannerPasswordExpiryDateFieldSpecified
            End Get
            Set
                ' Setting this to False after a date was assigned suppresses the date on the next
                ' serialization but keeps the stored value in place.
                Me.welcomeBannerPasswordExpiryDateFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class LoginAttempt
        
        ''' <summary>
        ''' Result text of one attempt, as sent by the service. Its property has no IsNullable
        ''' setting, so a Nothing value is omitted from the XML instead of being written as nil.
        ''' </summary>
        Private resultField As String
        
        ''' <summary>
        ''' Source address text. Unlike result, its property is IsNullable:=true, so Nothing goes
        ''' out as an explicit nil element and comes back as Nothing.
        ''' </summary>
        Private sourceIPAddressField As String
        
        ''' <summary>
        ''' Attempt time. It has no Specified companion, so XmlSerializer writes this element for
        ''' every attempt, including the Date default when the time was never assigned.
        ''' </summary>
        Private attemptTimeField As Date
        
        '''<remarks/>
        Public Property result() As String
            Get
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sourceIPAddress() As String
            Get
                Return Me.sourceIPAddressField
            End Get
            Set
                Me.sourceIPAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property attemptTime() As Date
            Get
                Return Me.attemptTimeField
            End Get
            Set
                Me.attemptTimeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class getUserAccountTypeRequest
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class getUserAccountTypeResponse
        
        ''' <summary>
        ''' Account type text from the reply. The XML element name comes from the property,
        ''' UserAccountType with a capital U, not from this field. Renaming the property changes the
        ''' element name the serializer expects, and replies would then leave the value Nothing.
        ''' </summary>
        Private userAccountTypeField As String
        
        '''<remarks/>
        Public Property UserAccountType() As String
            Get
                Return Me.userAccountTypeField
            End Get
            Set
                Me.userAccountTypeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class logInCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw outputs of the finished call, held by reference exactly as passed in. Result reads
        ''' only element 0 and ignores any further elements.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend means only code in this assembly can build these arguments. When exception is
        ''' Nothing and cancelled is False, that code must pass an array whose first element is a
        ''' LogInResponse or Nothing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' VB requires the base constructor call to come first. The base class keeps exception,
            ' cancelled and userState and exposes them as Error, Cancelled and UserState, which a
            ' handler can read without triggering the check that Result performs.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LogInResponse
            Get
                ' Runs before any cast. If Error is set, it throws a TargetInvocationException
                ' whose InnerException is that error; otherwise, if Cancelled is True, it throws
                ' InvalidOperationException. A handler that wants to avoid exceptions tests Error
                ' and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' Worked case: with results = {reply}, no error and not cancelled, this returns
                ' reply. If results is Nothing it throws NullReferenceException, if the array is
                ' empty it throws IndexOutOfRangeException, and if element 0 has another type it
                ' throws InvalidCastException. A Nothing element 0 returns Nothing.
                Return CType(Me.results(0),LogInResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class linkEndpointCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the login arguments: index 0 holds the LinkEndpointResponse. Because the
        ''' array is stored without copying, later changes to it by its creator show through Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LinkEndpointResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' No result is cached. Each read of Result repeats the error check and the cast,
                ' so reading it twice after a failed call throws twice.
                Return CType(Me.results(0),LinkEndpointResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class logOutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState is the token the caller supplied when starting the call. It is handed back
            ' unchanged through UserState, so a handler can tell concurrent logOut calls apart.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LogOutResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Reached only after a successful call. The cast is a reference conversion, so it
                ' returns the same object that was stored in the array, not a copy.
                Return CType(Me.results(0),LogOutResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class myEndpointStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' A null results array is acceptable here when the call failed or was cancelled,
            ' because Result throws before it ever indexes the array.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MyEndpointStatusResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked case: if the call failed with exception E, Result throws a
                ' TargetInvocationException whose InnerException is E and never reaches this cast,
                ' while Error returns E directly.
                Return CType(Me.results(0),MyEndpointStatusResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class searchMyContactsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Apart from what the base class keeps, this array is the only state. No check runs at
        ''' construction, so a badly shaped array shows up only when Result is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SearchMyContactsResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SearchMyContactsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addToMyContactsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AddToMyContactsResponse
            Get
                ' When both an error and cancelled = True are supplied, the error wins: the check
                ' tests Error before Cancelled, so the thrown exception is
                ' TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AddToMyContactsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class removeFromMyContactsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigned once after the base call. The field is private and has no setter, so the
            ' array reference cannot be replaced later, although whoever still holds the array can
            ' change its elements.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoveFromMyContactsResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RemoveFromMyContactsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class searchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SearchResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked case: with cancelled = True and no exception, the preceding check throws
                ' InvalidOperationException, so a handler for a cancelled search must not read
                ' Result.
                Return CType(Me.results(0),SearchResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class searchByEntityIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SearchByEntityIDResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast also accepts an object of a type derived from SearchByEntityIDResponse
                ' and returns it typed as the base response.
                Return CType(Me.results(0),SearchByEntityIDResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class searchByEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SearchByEmailResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked case: results = {reply, extra} returns reply; the second element is never
                ' looked at.
                Return CType(Me.results(0),SearchByEmailResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getEntityByEntityIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array as given. Extra elements and their order beyond index 0 have no
            ' effect on Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetEntityByEntityIDResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetEntityByEntityIDResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class inviteToConferenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As InviteToConferenceResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Result has no setter, so the response is fixed by the array passed to the
                ' constructor and the call's outcome.
                Return CType(Me.results(0),InviteToConferenceResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cancelOutboundCallCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Cancellation is recorded by the base class from the cancelled argument. A True value
            ' turns any later read of Result into an InvalidOperationException, even when a reply
            ' object sits at index 0.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CancelOutboundCallResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CancelOutboundCallResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class joinConferenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As JoinConferenceResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked case: results = {"text"} with no error fails here with
                ' InvalidCastException, because a String is not a JoinConferenceResponse.
                Return CType(Me.results(0),JoinConferenceResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class joinIPCConferenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As JoinIPCConferenceResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Same order as the other completion classes: check first, cast second. Swapping
                ' the two lines would turn failed calls, whose results may be Nothing, into
                ' NullReferenceException instead of the recorded error.
                Return CType(Me.results(0),JoinIPCConferenceResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class directCallCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DirectCallResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element 0 from a successful call comes back as Nothing, so callers
                ' need a null check on the reply even when Error is Nothing.
                Return CType(Me.results(0),DirectCallResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getParticipantsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply holder for the participants query; index 0 is expected to hold a
        ''' GetParticipantsResponse once the call has succeeded.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetParticipantsResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetParticipantsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class leaveConferenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LeaveConferenceResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read performs the full check again; a handler that reads Result in several
                ' places pays for the check each time and sees the same exception each time after
                ' a failure.
                Return CType(Me.results(0),LeaveConferenceResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class muteAudioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Because this class inherits AsyncCompletedEventArgs, generic handling code can
            ' inspect Error, Cancelled and UserState through the base type without knowing the
            ' response type.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MuteAudioResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),MuteAudioResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class unmuteAudioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UnmuteAudioResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked case: exception = Nothing, cancelled = False and results = {reply} return
                ' reply typed as UnmuteAudioResponse.
                Return CType(Me.results(0),UnmuteAudioResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class startVideoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept, not cloned; code that reuses the array for another call
            ' before the handler reads Result would change what Result returns.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StartVideoResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),StartVideoResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class stopVideoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StopVideoResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Result returns the same instance on every successful read, because the array
                ' element it reads is not replaced by this class.
                Return CType(Me.results(0),StopVideoResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class myAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the account reply at index 0. As with every class here, Result reads nothing
        ''' beyond that index.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MyAccountResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),MyAccountResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class createRoomURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateRoomURLResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' With an empty results array and a successful outcome, this indexing throws
                ' IndexOutOfRangeException rather than returning Nothing.
                Return CType(Me.results(0),CreateRoomURLResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class removeRoomURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The state token is passed through untouched; this class never reads it, and only the
            ' base class exposes it as UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoveRoomURLResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RemoveRoomURLResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class createRoomPINCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateRoomPINResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Ordering rule: the check must stay ahead of the cast so a failed call reports
                ' its own error rather than a cast or indexing exception.
                Return CType(Me.results(0),CreateRoomPINResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class removeRoomPINCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Base construction fixes Error, Cancelled and UserState for the lifetime of the
            ' object; none of them can be changed afterwards through this class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoveRoomPINResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RemoveRoomPINResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class createRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateRoomResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked case: exception = E together with a valid reply at index 0 still throws
                ' here, because a recorded error always takes priority over the stored reply.
                Return CType(Me.results(0),CreateRoomResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class deleteRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Same four-argument shape as every completion class here, so the code that raises
            ' completions can build any of them the same way and differ only in the response
            ' placed at index 0.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DeleteRoomResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteRoomResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class updatePasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdatePasswordResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the password update reply only after a successful call; a failure
                ' surfaces as TargetInvocationException, whose InnerException is the recorded
                ' error.
                Return CType(Me.results(0),UpdatePasswordResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class updateLanguageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' results may legally be Nothing whenever exception is set or cancelled is True, since
            ' Result never indexes it in those cases.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdateLanguageResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UpdateLanguageResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class lockRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LockRoomResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast targets LockRoomResponse specifically; an UnlockRoomResponse placed
                ' here by mistake would fail with InvalidCastException.
                Return CType(Me.results(0),LockRoomResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class unlockRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Keeps the array for Result; the base call before it must come first, as VB requires
            ' for a constructor that chains to its base.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UnlockRoomResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UnlockRoomResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class setMemberModeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetMemberModeResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked case: cancelled = True and exception = Nothing make the check above throw
                ' InvalidOperationException, so this line runs only for completed, non-cancelled
                ' calls.
                Return CType(Me.results(0),SetMemberModeResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getRecordingProfilesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply holder for the recording profile query, with the response expected at index 0 and
        ''' any further elements ignored.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetRecordingProfilesResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetRecordingProfilesResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class startRecordingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StartRecordingResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' A handler reading Result outside a try block lets a failed start propagate as
                ' TargetInvocationException; the underlying cause is in its InnerException, or
                ' directly in Error.
                Return CType(Me.results(0),StartRecordingResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getPortalVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetPortalVersionResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Last of the completion classes. It follows the same check-then-cast rule,
                ' returning the version reply from index 0 only when neither an error nor a
                ' cancellation was recorded.
                Return CType(Me.results(0),GetPortalVersionResponse)
            End Get
        End Property
    End Class
    
End Namespace
