' Wraps a SOAP web service for a client. A proxy class derived from SoapHttpClientProtocol sends
' document/literal requests and returns typed responses. The other classes are plain data holders
' that XmlSerializer maps to and from the XML elements of those messages. A synchronous call hands
' one request object to Invoke and casts the first returned item to the response type. An
' asynchronous call hands the same object to InvokeAsync with a callback created on first use, and
' that callback turns the completion data into a typed event. Optional value-type elements pair a
' value property with an ignored Boolean Specified flag, and callers must set that flag to True
' for the value to be sent.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace NewDalmevelWebReference
    
    Partial Public Class DalmevelPortalUserService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback handed to InvokeAsync for getPortalPrefix calls. It stays Nothing
        ''' until the first asynchronous call creates it, and the same delegate then serves every
        ''' later call on this proxy instance.
        ''' </summary>
        Private getPortalPrefixOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for getLoginAndWelcomeBanner calls. It follows the same
        ''' create-on-first-use rule as the field above.
        ''' </summary>
        Private getLoginAndWelcomeBannerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for getUserAccountType calls. It is created on the first
        ''' asynchronous call and reused afterwards.
        ''' </summary>
        Private getUserAccountTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Overloads Sub getPortalPrefixAsync(ByVal PortalPrefixRequest As Object, ByVal userState As Object)
            ' The delegate is built only on the first call, so repeated asynchronous calls do not
            ' allocate a new callback each time.
            If (Me.getPortalPrefixOperationCompleted Is Nothing) Then
                Me.getPortalPrefixOperationCompleted = AddressOf Me.OngetPortalPrefixOperationCompleted
            End If
            ' InvokeAsync returns at once without waiting for the reply. The first argument names
            ' the web method, and the request object is the only item of the argument array.
            ' userState comes back unchanged in the completion data, so callers can tell
            ' overlapping calls apart and cancel one through CancelAsync.
            Me.InvokeAsync("getPortalPrefix", New Object() {PortalPrefixRequest}, Me.getPortalPrefixOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class reports completion of a getPortalPrefix call through the
        ''' SendOrPostCallback. It converts the untyped completion data into the typed
        ''' getPortalPrefixCompleted event.
        ''' </summary>
        Private Sub OngetPortalPrefixOperationCompleted(ByVal arg As Object)
            ' getPortalPrefixCompletedEvent is the hidden delegate field Visual Basic creates for
            ' the event declared near the end of the class. With no handler attached, the
            ' completion is dropped without building event arguments.
            If (Not (Me.getPortalPrefixCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs to this callback, so the cast
                ' matches what InvokeAsync delivers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as received. A failed call
                ' is not thrown here; its exception travels to the handler inside the event
                ' arguments.
                RaiseEvent getPortalPrefixCompleted(Me, New getPortalPrefixCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getLoginAndWelcomeBanner", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getLoginAndWelcomeBanner(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal getLoginAndWelcomeBannerRequest As getLoginAndWelcomeBannerRequest) As <System.Xml.Serialization.XmlElementAttribute("getLoginAndWelcomeBannerResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> getLoginAndWelcomeBannerResponse
            ' Invoke serializes the request as the bare body element, sends it and blocks until
            ' the reply arrives. A SOAP fault makes it throw a SoapException instead of returning
            ' results.
            Dim results() As Object = Me.Invoke("getLoginAndWelcomeBanner", New Object() {getLoginAndWelcomeBannerRequest})
            ' With bare parameter style the response body holds a single element. That element is
            ' deserialized into results(0) as the type named by the return-value attribute.
            Return CType(results(0),getLoginAndWelcomeBannerResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getLoginAndWelcomeBannerAsync(ByVal getLoginAndWelcomeBannerRequest As getLoginAndWelcomeBannerRequest)
            ' Calls the two-argument overload with Nothing as userState. The completion event for
            ' this call therefore carries no caller state to tell it apart from other pending
            ' calls.
            Me.getLoginAndWelcomeBannerAsync(getLoginAndWelcomeBannerRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getLoginAndWelcomeBannerAsync(ByVal getLoginAndWelcomeBannerRequest As getLoginAndWelcomeBannerRequest, ByVal userState As Object)
            ' Create-on-first-use check, the same as for the portal prefix callback.
            If (Me.getLoginAndWelcomeBannerOperationCompleted Is Nothing) Then
                ' AddressOf binds the callback to this instance, so completions are raised as
                ' events of the proxy that started the call.
                Me.getLoginAndWelcomeBannerOperationCompleted = AddressOf Me.OngetLoginAndWelcomeBannerOperationCompleted
            End If
            ' Queues the call and returns immediately. The result arrives later through
            ' OngetLoginAndWelcomeBannerOperationCompleted.
            Me.InvokeAsync("getLoginAndWelcomeBanner", New Object() {getLoginAndWelcomeBannerRequest}, Me.getLoginAndWelcomeBannerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts completion data for getLoginAndWelcomeBanner calls into the typed
        ''' getLoginAndWelcomeBannerCompleted event.
        ''' </summary>
        Private Sub OngetLoginAndWelcomeBannerOperationCompleted(ByVal arg As Object)
            ' Skips the event when nobody has subscribed, since the hidden event field is then
            ' Nothing.
            If (Not (Me.getLoginAndWelcomeBannerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the proxy as sender and must inspect Error and Cancelled
                ' themselves, because nothing here checks them.
                RaiseEvent getLoginAndWelcomeBannerCompleted(Me, New getLoginAndWelcomeBannerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getUserAccountType", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getUserAccountType(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal getUserAccountTypeRequest As getUserAccountTypeRequest) As <System.Xml.Serialization.XmlElementAttribute("getUserAccountTypeResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> getUserAccountTypeResponse
            ' Blocking call, like getLoginAndWelcomeBanner. The single request object becomes the
            ' whole SOAP body because of the Bare parameter style.
            Dim results() As Object = Me.Invoke("getUserAccountType", New Object() {getUserAccountTypeRequest})
            ' The cast yields getUserAccountTypeResponse, which is deserialized according to the
            ' return-value attribute on this function.
            Return CType(results(0),getUserAccountTypeResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getUserAccountTypeAsync(ByVal getUserAccountTypeRequest As getUserAccountTypeRequest)
            ' Passes Nothing as userState, the same as the other one-argument asynchronous
            ' overload.
            Me.getUserAccountTypeAsync(getUserAccountTypeRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getUserAccountTypeAsync(ByVal getUserAccountTypeRequest As getUserAccountTypeRequest, ByVal userState As Object)
            ' The callback field is filled on the first asynchronous getUserAccountType call only.
            If (Me.getUserAccountTypeOperationCompleted Is Nothing) Then
                Me.getUserAccountTypeOperationCompleted = AddressOf Me.OngetUserAccountTypeOperationCompleted
            End If
            ' userState is stored with the pending call and returned in the completion data. This
            ' is also the key CancelAsync uses.
            Me.InvokeAsync("getUserAccountType", New Object() {getUserAccountTypeRequest}, Me.getUserAccountTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getUserAccountType calls. It is reached only through the delegate
        ''' cached in getUserAccountTypeOperationCompleted.
        ''' </summary>
        Private Sub OngetUserAccountTypeOperationCompleted(ByVal arg As Object)
            ' When there are no subscribers, no event arguments are created and the completion is
            ' ignored.
            If (Not (Me.getUserAccountTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four completion values into getUserAccountTypeCompletedEventArgs and
                ' raises getUserAccountTypeCompleted.
                RaiseEvent getUserAccountTypeCompleted(Me, New getUserAccountTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base class, which stops the pending asynchronous call registered
            ' with the same userState. Shadows hides the base member instead of overriding it, so
            ' a call made through a base-class reference reaches the base method directly, with
            ' the same effect.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute URL whose host is literally localhost, compared
        ''' without regard to case, on a port of 1024 or higher. A localhost URL on port 8080 gives
        ''' True. The same host with no port over HTTP gives False, because the default port 80 is
        ''' below 1024. A numeric loopback address gives False, because the host is compared as text
        ''' rather than resolved.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Nothing and empty input return False before the Uri constructor runs; that
                ' constructor would otherwise throw on them.
                Return false
            End If
            ' A relative or malformed URL makes this constructor throw UriFormatException, which
            ' the method does not catch.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is the explicit port, or the scheme's default when none is written. The 1024
            ' threshold therefore excludes URLs that rely on the default HTTP or HTTPS port.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
        
        ''' <summary>
        ''' Raised by OngetPortalPrefixOperationCompleted after a call started by
        ''' getPortalPrefixAsync finishes. Under the event-based asynchronous pattern, the handler
        ''' runs on the synchronization context captured when the call started, such as a UI thread.
        ''' </summary>
        Public Event getPortalPrefixCompleted As getPortalPrefixCompletedEventHandler
        
        ''' <summary>
        ''' Raised once per completed getLoginAndWelcomeBannerAsync call, including failed ones,
        ''' with the result or error in its arguments.
        ''' </summary>
        Public Event getLoginAndWelcomeBannerCompleted As getLoginAndWelcomeBannerCompletedEventHandler
        
        ''' <summary>
        ''' Raised once per completed getUserAccountTypeAsync call, and only when at least one
        ''' handler is attached at completion time.
        ''' </summary>
        Public Event getUserAccountTypeCompleted As getUserAccountTypeCompletedEventHandler
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class LogInRequest
        
        ''' <summary>
        ''' Holds the client type, which is written to XML only when clientTypeFieldSpecified is
        ''' True.
        ''' </summary>
        Private clientTypeField As ClientType
        
        ''' <summary>
        ''' Defaults to False. A LogInRequest sent without setting ClientTypeSpecified therefore
        ''' carries no ClientType element, even if ClientType was assigned. When reading,
        ''' XmlSerializer sets this True if the element was present.
        ''' </summary>
        Private clientTypeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property ClientType() As ClientType
            Get
                Return Me.clientTypeField
            End Get
            Set
                Me.clientTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ClientTypeSpecified() As Boolean
            Get
                Return Me.clientTypeFieldSpecified
            End Get
            Set
                ' The two setters are independent, so callers must set this to True themselves
                ' whenever ClientType should be sent.
                Me.clientTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class RoomProfile
        
        ''' <summary>
        ''' Plain strings without IsNullable. A Nothing value omits the element instead of writing a
        ''' nil marker, and an empty element reads back as an empty string.
        ''' </summary>
        Private roomProfileNameField As String
        
        ''' <summary>
        ''' Paired with roomProfileName. This class has a named XML type rather than the anonymous
        ''' types used by the request and response wrappers.
        ''' </summary>
        Private descriptionField As String
        
        '''<remarks/>
        Public Property roomProfileName() As String
            Get
                Return Me.roomProfileNameField
            End Get
            Set
                Me.roomProfileNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class Recorder
        
        ''' <summary>
        ''' Same shape and serialization rules as RoomProfile: two optional strings, each omitted
        ''' when Nothing.
        ''' </summary>
        Private recorderPrefixField As String
        
        Private descriptionField As String
        
        '''<remarks/>
        Public Property recorderPrefix() As String
            Get
                Return Me.recorderPrefixField
            End Get
            Set
                Me.recorderPrefixField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class LogInResponse
        
        ''' <summary>
        ''' pak has no IsNullable. When it is Nothing on output the element is left out, and on
        ''' input an absent element leaves it Nothing.
        ''' </summary>
        Private pakField As String
        
        ''' <summary>
        ''' vmaddress, proxyaddress, loctag and pak2 are marked IsNullable. A nil element in the
        ''' reply deserializes to Nothing, and a Nothing value is written as an explicit nil
        ''' element.
        ''' </summary>
        Private vmaddressField As String
        
        Private proxyaddressField As String
        
        Private loctagField As String
        
        ''' <summary>
        ''' Deserialized independently of pak. Nothing here copies or compares the two values.
        ''' </summary>
        Private pak2Field As String
        
        '''<remarks/>
        Public Property pak() As String
            Get
                Return Me.pakField
            End Get
            Set
                Me.pakField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vmaddress() As String
            Get
                Return Me.vmaddressField
            End Get
            Set
                Me.vmaddressField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property proxyaddress() As String
            Get
                Return Me.proxyaddressField
            End Get
            Set
                Me.proxyaddressField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property loctag() As String
            Get
                Return Me.loctagField
            End Get
            Set
                Me.loctagField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pak2() As String
            Get
                Return Me.pak2Field
            End Get
            Set
                Me.pak2Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class LinkEndpointRequest
        
        ''' <summary>
        ''' Every member of LinkEndpointRequest is a string with no IsNullable and no Specified
        ''' flag. Each field left Nothing is omitted, while any set value, even an empty string, is
        ''' sent as an element.
        ''' </summary>
        Private eIDField As String
        
        Private vrIPField As String
        
        ''' <summary>
        ''' Typed as String here, whereas LogInRequest uses the ClientType type for its client type.
        ''' Values cannot be assigned between the two without conversion.
        ''' </summary>
        Private clientTypeField As String
        
        Private applicationNameField As String
        
        Private applicationVersionField As String
        
        Private applicationOsField As String
        
        ''' <summary>
        ''' Last element of the request. XmlSerializer writes members in declaration order, so
        ''' moving fields changes element order on the wire.
        ''' </summary>
        Private deviceModelField As String
        
        '''<remarks/>
        Public Property EID() As String
            Get
                Return Me.eIDField
            End Get
            Set
                Me.eIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vrIP() As String
            Get
                Return Me.vrIPField
            End Get
            Set
                Me.vrIPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property clientType() As String
            Get
                Return Me.clientTypeField
            End Get
            Set
                Me.clientTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property applicationName() As String
            Get
                Return Me.applicationNameField
            End Get
            Set
                Me.applicationNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property applicationVersion() As String
            Get
                Return Me.applicationVersionField
            End Get
            Set
                Me.applicationVersionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property applicationOs() As String
            Get
                Return Me.applicationOsField
            End Get
            Set
                Me.applicationOsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property deviceModel() As String
            Get
                Return Me.deviceModelField
            End Get
            Set
                Me.deviceModelField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class LinkEndpointResponse
        
        ''' <summary>
        ''' Holds the single Entity returned. Left Nothing, no element is written when the object is
        ''' serialized.
        ''' </summary>
        Private entityField As Entity
        
        '''<remarks/>
        Public Property Entity() As Entity
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class Entity
        
        ''' <summary>
        ''' entityID, displayName, extension and description are plain strings. Nothing omits the
        ''' element, with no nil marker.
        ''' </summary>
        Private entityIDField As String
        
        ''' <summary>
        ''' participantID, ownerID, emailAddress and tenant are IsNullable strings. Nothing is
        ''' written as a nil element, and a nil element reads back as Nothing.
        ''' </summary>
        Private participantIDField As String
        
        ''' <summary>
        ''' Has no Specified companion, unlike the EntityType member of Filter. It is always
        ''' included when XmlSerializer writes the object.
        ''' </summary>
        Private entityTypeField As EntityType
        
        Private ownerIDField As String
        
        Private displayNameField As String
        
        Private extensionField As String
        
        Private emailAddressField As String
        
        Private tenantField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Language, MemberStatus and MemberMode each pair with a Specified flag. The value travels
        ''' only when its flag is True, and after a read the flag shows whether the reply contained
        ''' the element.
        ''' </summary>
        Private languageField As Language
        
        Private languageFieldSpecified As Boolean
        
        Private memberStatusField As MemberStatus
        
        Private memberStatusFieldSpecified As Boolean
        
        Private memberModeField As MemberMode
        
        Private memberModeFieldSpecified As Boolean
        
        ''' <summary>
        ''' canCallDirect, canJoinMeeting, canRecordMeeting, isInMyContacts and canControl default
        ''' to False. Only their Specified flags tell a real False in a reply apart from an absent
        ''' element.
        ''' </summary>
        Private canCallDirectField As Boolean
        
        Private canCallDirectFieldSpecified As Boolean
        
        Private canJoinMeetingField As Boolean
        
        Private canJoinMeetingFieldSpecified As Boolean
        
        Private canRecordMeetingField As Boolean
        
        Private canRecordMeetingFieldSpecified As Boolean
        
        Private isInMyContactsField As Boolean
        
        Private isInMyContactsFieldSpecified As Boolean
        
        ''' <summary>
        ''' RoomStatus follows the same value-plus-flag pattern as MemberStatus.
        ''' </summary>
        Private roomStatusField As RoomStatus
        
        Private roomStatusFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference to the RoomMode class defined below. It has no flag and no IsNullable, so
        ''' Nothing simply omits the element.
        ''' </summary>
        Private roomModeField As RoomMode
        
        Private canControlField As Boolean
        
        Private canControlFieldSpecified As Boolean
        
        ''' <summary>
        ''' audio, video and appshare combine Nullable(Of Boolean), IsNullable and a Specified flag,
        ''' which gives three outgoing cases. A False flag omits the element. A True flag with
        ''' Nothing writes a nil element. A True flag with a value writes true or false.
        ''' </summary>
        Private audioField As System.Nullable(Of Boolean)
        
        Private audioFieldSpecified As Boolean
        
        Private videoField As System.Nullable(Of Boolean)
        
        Private videoFieldSpecified As Boolean
        
        Private appshareField As System.Nullable(Of Boolean)
        
        Private appshareFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property entityID() As String
            Get
                Return Me.entityIDField
            End Get
            Set
                Me.entityIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property participantID() As String
            Get
                Return Me.participantIDField
            End Get
            Set
                Me.participantIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EntityType() As EntityType
            Get
                Return Me.entityTypeField
            End Get
            Set
                ' Assigned as is, with no check against any set of allowed values.
                Me.entityTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ownerID() As String
            Get
                Return Me.ownerIDField
            End Get
            Set
                Me.ownerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property displayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set
                Me.displayNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [extension]() As String
            Get
                Return Me.extensionField
            End Get
            Set
                Me.extensionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property emailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set
                Me.emailAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tenant() As String
            Get
                Return Me.tenantField
            End Get
            Set
                Me.tenantField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Language() As Language
            Get
                Return Me.languageField
            End Get
            Set
                Me.languageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LanguageSpecified() As Boolean
            Get
                Return Me.languageFieldSpecified
            End Get
            Set
                ' Must be set True alongside Language for the value to be serialized, because the
                ' Language setter does not touch it.
                Me.languageFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MemberStatus() As MemberStatus
            Get
                Return Me.memberStatusField
            End Get
            Set
                Me.memberStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MemberStatusSpecified() As Boolean
            Get
                Return Me.memberStatusFieldSpecified
            End Get
            Set
                ' After deserialization, False means the reply had no MemberStatus element and
                ' MemberStatus holds only its default.
                Me.memberStatusFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MemberMode() As MemberMode
            Get
                Return Me.memberModeField
            End Get
            Set
                Me.memberModeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MemberModeSpecified() As Boolean
            Get
                Return Me.memberModeFieldSpecified
            End Get
            Set
                Me.memberModeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property canCallDirect() As Boolean
            Get
                Return Me.canCallDirectField
            End Get
            Set
                Me.canCallDirectField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property canCallDirectSpecified() As Boolean
            Get
                Return Me.canCallDirectFieldSpecified
            End Get
            Set
                ' Check this before relying on canCallDirect read from a reply.
                Me.canCallDirectFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property canJoinMeeting() As Boolean
            Get
                Return Me.canJoinMeetingField
            End Get
            Set
                Me.canJoinMeetingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property canJoinMeetingSpecified() As Boolean
            Get
                Return Me.canJoinMeetingFieldSpecified
            End Get
            Set
                Me.canJoinMeetingFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property canRecordMeeting() As Boolean
            Get
                Return Me.canRecordMeetingField
            End Get
            Set
                Me.canRecordMeetingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property canRecordMeetingSpecified() As Boolean
            Get
                Return Me.canRecordMeetingFieldSpecified
            End Get
            Set
                ' Same rule for canRecordMeeting: False here means the value was not supplied.
                Me.canRecordMeetingFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isInMyContacts() As Boolean
            Get
                Return Me.isInMyContactsField
            End Get
            Set
                Me.isInMyContactsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInMyContactsSpecified() As Boolean
            Get
                Return Me.isInMyContactsFieldSpecified
            End Get
            Set
                Me.isInMyContactsFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RoomStatus() As RoomStatus
            Get
                Return Me.roomStatusField
            End Get
            Set
                Me.roomStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoomStatusSpecified() As Boolean
            Get
                Return Me.roomStatusFieldSpecified
            End Get
            Set
                ' Set True to send RoomStatus; XmlSerializer also sets it when the element is
                ' read.
                Me.roomStatusFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RoomMode() As RoomMode
            Get
                Return Me.roomModeField
            End Get
            Set
                Me.roomModeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property canControl() As Boolean
            Get
                Return Me.canControlField
            End Get
            Set
                Me.canControlField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property canControlSpecified() As Boolean
            Get
                Return Me.canControlFieldSpecified
            End Get
            Set
                ' Independent of the setter of canControl, which leaves this flag unchanged.
                Me.canControlFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property audio() As System.Nullable(Of Boolean)
            Get
                Return Me.audioField
            End Get
            Set
                Me.audioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property audioSpecified() As Boolean
            Get
                Return Me.audioFieldSpecified
            End Get
            Set
                ' With this True and audio set to Nothing, the element is written as nil instead
                ' of being left out.
                Me.audioFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property video() As System.Nullable(Of Boolean)
            Get
                Return Me.videoField
            End Get
            Set
                Me.videoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property videoSpecified() As Boolean
            Get
                Return Me.videoFieldSpecified
            End Get
            Set
                ' Governs video the same way audioSpecified governs audio.
                Me.videoFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property appshare() As System.Nullable(Of Boolean)
            Get
                Return Me.appshareField
            End Get
            Set
                Me.appshareField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property appshareSpecified() As Boolean
            Get
                Return Me.appshareFieldSpecified
            End Get
            Set
                ' Last member of Entity, serialized after every other element in declaration
                ' order.
                Me.appshareFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class RoomMode
        
        ''' <summary>
        ''' roomURL, roomPIN and moderatorPIN are IsNullable strings, written as nil elements when
        ''' Nothing.
        ''' </summary>
        Private roomURLField As String
        
        ''' <summary>
        ''' isLocked and hasPIN are plain Booleans with no Specified flag. Both are always written,
        ''' and both read back as False when a reply omits them.
        ''' </summary>
        Private isLockedField As Boolean
        
        Private hasPINField As Boolean
        
        Private roomPINField As String
        
        ''' <summary>
        ''' The only three-state member of RoomMode. It is omitted when
        ''' hasModeratorPINFieldSpecified is False, written as nil when the flag is True and the
        ''' value is Nothing, and written as the Boolean otherwise.
        ''' </summary>
        Private hasModeratorPINField As System.Nullable(Of Boolean)
        
        Private hasModeratorPINFieldSpecified As Boolean
        
        Private moderatorPINField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property roomURL() As String
            Get
                Return Me.roomURLField
            End Get
            Set
                Me.roomURLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isLocked() As Boolean
            Get
                Return Me.isLockedField
            End Get
            Set
                Me.isLockedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property hasPIN() As Boolean
            Get
                Return Me.hasPINField
            End Get
            Set
                ' Stored separately from roomPIN. Setting one does not change the other.
                Me.hasPINField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property roomPIN() As String
            Get
                Return Me.roomPINField
            End Get
            Set
                Me.roomPINField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property hasModeratorPIN() As System.Nullable(Of Boolean)
            Get
                Return Me.hasModeratorPINField
            End Get
            Set
                Me.hasModeratorPINField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hasModeratorPINSpecified() As Boolean
            Get
                Return Me.hasModeratorPINFieldSpecified
            End Get
            Set
                ' Must be True for hasModeratorPIN to be written at all, even when it holds a
                ' value.
                Me.hasModeratorPINFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moderatorPIN() As String
            Get
                Return Me.moderatorPINField
            End Get
            Set
                Me.moderatorPINField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class LogOutRequest
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class LogOutResponse
        
        Private okField As OK
        
        '''<remarks/>
        Public Property OK() As OK
            Get
                Return Me.okField
            End Get
            Set
                Me.okField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class MyEndpointStatusRequest
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class MyEndpointStatusResponse
        
        ''' <summary>
        ''' Has no Specified flag, so unlike Entity.MemberStatus this response cannot show whether
        ''' the element was present.
        ''' </summary>
        Private memberStatusField As MemberStatus
        
        '''<remarks/>
        Public Property MemberStatus() As MemberStatus
            Get
                Return Me.memberStatusField
            End Get
            Set
                Me.memberStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class SearchMyContactsRequest
        
        ''' <summary>
        ''' The only member of this request. Nothing omits the Filter element entirely.
        ''' </summary>
        Private filterField As Filter
        
        '''<remarks/>
        Public Property Filter() As Filter
            Get
                Return Me.filterField
            End Get
            Set
                Me.filterField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class Filter
        
        ''' <summary>
        ''' start and limit are nullable integers with IsNullable and Specified flags. With start =
        ''' 0, limit = 20 and both flags True, the request carries start 0 and limit 20. With limit
        ''' = Nothing and limitSpecified True, it carries a nil limit element. With a False flag,
        ''' that element is not sent.
        ''' </summary>
        Private startField As System.Nullable(Of Integer)
        
        Private startFieldSpecified As Boolean
        
        Private limitField As System.Nullable(Of Integer)
        
        Private limitFieldSpecified As Boolean
        
        ''' <summary>
        ''' sortBy has no Specified flag. Because of IsNullable, Nothing is written as a nil element
        ''' instead of being omitted.
        ''' </summary>
        Private sortByField As String
        
        ''' <summary>
        ''' dir is a Nullable(Of sortDir) with the same three outgoing cases as start and limit.
        ''' </summary>
        Private dirField As System.Nullable(Of sortDir)
        
        Private dirFieldSpecified As Boolean
        
        ''' <summary>
        ''' Pairs with EntityTypeSpecified. A Filter sent without setting that flag carries no
        ''' EntityType element.
        ''' </summary>
        Private entityTypeField As EntityType
        
        Private entityTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like sortBy, Nothing here becomes a nil element on output.
        ''' </summary>
        Private queryField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property start() As System.Nullable(Of Integer)
            Get
                Return Me.startField
            End Get
            Set
                Me.startField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property startSpecified() As Boolean
            Get
                Return Me.startFieldSpecified
            End Get
            Set
                ' Must be set True for start to travel, even when start holds a value.
                Me.startFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property limit() As System.Nullable(Of Integer)
            Get
                Return Me.limitField
            End Get
            Set
                Me.limitField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property limitSpecified() As Boolean
            Get
                Return Me.limitFieldSpecified
            End Get
            Set
                ' False leaves limit out of the request whatever it holds.
                Me.limitFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sortBy() As String
            Get
                Return Me.sortByField
            End Get
            Set
                Me.sortByField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dir() As System.Nullable(Of sortDir)
            Get
                Return Me.dirField
            End Get
            Set
                Me.dirField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dirSpecified() As Boolean
            Get
                Return Me.dirFieldSpecified
            End Get
            Set
                ' Governs dir; the dir setter does not change it.
                Me.dirFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EntityType() As EntityType
            Get
                Return Me.entityTypeField
            End Get
            Set
                Me.entityTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EntityTypeSpecified() As Boolean
            Get
                Return Me.entityTypeFieldSpecified
            End Get
            Set
                ' Set True to include EntityType; XmlSerializer sets it on read when the element
                ' is present.
                Me.entityTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property query() As String
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class SearchMyContactsResponse
        
        ''' <summary>
        ''' A plain Integer that reads back as 0 when the element is absent. Nothing in this class
        ''' ties it to the length of the Entity array.
        ''' </summary>
        Private totalField As Integer
        
        ''' <summary>
        ''' XmlElement("Entity") flattens the array into repeated Entity elements directly inside
        ''' the response, with no wrapping element. Each one becomes an array item in document
        ''' order.
        ''' </summary>
        Private entityField() As Entity
        
        '''<remarks/>
        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Entity")>  _
        Public Property Entity() As Entity()
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class AddToMyContactsRequest
        
        ''' <summary>
        ''' Omitted from the request when Nothing, since it has neither IsNullable nor a Specified
        ''' flag.
        ''' </summary>
        Private entityIDField As String
        
        '''<remarks/>
        Public Property entityID() As String
            Get
                Return Me.entityIDField
            End Get
            Set
                Me.entityIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class AddToMyContactsResponse
        
        Private okField As OK
        
        '''<remarks/>
        Public Property OK() As OK
            Get
                Return Me.okField
            End Get
            Set
                Me.okField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class RemoveFromMyContactsRequest
        
        ''' <summary>
        ''' Same single-string shape as AddToMyContactsRequest, and likewise omitted when Nothing.
        ''' </summary>
        Private entityIDField As String
        
        '''<remarks/>
        Public Property entityID() As String
            Get
                Return Me.entityIDField
            End Get
            Set
                Me.entityIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class RemoveFromMyContactsResponse
        
        Private okField As OK
        
        '''<remarks/>
        Public Property OK() As OK
            Get
                Return Me.okField
            End Get
            Set
                Me.okField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class SearchRequest
        
        ''' <summary>
        ''' Uses the same Filter type as SearchMyContactsRequest, so the paging, sorting and query
        ''' rules above apply here unchanged.
        ''' </summary>
        Private filterField As Filter
        
        '''<remarks/>
        Public Property Filter() As Filter
            Get
                Return Me.filterField
            End Get
            Set
                ' Stores the reference as given. Changes made to that Filter after assignment are
                ' reflected when the request is serialized.
                Me.filterField = value
            End Set
        End Property
    End Class
    
End Namespace
