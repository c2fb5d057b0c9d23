' Exposes the portal user service's user lookup, room profile, moderator URL, moderator PIN and
' conference ID operations as SOAP calls on a partial client proxy whose transport comes from
' SoapHttpClientProtocol. Operations follow one shape: a blocking method wraps its single request
' object in a one-element array, hands it to Invoke under the proxy method's own name and casts
' the first returned element to the matching response type. A one-argument async overload forwards
' Nothing as user state to a two-argument overload, which lazily caches a completion delegate in a
' per-operation field and starts InvokeAsync. When the call finishes, a private handler repackages
' the base completion arguments into an operation-specific event-args object and raises the
' matching Completed event, but only if something has subscribed.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace NewDalmevelWebReference
    
    Partial Public Class DalmevelPortalUserService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Sends GetUserNameRequest as the whole SOAP body: with literal use and the Bare parameter
        ''' style, the request object's own XML element, in the given namespace, is the body, with
        ''' no wrapper element named after the operation. The reply element is read straight into
        ''' GetUserNameResponse in the same way. The call blocks the calling thread until the reply
        ''' arrives, and a SOAP fault comes back as an exception thrown from Invoke rather than as a
        ''' return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getUserName", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getUserName(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetUserNameRequest As GetUserNameRequest) As <System.Xml.Serialization.XmlElementAttribute("GetUserNameResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetUserNameResponse
            ' Invoke finds this method's serialization metadata by the name string, so the string
            ' must match the proxy method name exactly. The array has one element because the
            ' method has exactly one parameter.
            Dim results() As Object = Me.Invoke("getUserName", New Object() {GetUserNameRequest})
            ' Invoke returns the return value first, followed by any out parameters. There are
            ' none here, so index 0 holds the deserialized response.
            Return CType(results(0),GetUserNameResponse)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as user state leaves the completion event with no way to tell this call
        ''' apart from another overlapping call started through this overload.
        ''' </summary>
        Public Overloads Sub getUserNameAsync(ByVal GetUserNameRequest As GetUserNameRequest)
            Me.getUserNameAsync(GetUserNameRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking. userState is carried through untouched and comes back
        ''' with the completion event, so callers running several getUserName requests at once
        ''' should pass a distinct object for each.
        ''' </summary>
        Public Overloads Sub getUserNameAsync(ByVal GetUserNameRequest As GetUserNameRequest, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in this field, so later calls
            ' reuse one instance instead of allocating a new one each time.
            If (Me.getUserNameOperationCompleted Is Nothing) Then
                Me.getUserNameOperationCompleted = AddressOf Me.OngetUserNameOperationCompleted
            End If
            ' The base class sends the request without holding the caller's thread. It later calls
            ' the cached delegate with an InvokeCompletedEventArgs holding the results, any error,
            ' the cancelled flag and the user state.
            Me.InvokeAsync("getUserName", New Object() {GetUserNameRequest}, Me.getUserNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Takes Object because InvokeAsync's callback is a SendOrPostCallback. The event-based
        ''' async machinery posts it to the synchronization context captured when the call started,
        ''' so a handler started from a UI thread runs on that thread.
        ''' </summary>
        Private Sub OngetUserNameOperationCompleted(ByVal arg As Object)
            ' getUserNameCompletedEvent is the hidden backing delegate that Visual Basic generates
            ' for the getUserNameCompleted event. When it is Nothing, no one is listening, and the
            ' result is dropped without building event arguments.
            If (Not (Me.getUserNameCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast matches
                ' what the base class posts.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged. Subscribers should check
                ' Error before treating Results as a valid reply.
                RaiseEvent getUserNameCompleted(Me, New getUserNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same blocking pattern as getUserName. GetEntityByRoomKeyRequest goes out as the
        ''' bare body element and GetEntityByRoomKeyResponse is read back, both in the same
        ''' namespace as every other operation in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getEntityByRoomKey", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getEntityByRoomKey(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetEntityByRoomKeyRequest As GetEntityByRoomKeyRequest) As <System.Xml.Serialization.XmlElementAttribute("GetEntityByRoomKeyResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetEntityByRoomKeyResponse
            ' The name string ties this call to this method's attributes. Copying the line into a
            ' new operation without changing the string would serialize the request with the wrong
            ' method's metadata.
            Dim results() As Object = Me.Invoke("getEntityByRoomKey", New Object() {GetEntityByRoomKeyRequest})
            Return CType(results(0),GetEntityByRoomKeyResponse)
        End Function
        
        ''' <summary>
        ''' Forwards to the two-argument overload with no user state, so all the async setup lives
        ''' in one place.
        ''' </summary>
        Public Overloads Sub getEntityByRoomKeyAsync(ByVal GetEntityByRoomKeyRequest As GetEntityByRoomKeyRequest)
            Me.getEntityByRoomKeyAsync(GetEntityByRoomKeyRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each operation keeps its own cached delegate field, so a completion for
        ''' getEntityByRoomKey can only reach OngetEntityByRoomKeyOperationCompleted and never
        ''' another operation's event.
        ''' </summary>
        Public Overloads Sub getEntityByRoomKeyAsync(ByVal GetEntityByRoomKeyRequest As GetEntityByRoomKeyRequest, ByVal userState As Object)
            If (Me.getEntityByRoomKeyOperationCompleted Is Nothing) Then
                Me.getEntityByRoomKeyOperationCompleted = AddressOf Me.OngetEntityByRoomKeyOperationCompleted
            End If
            ' Returns as soon as the request is queued. The outcome, including any fault, arrives
            ' only through getEntityByRoomKeyCompleted.
            Me.InvokeAsync("getEntityByRoomKey", New Object() {GetEntityByRoomKeyRequest}, Me.getEntityByRoomKeyOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEntityByRoomKeyOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field first, so that with no subscriber the completion is
            ' silently discarded rather than raised to nobody.
            If (Not (Me.getEntityByRoomKeyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is handed over as received. The event-args object, not this
                ' handler, decides how subscribers read the response out of it.
                RaiseEvent getEntityByRoomKeyCompleted(Me, New getEntityByRoomKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the blocking SOAP pattern for invite content: GetInviteContentRequest is serialized
        ''' as the body element and the reply is expected as GetInviteContentResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getInviteContent", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getInviteContent(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetInviteContentRequest As GetInviteContentRequest) As <System.Xml.Serialization.XmlElementAttribute("GetInviteContentResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetInviteContentResponse
            Dim results() As Object = Me.Invoke("getInviteContent", New Object() {GetInviteContentRequest})
            ' The cast assumes the serializer produced a GetInviteContentResponse at index 0,
            ' which the return-type attribute tells it to do.
            Return CType(results(0),GetInviteContentResponse)
        End Function
        
        Public Overloads Sub getInviteContentAsync(ByVal GetInviteContentRequest As GetInviteContentRequest)
            Me.getInviteContentAsync(GetInviteContentRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState identifies this particular invite-content request when its completion event
        ''' fires. Nothing is accepted, but it cannot be told apart from other calls that also used
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub getInviteContentAsync(ByVal GetInviteContentRequest As GetInviteContentRequest, ByVal userState As Object)
            ' The first async call through this client fills the field. Every later call, on any
            ' thread, reuses whatever delegate is stored there.
            If (Me.getInviteContentOperationCompleted Is Nothing) Then
                Me.getInviteContentOperationCompleted = AddressOf Me.OngetInviteContentOperationCompleted
            End If
            Me.InvokeAsync("getInviteContent", New Object() {GetInviteContentRequest}, Me.getInviteContentOperationCompleted, userState)
        End Sub
        
        Private Sub OngetInviteContentOperationCompleted(ByVal arg As Object)
            ' No handler means no event. Calling this async method without subscribing to
            ' getInviteContentCompleted discards the reply.
            If (Not (Me.getInviteContentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is taken from the base arguments, so a cancellation requested through
                ' the base class shows up here with the same user state the call was started with.
                RaiseEvent getInviteContentCompleted(Me, New getInviteContentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike its neighbours, this request parameter is typed Object, so the compiler accepts
        ''' any value. The element name and namespace still come from XmlElementAttribute, while the
        ''' object's runtime type decides how its content is written. A type the serializer was not
        ''' told about makes serialization fail when Invoke runs, not at compile time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRoomProfiles", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRoomProfiles(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetRoomProfilesRequest As Object) As <System.Xml.Serialization.XmlElementAttribute("GetRoomProfilesResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetRoomProfilesResponse
            ' Whatever object was passed becomes the single array element with no type check. The
            ' response side stays strongly typed as GetRoomProfilesResponse.
            Dim results() As Object = Me.Invoke("getRoomProfiles", New Object() {GetRoomProfilesRequest})
            Return CType(results(0),GetRoomProfilesResponse)
        End Function
        
        ''' <summary>
        ''' The async overloads keep the Object parameter, so the lack of compile-time checking on
        ''' the request carries over to the non-blocking path.
        ''' </summary>
        Public Overloads Sub getRoomProfilesAsync(ByVal GetRoomProfilesRequest As Object)
            Me.getRoomProfilesAsync(GetRoomProfilesRequest, Nothing)
        End Sub
        
        Public Overloads Sub getRoomProfilesAsync(ByVal GetRoomProfilesRequest As Object, ByVal userState As Object)
            If (Me.getRoomProfilesOperationCompleted Is Nothing) Then
                Me.getRoomProfilesOperationCompleted = AddressOf Me.OngetRoomProfilesOperationCompleted
            End If
            ' The Object-typed request travels through InvokeAsync the same way as a typed one.
            ' Serialization problems therefore surface as the Error in the completion event rather
            ' than as an exception here.
            Me.InvokeAsync("getRoomProfiles", New Object() {GetRoomProfilesRequest}, Me.getRoomProfilesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRoomProfilesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getRoomProfilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results stays the raw object array from the base class. The cast to the profiles
                ' response happens later, inside the event-args type.
                RaiseEvent getRoomProfilesCompleted(Me, New getRoomProfilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches a single room profile with the blocking pattern, sending GetRoomProfileRequest
        ''' as the bare body and returning GetRoomProfileResponse. Its name differs from
        ''' getRoomProfiles by one letter, so check both the method name and the Invoke string when
        ''' editing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRoomProfile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRoomProfile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetRoomProfileRequest As GetRoomProfileRequest) As <System.Xml.Serialization.XmlElementAttribute("GetRoomProfileResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetRoomProfileResponse
            ' The string must be getRoomProfile, singular. Using the plural would pick up
            ' getRoomProfiles' metadata and its Object-typed parameter.
            Dim results() As Object = Me.Invoke("getRoomProfile", New Object() {GetRoomProfileRequest})
            Return CType(results(0),GetRoomProfileResponse)
        End Function
        
        Public Overloads Sub getRoomProfileAsync(ByVal GetRoomProfileRequest As GetRoomProfileRequest)
            Me.getRoomProfileAsync(GetRoomProfileRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-delegate scheme. The cached field means the handler identity stays
        ''' fixed for the client's lifetime.
        ''' </summary>
        Public Overloads Sub getRoomProfileAsync(ByVal GetRoomProfileRequest As GetRoomProfileRequest, ByVal userState As Object)
            If (Me.getRoomProfileOperationCompleted Is Nothing) Then
                Me.getRoomProfileOperationCompleted = AddressOf Me.OngetRoomProfileOperationCompleted
            End If
            Me.InvokeAsync("getRoomProfile", New Object() {GetRoomProfileRequest}, Me.getRoomProfileOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRoomProfileOperationCompleted(ByVal arg As Object)
            ' Only raises getRoomProfileCompleted when a handler is attached. Otherwise the reply
            ' is discarded after the base class has already received it.
            If (Not (Me.getRoomProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRoomProfileCompleted(Me, New getRoomProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Writes a room profile on the server through the blocking pattern. The returned
        ''' SetRoomProfileResponse is the only confirmation this method gives, since nothing else is
        ''' checked or returned here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("setRoomProfile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function setRoomProfile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal SetRoomProfileRequest As SetRoomProfileRequest) As <System.Xml.Serialization.XmlElementAttribute("SetRoomProfileResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> SetRoomProfileResponse
            ' The request object is passed as is, so any field left unset on SetRoomProfileRequest
            ' is serialized according to that class's own rules, not filled in here.
            Dim results() As Object = Me.Invoke("setRoomProfile", New Object() {SetRoomProfileRequest})
            Return CType(results(0),SetRoomProfileResponse)
        End Function
        
        Public Overloads Sub setRoomProfileAsync(ByVal SetRoomProfileRequest As SetRoomProfileRequest)
            Me.setRoomProfileAsync(SetRoomProfileRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the write without blocking. Success or failure is known only once
        ''' setRoomProfileCompleted fires, so callers must not assume the profile is stored when
        ''' this method returns.
        ''' </summary>
        Public Overloads Sub setRoomProfileAsync(ByVal SetRoomProfileRequest As SetRoomProfileRequest, ByVal userState As Object)
            If (Me.setRoomProfileOperationCompleted Is Nothing) Then
                Me.setRoomProfileOperationCompleted = AddressOf Me.OnsetRoomProfileOperationCompleted
            End If
            Me.InvokeAsync("setRoomProfile", New Object() {SetRoomProfileRequest}, Me.setRoomProfileOperationCompleted, userState)
        End Sub
        
        Private Sub OnsetRoomProfileOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a failed write goes unnoticed because the Error is never
            ' surfaced.
            If (Not (Me.setRoomProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setRoomProfileCompleted(Me, New setRoomProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes a room profile through the blocking pattern, returning
        ''' RemoveRoomProfileResponse. A fault from the service is thrown from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("removeRoomProfile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function removeRoomProfile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal RemoveRoomProfileRequest As RemoveRoomProfileRequest) As <System.Xml.Serialization.XmlElementAttribute("RemoveRoomProfileResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> RemoveRoomProfileResponse
            Dim results() As Object = Me.Invoke("removeRoomProfile", New Object() {RemoveRoomProfileRequest})
            Return CType(results(0),RemoveRoomProfileResponse)
        End Function
        
        Public Overloads Sub removeRoomProfileAsync(ByVal RemoveRoomProfileRequest As RemoveRoomProfileRequest)
            Me.removeRoomProfileAsync(RemoveRoomProfileRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The user state lets a caller match each completion to the profile it asked to remove
        ''' when several removals overlap.
        ''' </summary>
        Public Overloads Sub removeRoomProfileAsync(ByVal RemoveRoomProfileRequest As RemoveRoomProfileRequest, ByVal userState As Object)
            If (Me.removeRoomProfileOperationCompleted Is Nothing) Then
                Me.removeRoomProfileOperationCompleted = AddressOf Me.OnremoveRoomProfileOperationCompleted
            End If
            Me.InvokeAsync("removeRoomProfile", New Object() {RemoveRoomProfileRequest}, Me.removeRoomProfileOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveRoomProfileOperationCompleted(ByVal arg As Object)
            ' The event is raised only when someone is subscribed. Otherwise the removal's result,
            ' including any error, is dropped here.
            If (Not (Me.removeRoomProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent removeRoomProfileCompleted(Me, New removeRoomProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Asks the service to create a moderator URL, using the blocking pattern with
        ''' CreateModeratorURLRequest as the bare body element and CreateModeratorURLResponse as the
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("createModeratorURL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createModeratorURL(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CreateModeratorURLRequest As CreateModeratorURLRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateModeratorURLResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CreateModeratorURLResponse
            ' The string matches both the proxy method name and the SOAP action in the attribute,
            ' which is not the case for the moderator PIN operations below.
            Dim results() As Object = Me.Invoke("createModeratorURL", New Object() {CreateModeratorURLRequest})
            Return CType(results(0),CreateModeratorURLResponse)
        End Function
        
        Public Overloads Sub createModeratorURLAsync(ByVal CreateModeratorURLRequest As CreateModeratorURLRequest)
            Me.createModeratorURLAsync(CreateModeratorURLRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares the structure of every other async starter, but keeps its own delegate field, so
        ''' create and remove calls for moderator URLs complete through separate handlers.
        ''' </summary>
        Public Overloads Sub createModeratorURLAsync(ByVal CreateModeratorURLRequest As CreateModeratorURLRequest, ByVal userState As Object)
            If (Me.createModeratorURLOperationCompleted Is Nothing) Then
                Me.createModeratorURLOperationCompleted = AddressOf Me.OncreateModeratorURLOperationCompleted
            End If
            Me.InvokeAsync("createModeratorURL", New Object() {CreateModeratorURLRequest}, Me.createModeratorURLOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateModeratorURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.createModeratorURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The base arguments are wrapped in createModeratorURLCompletedEventArgs before
                ' raising, so subscribers receive the operation-specific type rather than the
                ' general InvokeCompletedEventArgs.
                RaiseEvent createModeratorURLCompleted(Me, New createModeratorURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes a moderator URL through the blocking pattern, sending RemoveModeratorURLRequest
        ''' and reading RemoveModeratorURLResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("removeModeratorURL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function removeModeratorURL(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal RemoveModeratorURLRequest As RemoveModeratorURLRequest) As <System.Xml.Serialization.XmlElementAttribute("RemoveModeratorURLResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> RemoveModeratorURLResponse
            Dim results() As Object = Me.Invoke("removeModeratorURL", New Object() {RemoveModeratorURLRequest})
            Return CType(results(0),RemoveModeratorURLResponse)
        End Function
        
        Public Overloads Sub removeModeratorURLAsync(ByVal RemoveModeratorURLRequest As RemoveModeratorURLRequest)
            Me.removeModeratorURLAsync(RemoveModeratorURLRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns once the request is queued. The outcome reaches the caller only through
        ''' removeModeratorURLCompleted, together with the userState passed here.
        ''' </summary>
        Public Overloads Sub removeModeratorURLAsync(ByVal RemoveModeratorURLRequest As RemoveModeratorURLRequest, ByVal userState As Object)
            If (Me.removeModeratorURLOperationCompleted Is Nothing) Then
                Me.removeModeratorURLOperationCompleted = AddressOf Me.OnremoveModeratorURLOperationCompleted
            End If
            Me.InvokeAsync("removeModeratorURL", New Object() {RemoveModeratorURLRequest}, Me.removeModeratorURLOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveModeratorURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.removeModeratorURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent removeModeratorURLCompleted(Me, New removeModeratorURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Retrieves a moderator URL with the blocking pattern. It is a separate SOAP operation
        ''' from getModeratorURLWithToken, with its own request and response types, even though the
        ''' names overlap.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getModeratorURL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getModeratorURL(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetModeratorURLRequest As GetModeratorURLRequest) As <System.Xml.Serialization.XmlElementAttribute("GetModeratorURLResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetModeratorURLResponse
            Dim results() As Object = Me.Invoke("getModeratorURL", New Object() {GetModeratorURLRequest})
            Return CType(results(0),GetModeratorURLResponse)
        End Function
        
        Public Overloads Sub getModeratorURLAsync(ByVal GetModeratorURLRequest As GetModeratorURLRequest)
            Me.getModeratorURLAsync(GetModeratorURLRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' On the first call the cached completion delegate is set to
        ''' OngetModeratorURLOperationCompleted, so replies to this operation always route to
        ''' getModeratorURLCompleted.
        ''' </summary>
        Public Overloads Sub getModeratorURLAsync(ByVal GetModeratorURLRequest As GetModeratorURLRequest, ByVal userState As Object)
            If (Me.getModeratorURLOperationCompleted Is Nothing) Then
                Me.getModeratorURLOperationCompleted = AddressOf Me.OngetModeratorURLOperationCompleted
            End If
            Me.InvokeAsync("getModeratorURL", New Object() {GetModeratorURLRequest}, Me.getModeratorURLOperationCompleted, userState)
        End Sub
        
        Private Sub OngetModeratorURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.getModeratorURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getModeratorURLCompleted(Me, New getModeratorURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Variant of getModeratorURL that takes GetModeratorURLWithTokenRequest and returns
        ''' GetModeratorURLWithTokenResponse. The action string and the Invoke name are both
        ''' getModeratorURLWithToken.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getModeratorURLWithToken", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getModeratorURLWithToken(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetModeratorURLWithTokenRequest As GetModeratorURLWithTokenRequest) As <System.Xml.Serialization.XmlElementAttribute("GetModeratorURLWithTokenResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetModeratorURLWithTokenResponse
            Dim results() As Object = Me.Invoke("getModeratorURLWithToken", New Object() {GetModeratorURLWithTokenRequest})
            Return CType(results(0),GetModeratorURLWithTokenResponse)
        End Function
        
        Public Overloads Sub getModeratorURLWithTokenAsync(ByVal GetModeratorURLWithTokenRequest As GetModeratorURLWithTokenRequest)
            Me.getModeratorURLWithTokenAsync(GetModeratorURLWithTokenRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the shared async scheme with its own cached delegate, so replies cannot be
        ''' confused with plain getModeratorURL completions.
        ''' </summary>
        Public Overloads Sub getModeratorURLWithTokenAsync(ByVal GetModeratorURLWithTokenRequest As GetModeratorURLWithTokenRequest, ByVal userState As Object)
            If (Me.getModeratorURLWithTokenOperationCompleted Is Nothing) Then
                Me.getModeratorURLWithTokenOperationCompleted = AddressOf Me.OngetModeratorURLWithTokenOperationCompleted
            End If
            Me.InvokeAsync("getModeratorURLWithToken", New Object() {GetModeratorURLWithTokenRequest}, Me.getModeratorURLWithTokenOperationCompleted, userState)
        End Sub
        
        Private Sub OngetModeratorURLWithTokenOperationCompleted(ByVal arg As Object)
            If (Not (Me.getModeratorURLWithTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers to getModeratorURLWithTokenCompleted receive the with-token
                ' event-args type, which is distinct from the one used by
                ' getModeratorURLCompleted.
                RaiseEvent getModeratorURLWithTokenCompleted(Me, New getModeratorURLWithTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute's first argument, createRoomModeratorPIN, is the SOAPAction sent on the
        ''' wire, while the .NET method is named createModeratorPIN. Invoke below is given the
        ''' method name because it finds metadata by method name, not by action. Renaming the method
        ''' means changing that string too, but the action text must stay what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("createRoomModeratorPIN", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createModeratorPIN(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CreateModeratorPINRequest As CreateModeratorPINRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateModeratorPINResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CreateModeratorPINResponse
            ' This string is createModeratorPIN, not the createRoomModeratorPIN action, because
            ' Invoke resolves the proxy method by its .NET name.
            Dim results() As Object = Me.Invoke("createModeratorPIN", New Object() {CreateModeratorPINRequest})
            Return CType(results(0),CreateModeratorPINResponse)
        End Function
        
        Public Overloads Sub createModeratorPINAsync(ByVal CreateModeratorPINRequest As CreateModeratorPINRequest)
            Me.createModeratorPINAsync(CreateModeratorPINRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async path also uses the method name createModeratorPIN. The SOAP action still comes
        ''' from this operation's attribute when the request is sent.
        ''' </summary>
        Public Overloads Sub createModeratorPINAsync(ByVal CreateModeratorPINRequest As CreateModeratorPINRequest, ByVal userState As Object)
            If (Me.createModeratorPINOperationCompleted Is Nothing) Then
                Me.createModeratorPINOperationCompleted = AddressOf Me.OncreateModeratorPINOperationCompleted
            End If
            Me.InvokeAsync("createModeratorPIN", New Object() {CreateModeratorPINRequest}, Me.createModeratorPINOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateModeratorPINOperationCompleted(ByVal arg As Object)
            If (Not (Me.createModeratorPINCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent createModeratorPINCompleted(Me, New createModeratorPINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action is removeRoomModeratorPIN while the method and the Invoke string are
        ''' removeModeratorPIN, the same split between wire action and proxy name as for creating a
        ''' PIN.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("removeRoomModeratorPIN", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function removeModeratorPIN(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal RemoveModeratorPINRequest As RemoveModeratorPINRequest) As <System.Xml.Serialization.XmlElementAttribute("RemoveModeratorPINResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> RemoveModeratorPINResponse
            Dim results() As Object = Me.Invoke("removeModeratorPIN", New Object() {RemoveModeratorPINRequest})
            Return CType(results(0),RemoveModeratorPINResponse)
        End Function
        
        Public Overloads Sub removeModeratorPINAsync(ByVal RemoveModeratorPINRequest As RemoveModeratorPINRequest)
            Me.removeModeratorPINAsync(RemoveModeratorPINRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the PIN removal. Its completion is raised as removeModeratorPINCompleted,
        ''' carrying the supplied userState back to the caller.
        ''' </summary>
        Public Overloads Sub removeModeratorPINAsync(ByVal RemoveModeratorPINRequest As RemoveModeratorPINRequest, ByVal userState As Object)
            If (Me.removeModeratorPINOperationCompleted Is Nothing) Then
                Me.removeModeratorPINOperationCompleted = AddressOf Me.OnremoveModeratorPINOperationCompleted
            End If
            Me.InvokeAsync("removeModeratorPIN", New Object() {RemoveModeratorPINRequest}, Me.removeModeratorPINOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveModeratorPINOperationCompleted(ByVal arg As Object)
            If (Not (Me.removeModeratorPINCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied across unchanged, so a fault during
                ' PIN removal reaches subscribers through Error.
                RaiseEvent removeModeratorPINCompleted(Me, New removeModeratorPINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches a conference ID through the blocking pattern, sending GetConferenceIDRequest as
        ''' the bare body element and returning GetConferenceIDResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getConferenceID", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getConferenceID(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetConferenceIDRequest As GetConferenceIDRequest) As <System.Xml.Serialization.XmlElementAttribute("GetConferenceIDResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetConferenceIDResponse
            Dim results() As Object = Me.Invoke("getConferenceID", New Object() {GetConferenceIDRequest})
            Return CType(results(0),GetConferenceIDResponse)
        End Function
        
        ''' <summary>
        ''' Forwards to the two-argument getConferenceIDAsync with Nothing as user state, so
        ''' overlapping calls made this way cannot be told apart on completion.
        ''' </summary>
        Public Overloads Sub getConferenceIDAsync(ByVal GetConferenceIDRequest As GetConferenceIDRequest)
            Me.getConferenceIDAsync(GetConferenceIDRequest, Nothing)
        End Sub
        
    End Class
    
End Namespace
