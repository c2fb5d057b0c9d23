' Client-side SOAP proxy calls for a user portal web service, where most remote operations appear
' as a blocking function plus asynchronous overloads with a matching completion handler. The
' blocking path passes a single request object to the inherited Invoke under the operation's name
' and casts the first element of the returned array to the declared response type. The
' asynchronous path keeps one callback delegate per operation in an instance field and starts the
' call with InvokeAsync. When the call finishes, a private handler wraps the inherited completion
' arguments in an operation-specific event-args object and raises that operation's Completed
' event. Callers must subscribe to the event before starting an asynchronous call, because the
' handler raises nothing when no subscriber is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace NewDalmevelWebReference
    
    Partial Public Class DalmevelPortalUserService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts getConferenceID without blocking. userState is carried through unchanged to the
        ''' completed event's arguments, so a caller with several calls in flight can tell which
        ''' reply is which, and it is the key passed to the inherited CancelAsync.
        ''' </summary>
        Public Overloads Sub getConferenceIDAsync(ByVal GetConferenceIDRequest As GetConferenceIDRequest, ByVal userState As Object)
            ' The callback delegate is created on first use and then kept in the field, so later
            ' calls on this instance reuse it instead of allocating a new one each time.
            If (Me.getConferenceIDOperationCompleted Is Nothing) Then
                Me.getConferenceIDOperationCompleted = AddressOf Me.OngetConferenceIDOperationCompleted
            End If
            ' InvokeAsync returns at once. The operation name is looked up among this class's SOAP
            ' methods to get the serialization metadata, so it must match the name given in that
            ' method's SoapDocumentMethod attribute.
            Me.InvokeAsync("getConferenceID", New Object() {GetConferenceIDRequest}, Me.getConferenceIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this when the request finishes, fails or is cancelled, posting it to
        ''' the synchronization context captured when the call started, such as a UI thread.
        ''' </summary>
        Private Sub OngetConferenceIDOperationCompleted(ByVal arg As Object)
            ' VB stores an event's handlers in a hidden field named after the event with an Event
            ' suffix. Testing that field skips building event arguments when nobody listens;
            ' RaiseEvent alone would do nothing in that case anyway.
            If (Not (Me.getConferenceIDCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, which is why
                ' the cast from Object is made without a type test.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed along with Results, so a failed or cancelled call
                ' still ends in this event instead of throwing on this thread. Handlers should
                ' inspect them before using the result.
                RaiseEvent getConferenceIDCompleted(Me, New getConferenceIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal with bare parameters: the request object is serialized directly as the
        ''' SOAP body element, with no wrapper element named after the operation. The namespace in
        ''' the attributes below has to match the service contract or the server will not recognise
        ''' the elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("generateAuthToken", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function generateAuthToken(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GenerateAuthTokenRequest As GenerateAuthTokenRequest) As <System.Xml.Serialization.XmlElementAttribute("GenerateAuthTokenResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GenerateAuthTokenResponse
            ' Invoke blocks until the response arrives. A SOAP fault from the server surfaces as a
            ' SoapException, and transport failures surface as web exceptions, so callers handle
            ' errors here and not through a return value.
            Dim results() As Object = Me.Invoke("generateAuthToken", New Object() {GenerateAuthTokenRequest})
            ' With one return value and no out parameters, the results array holds a single
            ' element, so index 0 is the deserialized response. CType of Nothing gives Nothing for
            ' a reference type, so an empty response body yields Nothing rather than an exception.
            Return CType(results(0),GenerateAuthTokenResponse)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. The event still fires, but the
        ''' caller cannot use userState to tell concurrent calls apart.
        ''' </summary>
        Public Overloads Sub generateAuthTokenAsync(ByVal GenerateAuthTokenRequest As GenerateAuthTokenRequest)
            Me.generateAuthTokenAsync(GenerateAuthTokenRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other Async overloads: cache the completion callback, then hand the
        ''' request, callback and userState to InvokeAsync.
        ''' </summary>
        Public Overloads Sub generateAuthTokenAsync(ByVal GenerateAuthTokenRequest As GenerateAuthTokenRequest, ByVal userState As Object)
            ' Lazy one-time creation of the generateAuthToken callback; the field is shared by
            ' every asynchronous generateAuthToken call on this instance.
            If (Me.generateAuthTokenOperationCompleted Is Nothing) Then
                Me.generateAuthTokenOperationCompleted = AddressOf Me.OngenerateAuthTokenOperationCompleted
            End If
            ' The array has exactly one element because the operation has one bare parameter. Its
            ' order must follow the parameters of the matching synchronous method.
            Me.InvokeAsync("generateAuthToken", New Object() {GenerateAuthTokenRequest}, Me.generateAuthTokenOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for generateAuthToken, run on the context captured when the call
        ''' began.
        ''' </summary>
        Private Sub OngenerateAuthTokenOperationCompleted(ByVal arg As Object)
            ' Returns without allocating event arguments when no handler is attached to
            ' generateAuthTokenCompleted.
            If (Not (Me.generateAuthTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent generateAuthTokenCompleted(Me, New generateAuthTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' createScheduledRoom uses the same literal, bare binding. The request element is written
        ''' in the portal user namespace and the reply is read from a CreateScheduledRoomResponse
        ''' element in that namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("createScheduledRoom", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createScheduledRoom(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CreateScheduledRoomRequest As CreateScheduledRoomRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateScheduledRoomResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CreateScheduledRoomResponse
            ' Blocks the calling thread for the full network round trip. Use the Async overloads
            ' from a UI thread to keep it responsive.
            Dim results() As Object = Me.Invoke("createScheduledRoom", New Object() {CreateScheduledRoomRequest})
            ' The single result is cast to CreateScheduledRoomResponse. A body element that
            ' deserializes to a different type would fail this cast with an InvalidCastException.
            Return CType(results(0),CreateScheduledRoomResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub createScheduledRoomAsync(ByVal CreateScheduledRoomRequest As CreateScheduledRoomRequest)
            Me.createScheduledRoomAsync(CreateScheduledRoomRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts createScheduledRoom in the background. The outcome arrives only through the
        ''' createScheduledRoomCompleted event.
        ''' </summary>
        Public Overloads Sub createScheduledRoomAsync(ByVal CreateScheduledRoomRequest As CreateScheduledRoomRequest, ByVal userState As Object)
            ' The callback is created once per instance and reused.
            If (Me.createScheduledRoomOperationCompleted Is Nothing) Then
                Me.createScheduledRoomOperationCompleted = AddressOf Me.OncreateScheduledRoomOperationCompleted
            End If
            Me.InvokeAsync("createScheduledRoom", New Object() {CreateScheduledRoomRequest}, Me.createScheduledRoomOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data for createScheduledRoom and raises its event when someone is
        ''' subscribed.
        ''' </summary>
        Private Sub OncreateScheduledRoomOperationCompleted(ByVal arg As Object)
            If (Not (Me.createScheduledRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent createScheduledRoomCompleted(Me, New createScheduledRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply is mapped as an XML array: a GetPortalFeaturesResponse element whose children
        ''' are PortalFeature elements. IsNullable false means items are not written as nil
        ''' elements. The request is typed as Object, so the compiler does not check what is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getPortalFeatures", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getPortalFeatures(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetPortalFeaturesRequest As Object) As <System.Xml.Serialization.XmlArrayItemAttribute("PortalFeature", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("GetPortalFeaturesResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> PortalFeature()
            ' Whatever object is passed is serialized as the request element. It therefore needs
            ' to be a type the XML serializer for this method can handle.
            Dim results() As Object = Me.Invoke("getPortalFeatures", New Object() {GetPortalFeaturesRequest})
            ' The deserialized array comes back as results(0). A response with no PortalFeature
            ' children gives an empty or Nothing array depending on the serializer, so callers
            ' should allow for both.
            Return CType(results(0),PortalFeature())
        End Function
        
        ''' <summary>
        ''' Forwards to the two-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getPortalFeaturesAsync(ByVal GetPortalFeaturesRequest As Object)
            Me.getPortalFeaturesAsync(GetPortalFeaturesRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts getPortalFeatures asynchronously through the cached callback field.
        ''' </summary>
        Public Overloads Sub getPortalFeaturesAsync(ByVal GetPortalFeaturesRequest As Object, ByVal userState As Object)
            If (Me.getPortalFeaturesOperationCompleted Is Nothing) Then
                Me.getPortalFeaturesOperationCompleted = AddressOf Me.OngetPortalFeaturesOperationCompleted
            End If
            Me.InvokeAsync("getPortalFeatures", New Object() {GetPortalFeaturesRequest}, Me.getPortalFeaturesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises getPortalFeaturesCompleted only when a handler is attached, passing the raw
        ''' result array so the event args can expose the feature array.
        ''' </summary>
        Private Sub OngetPortalFeaturesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPortalFeaturesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPortalFeaturesCompleted(Me, New getPortalFeaturesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getActiveSessions takes an untyped request and returns a single
        ''' GetActiveSessionsResponse element read from the portal user namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getActiveSessions", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getActiveSessions(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetActiveSessionsRequest As Object) As <System.Xml.Serialization.XmlElementAttribute("GetActiveSessionsResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetActiveSessionsResponse
            ' Synchronous round trip. Any fault is thrown from here as an exception.
            Dim results() As Object = Me.Invoke("getActiveSessions", New Object() {GetActiveSessionsRequest})
            ' Casts the lone result to GetActiveSessionsResponse.
            Return CType(results(0),GetActiveSessionsResponse)
        End Function
        
        ''' <summary>
        ''' Nothing as userState; see the two-argument overload.
        ''' </summary>
        Public Overloads Sub getActiveSessionsAsync(ByVal GetActiveSessionsRequest As Object)
            Me.getActiveSessionsAsync(GetActiveSessionsRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion callback field is filled on first use, then the call is queued with
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub getActiveSessionsAsync(ByVal GetActiveSessionsRequest As Object, ByVal userState As Object)
            If (Me.getActiveSessionsOperationCompleted Is Nothing) Then
                Me.getActiveSessionsOperationCompleted = AddressOf Me.OngetActiveSessionsOperationCompleted
            End If
            Me.InvokeAsync("getActiveSessions", New Object() {GetActiveSessionsRequest}, Me.getActiveSessionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getActiveSessions. It converts the untyped argument and raises
        ''' the typed event.
        ''' </summary>
        Private Sub OngetActiveSessionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getActiveSessionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getActiveSessionsCompleted(Me, New getActiveSessionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' logoutAllOtherSessions has the same shape as getActiveSessions: an Object request and a
        ''' single typed response element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("logoutAllOtherSessions", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function logoutAllOtherSessions(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal LogoutAllOtherSessionsRequest As Object) As <System.Xml.Serialization.XmlElementAttribute("LogoutAllOtherSessionsResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> LogoutAllOtherSessionsResponse
            ' Sends the request and waits. Nothing is returned to the caller until the server
            ' replies or the call fails.
            Dim results() As Object = Me.Invoke("logoutAllOtherSessions", New Object() {LogoutAllOtherSessionsRequest})
            ' Index 0 holds the only return value, LogoutAllOtherSessionsResponse.
            Return CType(results(0),LogoutAllOtherSessionsResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub logoutAllOtherSessionsAsync(ByVal LogoutAllOtherSessionsRequest As Object)
            Me.logoutAllOtherSessionsAsync(LogoutAllOtherSessionsRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking variant. The result is delivered by logoutAllOtherSessionsCompleted.
        ''' </summary>
        Public Overloads Sub logoutAllOtherSessionsAsync(ByVal LogoutAllOtherSessionsRequest As Object, ByVal userState As Object)
            If (Me.logoutAllOtherSessionsOperationCompleted Is Nothing) Then
                Me.logoutAllOtherSessionsOperationCompleted = AddressOf Me.OnlogoutAllOtherSessionsOperationCompleted
            End If
            Me.InvokeAsync("logoutAllOtherSessions", New Object() {LogoutAllOtherSessionsRequest}, Me.logoutAllOtherSessionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Event arguments are built only when logoutAllOtherSessionsCompleted has subscribers.
        ''' </summary>
        Private Sub OnlogoutAllOtherSessionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.logoutAllOtherSessionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent logoutAllOtherSessionsCompleted(Me, New logoutAllOtherSessionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' disconnectConferenceAll's request and response element names start with a lowercase
        ''' letter, unlike most operations here. The XmlElement names must match the service
        ''' contract exactly, because XML element names are case-sensitive.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("disconnectConferenceAll", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function disconnectConferenceAll(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal disconnectConferenceAllRequest As disconnectConferenceAllRequest) As <System.Xml.Serialization.XmlElementAttribute("disconnectConferenceAllResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> disconnectConferenceAllResponse
            ' The request is sent as the bare SOAP body, and the call blocks until the reply
            ' arrives.
            Dim results() As Object = Me.Invoke("disconnectConferenceAll", New Object() {disconnectConferenceAllRequest})
            ' Casts the single result to disconnectConferenceAllResponse.
            Return CType(results(0),disconnectConferenceAllResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub disconnectConferenceAllAsync(ByVal disconnectConferenceAllRequest As disconnectConferenceAllRequest)
            Me.disconnectConferenceAllAsync(disconnectConferenceAllRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback and starts disconnectConferenceAll asynchronously.
        ''' </summary>
        Public Overloads Sub disconnectConferenceAllAsync(ByVal disconnectConferenceAllRequest As disconnectConferenceAllRequest, ByVal userState As Object)
            If (Me.disconnectConferenceAllOperationCompleted Is Nothing) Then
                Me.disconnectConferenceAllOperationCompleted = AddressOf Me.OndisconnectConferenceAllOperationCompleted
            End If
            Me.InvokeAsync("disconnectConferenceAll", New Object() {disconnectConferenceAllRequest}, Me.disconnectConferenceAllOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises disconnectConferenceAllCompleted with the results, error, cancel flag and
        ''' userState from the finished call.
        ''' </summary>
        Private Sub OndisconnectConferenceAllOperationCompleted(ByVal arg As Object)
            If (Not (Me.disconnectConferenceAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent disconnectConferenceAllCompleted(Me, New disconnectConferenceAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' muteAudioServerAll is one of four lowercase-named mute operations below that share an
        ''' identical request/response pattern and differ only in their message types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("muteAudioServerAll", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function muteAudioServerAll(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal muteAudioServerAllRequest As muteAudioServerAllRequest) As <System.Xml.Serialization.XmlElementAttribute("muteAudioServerAllResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> muteAudioServerAllResponse
            ' Blocking call. The operation name string must stay identical to the one in the
            ' attribute above.
            Dim results() As Object = Me.Invoke("muteAudioServerAll", New Object() {muteAudioServerAllRequest})
            ' The only result is cast to muteAudioServerAllResponse.
            Return CType(results(0),muteAudioServerAllResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub muteAudioServerAllAsync(ByVal muteAudioServerAllRequest As muteAudioServerAllRequest)
            Me.muteAudioServerAllAsync(muteAudioServerAllRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous variant with a per-instance cached callback.
        ''' </summary>
        Public Overloads Sub muteAudioServerAllAsync(ByVal muteAudioServerAllRequest As muteAudioServerAllRequest, ByVal userState As Object)
            If (Me.muteAudioServerAllOperationCompleted Is Nothing) Then
                Me.muteAudioServerAllOperationCompleted = AddressOf Me.OnmuteAudioServerAllOperationCompleted
            End If
            Me.InvokeAsync("muteAudioServerAll", New Object() {muteAudioServerAllRequest}, Me.muteAudioServerAllOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Dispatches muteAudioServerAllCompleted when subscribed.
        ''' </summary>
        Private Sub OnmuteAudioServerAllOperationCompleted(ByVal arg As Object)
            If (Not (Me.muteAudioServerAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent muteAudioServerAllCompleted(Me, New muteAudioServerAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' muteAudioClientAll follows the same literal, bare mapping with lowercase element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("muteAudioClientAll", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function muteAudioClientAll(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal muteAudioClientAllRequest As muteAudioClientAllRequest) As <System.Xml.Serialization.XmlElementAttribute("muteAudioClientAllResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> muteAudioClientAllResponse
            ' Waits for the server's reply to muteAudioClientAll.
            Dim results() As Object = Me.Invoke("muteAudioClientAll", New Object() {muteAudioClientAllRequest})
            ' Casts results(0) to muteAudioClientAllResponse.
            Return CType(results(0),muteAudioClientAllResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub muteAudioClientAllAsync(ByVal muteAudioClientAllRequest As muteAudioClientAllRequest)
            Me.muteAudioClientAllAsync(muteAudioClientAllRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts muteAudioClientAll without blocking.
        ''' </summary>
        Public Overloads Sub muteAudioClientAllAsync(ByVal muteAudioClientAllRequest As muteAudioClientAllRequest, ByVal userState As Object)
            If (Me.muteAudioClientAllOperationCompleted Is Nothing) Then
                Me.muteAudioClientAllOperationCompleted = AddressOf Me.OnmuteAudioClientAllOperationCompleted
            End If
            Me.InvokeAsync("muteAudioClientAll", New Object() {muteAudioClientAllRequest}, Me.muteAudioClientAllOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for muteAudioClientAll.
        ''' </summary>
        Private Sub OnmuteAudioClientAllOperationCompleted(ByVal arg As Object)
            If (Not (Me.muteAudioClientAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent muteAudioClientAllCompleted(Me, New muteAudioClientAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' muteVideoServerAll has the same pattern as the audio variants above, with its own
        ''' message types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("muteVideoServerAll", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function muteVideoServerAll(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal muteVideoServerAllRequest As muteVideoServerAllRequest) As <System.Xml.Serialization.XmlElementAttribute("muteVideoServerAllResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> muteVideoServerAllResponse
            ' Synchronous round trip for muteVideoServerAll.
            Dim results() As Object = Me.Invoke("muteVideoServerAll", New Object() {muteVideoServerAllRequest})
            ' The single response element is cast to muteVideoServerAllResponse.
            Return CType(results(0),muteVideoServerAllResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub muteVideoServerAllAsync(ByVal muteVideoServerAllRequest As muteVideoServerAllRequest)
            Me.muteVideoServerAllAsync(muteVideoServerAllRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback on first use, then calls InvokeAsync.
        ''' </summary>
        Public Overloads Sub muteVideoServerAllAsync(ByVal muteVideoServerAllRequest As muteVideoServerAllRequest, ByVal userState As Object)
            If (Me.muteVideoServerAllOperationCompleted Is Nothing) Then
                Me.muteVideoServerAllOperationCompleted = AddressOf Me.OnmuteVideoServerAllOperationCompleted
            End If
            Me.InvokeAsync("muteVideoServerAll", New Object() {muteVideoServerAllRequest}, Me.muteVideoServerAllOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises muteVideoServerAllCompleted only when a handler exists.
        ''' </summary>
        Private Sub OnmuteVideoServerAllOperationCompleted(ByVal arg As Object)
            If (Not (Me.muteVideoServerAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent muteVideoServerAllCompleted(Me, New muteVideoServerAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' muteVideoClientAll is the last of the four mute operations and uses the identical
        ''' mapping.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("muteVideoClientAll", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function muteVideoClientAll(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal muteVideoClientAllRequest As muteVideoClientAllRequest) As <System.Xml.Serialization.XmlElementAttribute("muteVideoClientAllResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> muteVideoClientAllResponse
            ' Blocks until muteVideoClientAll returns or faults.
            Dim results() As Object = Me.Invoke("muteVideoClientAll", New Object() {muteVideoClientAllRequest})
            ' Casts the one result to muteVideoClientAllResponse.
            Return CType(results(0),muteVideoClientAllResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub muteVideoClientAllAsync(ByVal muteVideoClientAllRequest As muteVideoClientAllRequest)
            Me.muteVideoClientAllAsync(muteVideoClientAllRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking muteVideoClientAll through the cached callback.
        ''' </summary>
        Public Overloads Sub muteVideoClientAllAsync(ByVal muteVideoClientAllRequest As muteVideoClientAllRequest, ByVal userState As Object)
            If (Me.muteVideoClientAllOperationCompleted Is Nothing) Then
                Me.muteVideoClientAllOperationCompleted = AddressOf Me.OnmuteVideoClientAllOperationCompleted
            End If
            Me.InvokeAsync("muteVideoClientAll", New Object() {muteVideoClientAllRequest}, Me.muteVideoClientAllOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that raises muteVideoClientAllCompleted.
        ''' </summary>
        Private Sub OnmuteVideoClientAllOperationCompleted(ByVal arg As Object)
            If (Not (Me.muteVideoClientAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent muteVideoClientAllCompleted(Me, New muteVideoClientAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getOnetimeAccessUrl takes an untyped request, serialized as the OnetimeAccessRequest
        ''' parameter element, and reads an OnetimeAccessResponse element from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getOnetimeAccessUrl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getOnetimeAccessUrl(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal OnetimeAccessRequest As Object) As <System.Xml.Serialization.XmlElementAttribute("OnetimeAccessResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> OnetimeAccessResponse
            ' Invoke looks the operation up by the name getOnetimeAccessUrl, which differs from
            ' both the request and response element names.
            Dim results() As Object = Me.Invoke("getOnetimeAccessUrl", New Object() {OnetimeAccessRequest})
            ' Casts results(0) to OnetimeAccessResponse.
            Return CType(results(0),OnetimeAccessResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getOnetimeAccessUrlAsync(ByVal OnetimeAccessRequest As Object)
            Me.getOnetimeAccessUrlAsync(OnetimeAccessRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues getOnetimeAccessUrl through InvokeAsync with its cached callback.
        ''' </summary>
        Public Overloads Sub getOnetimeAccessUrlAsync(ByVal OnetimeAccessRequest As Object, ByVal userState As Object)
            If (Me.getOnetimeAccessUrlOperationCompleted Is Nothing) Then
                Me.getOnetimeAccessUrlOperationCompleted = AddressOf Me.OngetOnetimeAccessUrlOperationCompleted
            End If
            Me.InvokeAsync("getOnetimeAccessUrl", New Object() {OnetimeAccessRequest}, Me.getOnetimeAccessUrlOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises getOnetimeAccessUrlCompleted when subscribed.
        ''' </summary>
        Private Sub OngetOnetimeAccessUrlOperationCompleted(ByVal arg As Object)
            If (Not (Me.getOnetimeAccessUrlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getOnetimeAccessUrlCompleted(Me, New getOnetimeAccessUrlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like getPortalFeatures, the reply is an XML array: a RoomAccessOptionsResponse wrapper
        ''' containing RoomAccessOption items, which are never written as nil elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRoomAccessOptions", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRoomAccessOptions(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal RoomAccessOptionsRequest As RoomAccessOptionsRequest) As <System.Xml.Serialization.XmlArrayItemAttribute("RoomAccessOption", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("RoomAccessOptionsResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> RoomAccessOption()
            ' Sends the typed RoomAccessOptionsRequest and waits for the array reply.
            Dim results() As Object = Me.Invoke("getRoomAccessOptions", New Object() {RoomAccessOptionsRequest})
            ' results(0) is the whole deserialized array, not its first item.
            Return CType(results(0),RoomAccessOption())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getRoomAccessOptionsAsync(ByVal RoomAccessOptionsRequest As RoomAccessOptionsRequest)
            Me.getRoomAccessOptionsAsync(RoomAccessOptionsRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts getRoomAccessOptions asynchronously.
        ''' </summary>
        Public Overloads Sub getRoomAccessOptionsAsync(ByVal RoomAccessOptionsRequest As RoomAccessOptionsRequest, ByVal userState As Object)
            If (Me.getRoomAccessOptionsOperationCompleted Is Nothing) Then
                Me.getRoomAccessOptionsOperationCompleted = AddressOf Me.OngetRoomAccessOptionsOperationCompleted
            End If
            Me.InvokeAsync("getRoomAccessOptions", New Object() {RoomAccessOptionsRequest}, Me.getRoomAccessOptionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that raises getRoomAccessOptionsCompleted.
        ''' </summary>
        Private Sub OngetRoomAccessOptionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getRoomAccessOptionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRoomAccessOptionsCompleted(Me, New getRoomAccessOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getPortalPrefix takes an untyped request and maps the reply to a single
        ''' PortalPrefixResponse element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getPortalPrefix", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getPortalPrefix(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal PortalPrefixRequest As Object) As <System.Xml.Serialization.XmlElementAttribute("PortalPrefixResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> PortalPrefixResponse
            ' Blocking call whose operation name must match the attribute above.
            Dim results() As Object = Me.Invoke("getPortalPrefix", New Object() {PortalPrefixRequest})
            ' Casts the sole result to PortalPrefixResponse.
            Return CType(results(0),PortalPrefixResponse)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the two-argument getPortalPrefixAsync overload.
        ''' </summary>
        Public Overloads Sub getPortalPrefixAsync(ByVal PortalPrefixRequest As Object)
            Me.getPortalPrefixAsync(PortalPrefixRequest, Nothing)
        End Sub
        
    End Class
    
End Namespace
