' Client-side proxy for a SOAP user service, built on SoapHttpClientProtocol. It declares the
' completion events that the asynchronous calls raise, and it implements logIn, linkEndpoint and
' logOut using one shared pattern. Each blocking method sends its request object through Invoke
' and casts the first result. Each asynchronous pair ends in InvokeAsync, which later calls back a
' cached handler that wraps the outcome in typed event arguments and raises the matching Completed
' event. Option Strict Off allows implicit narrowing and late binding in this part of the class.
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
        
        '''<remarks/>
        Public Event lockRoomCompleted As lockRoomCompletedEventHandler
        
        '''<remarks/>
        Public Event unlockRoomCompleted As unlockRoomCompletedEventHandler
        
        '''<remarks/>
        Public Event setMemberModeCompleted As setMemberModeCompletedEventHandler
        
        '''<remarks/>
        Public Event getRecordingProfilesCompleted As getRecordingProfilesCompletedEventHandler
        
        '''<remarks/>
        Public Event startRecordingCompleted As startRecordingCompletedEventHandler
        
        '''<remarks/>
        Public Event getPortalVersionCompleted As getPortalVersionCompletedEventHandler
        
        '''<remarks/>
        Public Event pauseRecordingCompleted As pauseRecordingCompletedEventHandler
        
        '''<remarks/>
        Public Event resumeRecordingCompleted As resumeRecordingCompletedEventHandler
        
        '''<remarks/>
        Public Event stopRecordingCompleted As stopRecordingCompletedEventHandler
        
        '''<remarks/>
        Public Event createWebcastURLCompleted As createWebcastURLCompletedEventHandler
        
        '''<remarks/>
        Public Event createWebcastPINCompleted As createWebcastPINCompletedEventHandler
        
        '''<remarks/>
        Public Event removeWebcastURLCompleted As removeWebcastURLCompletedEventHandler
        
        '''<remarks/>
        Public Event removeWebcastPINCompleted As removeWebcastPINCompletedEventHandler
        
        '''<remarks/>
        Public Event getWebcastURLCompleted As getWebcastURLCompletedEventHandler
        
        '''<remarks/>
        Public Event getUserNameCompleted As getUserNameCompletedEventHandler
        
        '''<remarks/>
        Public Event getEntityByRoomKeyCompleted As getEntityByRoomKeyCompletedEventHandler
        
        '''<remarks/>
        Public Event getInviteContentCompleted As getInviteContentCompletedEventHandler
        
        '''<remarks/>
        Public Event getRoomProfilesCompleted As getRoomProfilesCompletedEventHandler
        
        '''<remarks/>
        Public Event getRoomProfileCompleted As getRoomProfileCompletedEventHandler
        
        '''<remarks/>
        Public Event setRoomProfileCompleted As setRoomProfileCompletedEventHandler
        
        '''<remarks/>
        Public Event removeRoomProfileCompleted As removeRoomProfileCompletedEventHandler
        
        '''<remarks/>
        Public Event createModeratorURLCompleted As createModeratorURLCompletedEventHandler
        
        '''<remarks/>
        Public Event removeModeratorURLCompleted As removeModeratorURLCompletedEventHandler
        
        '''<remarks/>
        Public Event getModeratorURLCompleted As getModeratorURLCompletedEventHandler
        
        '''<remarks/>
        Public Event getModeratorURLWithTokenCompleted As getModeratorURLWithTokenCompletedEventHandler
        
        '''<remarks/>
        Public Event createModeratorPINCompleted As createModeratorPINCompletedEventHandler
        
        '''<remarks/>
        Public Event removeModeratorPINCompleted As removeModeratorPINCompletedEventHandler
        
        '''<remarks/>
        Public Event getConferenceIDCompleted As getConferenceIDCompletedEventHandler
        
        '''<remarks/>
        Public Event generateAuthTokenCompleted As generateAuthTokenCompletedEventHandler
        
        '''<remarks/>
        Public Event createScheduledRoomCompleted As createScheduledRoomCompletedEventHandler
        
        '''<remarks/>
        Public Event getPortalFeaturesCompleted As getPortalFeaturesCompletedEventHandler
        
        '''<remarks/>
        Public Event getActiveSessionsCompleted As getActiveSessionsCompletedEventHandler
        
        '''<remarks/>
        Public Event logoutAllOtherSessionsCompleted As logoutAllOtherSessionsCompletedEventHandler
        
        '''<remarks/>
        Public Event disconnectConferenceAllCompleted As disconnectConferenceAllCompletedEventHandler
        
        '''<remarks/>
        Public Event muteAudioServerAllCompleted As muteAudioServerAllCompletedEventHandler
        
        '''<remarks/>
        Public Event muteAudioClientAllCompleted As muteAudioClientAllCompletedEventHandler
        
        '''<remarks/>
        Public Event muteVideoServerAllCompleted As muteVideoServerAllCompletedEventHandler
        
        '''<remarks/>
        Public Event muteVideoClientAllCompleted As muteVideoClientAllCompletedEventHandler
        
        '''<remarks/>
        Public Event getOnetimeAccessUrlCompleted As getOnetimeAccessUrlCompletedEventHandler
        
        '''<remarks/>
        Public Event getRoomAccessOptionsCompleted As getRoomAccessOptionsCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("logIn", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function logIn(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal LogInRequest As LogInRequest) As <System.Xml.Serialization.XmlElementAttribute("LogInResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> LogInResponse
            ' Invoke sends a SOAP request for the operation named in the SoapDocumentMethod
            ' attribute and blocks until the reply comes back. Because the parameter style is
            ' Bare, the request object is serialized as the whole body element rather than being
            ' wrapped. A SOAP fault or transport failure is raised here as an exception.
            Dim results() As Object = Me.Invoke("logIn", New Object() {LogInRequest})
            ' Index 0 of the returned array holds the deserialized return element. CType throws
            ' InvalidCastException if it is of another type, and it yields Nothing if the response
            ' element was absent.
            Return CType(results(0),LogInResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub logInAsync(ByVal LogInRequest As LogInRequest)
            ' Passing Nothing as userState leaves the call without a token, so concurrent calls
            ' started this way cannot be told apart in the completion event.
            Me.logInAsync(LogInRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub logInAsync(ByVal LogInRequest As LogInRequest, ByVal userState As Object)
            ' The callback delegate is created only on the first asynchronous call and the same
            ' instance is reused for every later logIn call on this proxy.
            If (Me.logInOperationCompleted Is Nothing) Then
                Me.logInOperationCompleted = AddressOf Me.OnlogInOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the reply, a fault or a cancellation arrives,
            ' the cached callback runs, and userState is passed through unchanged to the
            ' completion event arguments.
            Me.InvokeAsync("logIn", New Object() {LogInRequest}, Me.logInOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback given to InvokeAsync. It turns the generic completion data into the
        ''' operation-specific event arguments.
        ''' </summary>
        Private Sub OnlogInOperationCompleted(ByVal arg As Object)
            ' logInCompletedEvent is the backing delegate that Visual Basic generates for the
            ' logInCompleted event. It is Nothing while no handler is attached, so the argument
            ' object is built only when someone is listening.
            If (Not (Me.logInCompletedEvent) Is Nothing) Then
                ' The base class always supplies InvokeCompletedEventArgs here, so the cast from
                ' Object exposes Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors are not thrown on this path. They reach handlers through the Error member
                ' of the event arguments, alongside the raw Results array and the cancellation
                ' flag.
                RaiseEvent logInCompleted(Me, New logInCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("linkEndpoint", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function linkEndpoint(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal LinkEndpointRequest As LinkEndpointRequest) As <System.Xml.Serialization.XmlElementAttribute("LinkEndpointResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> LinkEndpointResponse
            ' Same blocking pattern as logIn, applied to the linkEndpoint operation, with the
            ' request serialized bare as the body element.
            Dim results() As Object = Me.Invoke("linkEndpoint", New Object() {LinkEndpointRequest})
            ' Index 0 holds the return element, and a response of any other type makes the cast
            ' throw.
            Return CType(results(0),LinkEndpointResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub linkEndpointAsync(ByVal LinkEndpointRequest As LinkEndpointRequest)
            ' Forwards with a Nothing state, exactly as logInAsync does.
            Me.linkEndpointAsync(LinkEndpointRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub linkEndpointAsync(ByVal LinkEndpointRequest As LinkEndpointRequest, ByVal userState As Object)
            ' Lazily caches this operation's own callback delegate, which is separate from the one
            ' used by logIn.
            If (Me.linkEndpointOperationCompleted Is Nothing) Then
                Me.linkEndpointOperationCompleted = AddressOf Me.OnlinkEndpointOperationCompleted
            End If
            ' The reply is delivered to OnlinkEndpointOperationCompleted, which turns it into a
            ' linkEndpointCompleted event.
            Me.InvokeAsync("linkEndpoint", New Object() {LinkEndpointRequest}, Me.linkEndpointOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Mirrors OnlogInOperationCompleted, applied to the linkEndpoint operation.
        ''' </summary>
        Private Sub OnlinkEndpointOperationCompleted(ByVal arg As Object)
            ' The check against the generated backing delegate skips building the arguments when
            ' no handler is subscribed.
            If (Not (Me.linkEndpointCompletedEvent) Is Nothing) Then
                ' The cast always succeeds because the base class hands this callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the results array, any error, the cancellation flag and the
                ' caller's userState.
                RaiseEvent linkEndpointCompleted(Me, New linkEndpointCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("logOut", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function logOut(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal LogOutRequest As LogOutRequest) As <System.Xml.Serialization.XmlElementAttribute("LogOutResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> LogOutResponse
            ' Blocking logOut call, serialized bare in the same way as the other operations.
            Dim results() As Object = Me.Invoke("logOut", New Object() {LogOutRequest})
            ' The cast of element 0 throws if the reply carries an unexpected type.
            Return CType(results(0),LogOutResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub logOutAsync(ByVal LogOutRequest As LogOutRequest)
            ' Starts logOut asynchronously with no user state.
            Me.logOutAsync(LogOutRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub logOutAsync(ByVal LogOutRequest As LogOutRequest, ByVal userState As Object)
            ' The first asynchronous logOut call creates the delegate that points at
            ' OnlogOutOperationCompleted, and later calls reuse it.
            If (Me.logOutOperationCompleted Is Nothing) Then
                Me.logOutOperationCompleted = AddressOf Me.OnlogOutOperationCompleted
            End If
            ' Completion is reported through the cached logOut callback, with userState passed
            ' through unchanged.
            Me.InvokeAsync("logOut", New Object() {LogOutRequest}, Me.logOutOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
