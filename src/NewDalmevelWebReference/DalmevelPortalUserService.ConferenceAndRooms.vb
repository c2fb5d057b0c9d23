' Sends the portal's conference, account, room and settings requests as SOAP calls through the
' SoapHttpClientProtocol base class, and handles the completion of the asynchronous
' getParticipants call. Each operation has a blocking function, which passes one request object to
' Invoke and casts the first returned element to the matching response type. Each also has two
' Async overloads, which pass the same request to InvokeAsync and return at once. On the Async
' path each operation keeps its own completion delegate in a field, built on the first call and
' reused afterwards; the framework calls it back with InvokeCompletedEventArgs when the exchange
' ends. That callback copies the results, error, cancellation flag and caller's userState into the
' operation's own event-args type and raises the matching Completed event only while a handler is
' attached, so callers must subscribe before a call finishes to see its outcome or its error.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace NewDalmevelWebReference
    
    Partial Public Class DalmevelPortalUserService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The framework runs this callback when a getParticipants exchange ends, passing an
        ''' InvokeCompletedEventArgs typed as Object so that it fits the SendOrPostCallback
        ''' signature.
        ''' </summary>
        Private Sub OngetParticipantsOperationCompleted(ByVal arg As Object)
            ' getParticipantsCompletedEvent is the delegate field VB keeps behind the
            ' getParticipantsCompleted event, and it is Nothing while no handler is attached.
            ' RaiseEvent alone would already do nothing in that case, so this test only saves the
            ' cast and the event-args allocation. It also means a fault on a call nobody listens
            ' to is dropped without trace.
            If (Not (Me.getParticipantsCompletedEvent) Is Nothing) Then
                ' The framework passes an InvokeCompletedEventArgs here, so the cast holds for any
                ' call started through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized return values, Error the exception when the call
                ' failed, Cancelled whether CancelAsync stopped it, and UserState the object given
                ' to the Async call, which lets handlers tell overlapping calls apart.
                RaiseEvent getParticipantsCompleted(Me, New getParticipantsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With Literal use and Bare style, the attribute makes leaveConference the SOAPAction and
        ''' sends the request object itself as the single body element, without a wrapping operation
        ''' element. Under Bare style that element is named after the parameter,
        ''' LeaveConferenceRequest, in the namespace on the parameter attribute, so renaming the
        ''' parameter changes the XML on the wire. The reply is read from a LeaveConferenceResponse
        ''' element in the same namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("leaveConference", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function leaveConference(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal LeaveConferenceRequest As LeaveConferenceRequest) As <System.Xml.Serialization.XmlElementAttribute("LeaveConferenceResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> LeaveConferenceResponse
            ' Invoke blocks the calling thread until the reply arrives. A SOAP fault from the
            ' service surfaces here as a SoapException and a transport failure as a WebException,
            ' so nothing is returned in those cases.
            Dim results() As Object = Me.Invoke("leaveConference", New Object() {LeaveConferenceRequest})
            ' Invoke returns the deserialized return value as element 0 of its Object array, and
            ' with no out parameters it is the only element.
            Return CType(results(0),LeaveConferenceResponse)
        End Function
        
        ''' <summary>
        ''' This overload starts the call with no userState, so the completed event carries Nothing
        ''' and handlers cannot tell two such overlapping calls apart.
        ''' </summary>
        Public Overloads Sub leaveConferenceAsync(ByVal LeaveConferenceRequest As LeaveConferenceRequest)
            Me.leaveConferenceAsync(LeaveConferenceRequest, Nothing)
        End Sub
        
        Public Overloads Sub leaveConferenceAsync(ByVal LeaveConferenceRequest As LeaveConferenceRequest, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous leaveConference call and
            ' kept in this field, so later calls reuse one instance instead of allocating a new
            ' delegate each time.
            If (Me.leaveConferenceOperationCompleted Is Nothing) Then
                Me.leaveConferenceOperationCompleted = AddressOf Me.OnleaveConferenceOperationCompleted
            End If
            ' InvokeAsync returns at once. The framework captures the caller's
            ' SynchronizationContext and later posts the callback through it, so in a Windows
            ' Forms or WPF caller the completed event fires on the thread that started the call.
            Me.InvokeAsync("leaveConference", New Object() {LeaveConferenceRequest}, Me.leaveConferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnleaveConferenceOperationCompleted(ByVal arg As Object)
            ' RaiseEvent is reached only while a leaveConferenceCompleted handler is attached;
            ' otherwise the outcome of this call, including any error, is discarded.
            If (Not (Me.leaveConferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent leaveConferenceCompleted(Me, New leaveConferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP shape matches leaveConference: the SOAPAction is muteAudio, a bare
        ''' MuteAudioRequest element travels as the body, and a MuteAudioResponse element comes
        ''' back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("muteAudio", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function muteAudio(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal MuteAudioRequest As MuteAudioRequest) As <System.Xml.Serialization.XmlElementAttribute("MuteAudioResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> MuteAudioResponse
            ' The string must match this method's name exactly, because Invoke looks up the
            ' serialization metadata for the method by that name; a mismatch fails at run time
            ' rather than at compile time.
            Dim results() As Object = Me.Invoke("muteAudio", New Object() {MuteAudioRequest})
            Return CType(results(0),MuteAudioResponse)
        End Function
        
        Public Overloads Sub muteAudioAsync(ByVal MuteAudioRequest As MuteAudioRequest)
            Me.muteAudioAsync(MuteAudioRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' A userState lets handlers match each completion to its request, and the same object can
        ''' be given to CancelAsync to abandon this particular call.
        ''' </summary>
        Public Overloads Sub muteAudioAsync(ByVal MuteAudioRequest As MuteAudioRequest, ByVal userState As Object)
            If (Me.muteAudioOperationCompleted Is Nothing) Then
                Me.muteAudioOperationCompleted = AddressOf Me.OnmuteAudioOperationCompleted
            End If
            ' Passing the same method name as the synchronous muteAudio selects the same
            ' serialization metadata, so both paths put identical XML on the wire.
            Me.InvokeAsync("muteAudio", New Object() {MuteAudioRequest}, Me.muteAudioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once for each finished muteAudio call, including failed and cancelled ones,
        ''' because the framework reports those through the same callback with Error or Cancelled
        ''' set instead of throwing.
        ''' </summary>
        Private Sub OnmuteAudioOperationCompleted(ByVal arg As Object)
            If (Not (Me.muteAudioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent muteAudioCompleted(Me, New muteAudioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("unmuteAudio", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function unmuteAudio(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal UnmuteAudioRequest As UnmuteAudioRequest) As <System.Xml.Serialization.XmlElementAttribute("UnmuteAudioResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> UnmuteAudioResponse
            ' For example, an UnmuteAudioRequest is wrapped as a one-element array, and a
            ' successful reply comes back as a one-element array whose element 0 is the
            ' UnmuteAudioResponse.
            Dim results() As Object = Me.Invoke("unmuteAudio", New Object() {UnmuteAudioRequest})
            ' CType here is a reference cast: an element of another type would raise
            ' InvalidCastException, while a Nothing element passes through as Nothing.
            Return CType(results(0),UnmuteAudioResponse)
        End Function
        
        Public Overloads Sub unmuteAudioAsync(ByVal UnmuteAudioRequest As UnmuteAudioRequest)
            Me.unmuteAudioAsync(UnmuteAudioRequest, Nothing)
        End Sub
        
        Public Overloads Sub unmuteAudioAsync(ByVal UnmuteAudioRequest As UnmuteAudioRequest, ByVal userState As Object)
            ' Trace: the first unmuteAudioAsync(req, 1) finds this field Nothing, stores the
            ' delegate and starts its call. A second unmuteAudioAsync(req2, 2) skips the
            ' assignment and starts its own call with the same delegate. Each completion later
            ' raises unmuteAudioCompleted once, carrying UserState 1 and 2 respectively.
            If (Me.unmuteAudioOperationCompleted Is Nothing) Then
                Me.unmuteAudioOperationCompleted = AddressOf Me.OnunmuteAudioOperationCompleted
            End If
            Me.InvokeAsync("unmuteAudio", New Object() {UnmuteAudioRequest}, Me.unmuteAudioOperationCompleted, userState)
        End Sub
        
        Private Sub OnunmuteAudioOperationCompleted(ByVal arg As Object)
            ' The field is tested when the reply arrives, not when the call starts, so a handler
            ' added while the call was in flight still receives the event.
            If (Not (Me.unmuteAudioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent unmuteAudioCompleted(Me, New unmuteAudioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SOAPAction startVideo; the request and response elements carry the same portal user
        ''' namespace as every other operation in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("startVideo", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function startVideo(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal StartVideoRequest As StartVideoRequest) As <System.Xml.Serialization.XmlElementAttribute("StartVideoResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> StartVideoResponse
            ' Invoke uses the Url, Credentials and Timeout set on this proxy instance at the
            ' moment of the call. Changing them affects later calls of every operation, not just
            ' this one.
            Dim results() As Object = Me.Invoke("startVideo", New Object() {StartVideoRequest})
            Return CType(results(0),StartVideoResponse)
        End Function
        
        Public Overloads Sub startVideoAsync(ByVal StartVideoRequest As StartVideoRequest)
            Me.startVideoAsync(StartVideoRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each operation has its own delegate field and its own completion method, so a startVideo
        ''' completion never raises another operation's event even when several run on the same
        ''' proxy.
        ''' </summary>
        Public Overloads Sub startVideoAsync(ByVal StartVideoRequest As StartVideoRequest, ByVal userState As Object)
            If (Me.startVideoOperationCompleted Is Nothing) Then
                Me.startVideoOperationCompleted = AddressOf Me.OnstartVideoOperationCompleted
            End If
            Me.InvokeAsync("startVideo", New Object() {StartVideoRequest}, Me.startVideoOperationCompleted, userState)
        End Sub
        
        Private Sub OnstartVideoOperationCompleted(ByVal arg As Object)
            If (Not (Me.startVideoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors from an asynchronous call are not thrown on this path; a handler must
                ' inspect the Error value carried in the event args before using the result.
                RaiseEvent startVideoCompleted(Me, New startVideoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("stopVideo", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function stopVideo(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal StopVideoRequest As StopVideoRequest) As <System.Xml.Serialization.XmlElementAttribute("StopVideoResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> StopVideoResponse
            ' If the proxy's Timeout elapses before the reply arrives, Invoke throws a
            ' WebException instead of returning.
            Dim results() As Object = Me.Invoke("stopVideo", New Object() {StopVideoRequest})
            Return CType(results(0),StopVideoResponse)
        End Function
        
        Public Overloads Sub stopVideoAsync(ByVal StopVideoRequest As StopVideoRequest)
            ' Forwards to the two-argument overload with Nothing as the state, so both overloads
            ' share one code path.
            Me.stopVideoAsync(StopVideoRequest, Nothing)
        End Sub
        
        Public Overloads Sub stopVideoAsync(ByVal StopVideoRequest As StopVideoRequest, ByVal userState As Object)
            If (Me.stopVideoOperationCompleted Is Nothing) Then
                Me.stopVideoOperationCompleted = AddressOf Me.OnstopVideoOperationCompleted
            End If
            ' Cancelling this call through CancelAsync with the same userState still runs
            ' OnstopVideoOperationCompleted, with Cancelled set to True.
            Me.InvokeAsync("stopVideo", New Object() {StopVideoRequest}, Me.stopVideoOperationCompleted, userState)
        End Sub
        
        Private Sub OnstopVideoOperationCompleted(ByVal arg As Object)
            If (Not (Me.stopVideoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent stopVideoCompleted(Me, New stopVideoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("myAccount", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function myAccount(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal MyAccountRequest As MyAccountRequest) As <System.Xml.Serialization.XmlElementAttribute("MyAccountResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> MyAccountResponse
            ' The envelope version follows this proxy's SoapVersion property, which every
            ' operation on the instance shares.
            Dim results() As Object = Me.Invoke("myAccount", New Object() {MyAccountRequest})
            Return CType(results(0),MyAccountResponse)
        End Function
        
        Public Overloads Sub myAccountAsync(ByVal MyAccountRequest As MyAccountRequest)
            Me.myAccountAsync(MyAccountRequest, Nothing)
        End Sub
        
        Public Overloads Sub myAccountAsync(ByVal MyAccountRequest As MyAccountRequest, ByVal userState As Object)
            ' The framework expects a distinct userState for each call still outstanding, so
            ' reusing one non-null state object for two overlapping myAccount calls is rejected.
            If (Me.myAccountOperationCompleted Is Nothing) Then
                Me.myAccountOperationCompleted = AddressOf Me.OnmyAccountOperationCompleted
            End If
            Me.InvokeAsync("myAccount", New Object() {MyAccountRequest}, Me.myAccountOperationCompleted, userState)
        End Sub
        
        Private Sub OnmyAccountOperationCompleted(ByVal arg As Object)
            ' The check and the RaiseEvent run on the posted context, so a handler removed before
            ' this point is not called.
            If (Not (Me.myAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent myAccountCompleted(Me, New myAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SOAPAction createRoomURL; because the style is Bare, the CreateRoomURLRequest element is
        ''' the whole SOAP body and the response is expected as a CreateRoomURLResponse element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("createRoomURL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createRoomURL(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CreateRoomURLRequest As CreateRoomURLRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateRoomURLResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CreateRoomURLResponse
            ' The request object is serialized by XmlSerializer according to the attributes on its
            ' own type, so only its public serializable members reach the service.
            Dim results() As Object = Me.Invoke("createRoomURL", New Object() {CreateRoomURLRequest})
            Return CType(results(0),CreateRoomURLResponse)
        End Function
        
        Public Overloads Sub createRoomURLAsync(ByVal CreateRoomURLRequest As CreateRoomURLRequest)
            Me.createRoomURLAsync(CreateRoomURLRequest, Nothing)
        End Sub
        
        Public Overloads Sub createRoomURLAsync(ByVal CreateRoomURLRequest As CreateRoomURLRequest, ByVal userState As Object)
            ' A fresh proxy instance starts with this field Nothing, so the delegate is created
            ' per instance and never shared across proxies.
            If (Me.createRoomURLOperationCompleted Is Nothing) Then
                Me.createRoomURLOperationCompleted = AddressOf Me.OncreateRoomURLOperationCompleted
            End If
            Me.InvokeAsync("createRoomURL", New Object() {CreateRoomURLRequest}, Me.createRoomURLOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateRoomURLOperationCompleted(ByVal arg As Object)
            ' createRoomURLCompletedEvent holds every attached handler as one multicast delegate,
            ' and RaiseEvent calls them in the order they were added.
            If (Not (Me.createRoomURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent createRoomURLCompleted(Me, New createRoomURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("removeRoomURL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function removeRoomURL(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal RemoveRoomURLRequest As RemoveRoomURLRequest) As <System.Xml.Serialization.XmlElementAttribute("RemoveRoomURLResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> RemoveRoomURLResponse
            ' An exception thrown by Invoke propagates unchanged to the caller of removeRoomURL,
            ' since nothing here catches it.
            Dim results() As Object = Me.Invoke("removeRoomURL", New Object() {RemoveRoomURLRequest})
            Return CType(results(0),RemoveRoomURLResponse)
        End Function
        
        Public Overloads Sub removeRoomURLAsync(ByVal RemoveRoomURLRequest As RemoveRoomURLRequest)
            Me.removeRoomURLAsync(RemoveRoomURLRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns before any network traffic completes, so the caller must not assume the room URL
        ''' has been removed until removeRoomURLCompleted reports success.
        ''' </summary>
        Public Overloads Sub removeRoomURLAsync(ByVal RemoveRoomURLRequest As RemoveRoomURLRequest, ByVal userState As Object)
            If (Me.removeRoomURLOperationCompleted Is Nothing) Then
                Me.removeRoomURLOperationCompleted = AddressOf Me.OnremoveRoomURLOperationCompleted
            End If
            Me.InvokeAsync("removeRoomURL", New Object() {RemoveRoomURLRequest}, Me.removeRoomURLOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveRoomURLOperationCompleted(ByVal arg As Object)
            ' A handler that throws here raises the exception on the posted context rather than in
            ' the code that started the call.
            If (Not (Me.removeRoomURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent removeRoomURLCompleted(Me, New removeRoomURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("createRoomPIN", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createRoomPIN(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CreateRoomPINRequest As CreateRoomPINRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateRoomPINResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CreateRoomPINResponse
            ' The synchronous path needs no completion field or event, so createRoomPIN works even
            ' when no createRoomPINCompleted handler is ever attached.
            Dim results() As Object = Me.Invoke("createRoomPIN", New Object() {CreateRoomPINRequest})
            Return CType(results(0),CreateRoomPINResponse)
        End Function
        
        Public Overloads Sub createRoomPINAsync(ByVal CreateRoomPINRequest As CreateRoomPINRequest)
            Me.createRoomPINAsync(CreateRoomPINRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The state object is passed through untouched and comes back as UserState, so callers may
        ''' carry any value, such as the request itself, to use in the handler.
        ''' </summary>
        Public Overloads Sub createRoomPINAsync(ByVal CreateRoomPINRequest As CreateRoomPINRequest, ByVal userState As Object)
            If (Me.createRoomPINOperationCompleted Is Nothing) Then
                Me.createRoomPINOperationCompleted = AddressOf Me.OncreateRoomPINOperationCompleted
            End If
            Me.InvokeAsync("createRoomPIN", New Object() {CreateRoomPINRequest}, Me.createRoomPINOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateRoomPINOperationCompleted(ByVal arg As Object)
            If (Not (Me.createRoomPINCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new event args get the raw Results array; the response object, when present,
                ' sits at index 0 as in the synchronous createRoomPIN.
                RaiseEvent createRoomPINCompleted(Me, New createRoomPINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("removeRoomPIN", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function removeRoomPIN(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal RemoveRoomPINRequest As RemoveRoomPINRequest) As <System.Xml.Serialization.XmlElementAttribute("RemoveRoomPINResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> RemoveRoomPINResponse
            ' Both the Bare request element RemoveRoomPINRequest and the response element
            ' RemoveRoomPINResponse must match what the service declares, or deserialization
            ' yields an error rather than a response.
            Dim results() As Object = Me.Invoke("removeRoomPIN", New Object() {RemoveRoomPINRequest})
            Return CType(results(0),RemoveRoomPINResponse)
        End Function
        
        Public Overloads Sub removeRoomPINAsync(ByVal RemoveRoomPINRequest As RemoveRoomPINRequest)
            Me.removeRoomPINAsync(RemoveRoomPINRequest, Nothing)
        End Sub
        
        Public Overloads Sub removeRoomPINAsync(ByVal RemoveRoomPINRequest As RemoveRoomPINRequest, ByVal userState As Object)
            ' The test-and-assign is a plain check with no lock, so its only effect is to avoid
            ' building a new delegate on later calls.
            If (Me.removeRoomPINOperationCompleted Is Nothing) Then
                Me.removeRoomPINOperationCompleted = AddressOf Me.OnremoveRoomPINOperationCompleted
            End If
            Me.InvokeAsync("removeRoomPIN", New Object() {RemoveRoomPINRequest}, Me.removeRoomPINOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveRoomPINOperationCompleted(ByVal arg As Object)
            If (Not (Me.removeRoomPINCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent removeRoomPINCompleted(Me, New removeRoomPINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SOAPAction createRoom; the request and response elements follow the same Bare, Literal
        ''' layout as the other operations in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("createRoom", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createRoom(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CreateRoomRequest As CreateRoomRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateRoomResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CreateRoomResponse
            ' The request argument goes into the array as given; a Nothing request is serialized
            ' as an absent body element rather than caught here.
            Dim results() As Object = Me.Invoke("createRoom", New Object() {CreateRoomRequest})
            Return CType(results(0),CreateRoomResponse)
        End Function
        
        Public Overloads Sub createRoomAsync(ByVal CreateRoomRequest As CreateRoomRequest)
            Me.createRoomAsync(CreateRoomRequest, Nothing)
        End Sub
        
        Public Overloads Sub createRoomAsync(ByVal CreateRoomRequest As CreateRoomRequest, ByVal userState As Object)
            ' The field is assigned once and never cleared, so the delegate lives as long as the
            ' proxy instance.
            If (Me.createRoomOperationCompleted Is Nothing) Then
                Me.createRoomOperationCompleted = AddressOf Me.OncreateRoomOperationCompleted
            End If
            Me.InvokeAsync("createRoom", New Object() {CreateRoomRequest}, Me.createRoomOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateRoomOperationCompleted(ByVal arg As Object)
            If (Not (Me.createRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' createRoomCompleted handlers receive this proxy as sender, which lets one
                ' handler serve several proxy instances.
                RaiseEvent createRoomCompleted(Me, New createRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("deleteRoom", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function deleteRoom(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal DeleteRoomRequest As DeleteRoomRequest) As <System.Xml.Serialization.XmlElementAttribute("DeleteRoomResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> DeleteRoomResponse
            ' As with the other synchronous calls, deleteRoom holds the calling thread for the
            ' full round trip, so calling it on a UI thread freezes the interface until the reply
            ' or timeout.
            Dim results() As Object = Me.Invoke("deleteRoom", New Object() {DeleteRoomRequest})
            Return CType(results(0),DeleteRoomResponse)
        End Function
        
        Public Overloads Sub deleteRoomAsync(ByVal DeleteRoomRequest As DeleteRoomRequest)
            Me.deleteRoomAsync(DeleteRoomRequest, Nothing)
        End Sub
        
        Public Overloads Sub deleteRoomAsync(ByVal DeleteRoomRequest As DeleteRoomRequest, ByVal userState As Object)
            If (Me.deleteRoomOperationCompleted Is Nothing) Then
                Me.deleteRoomOperationCompleted = AddressOf Me.OndeleteRoomOperationCompleted
            End If
            ' Overlapping deleteRoom calls each raise their own deleteRoomCompleted, in the order
            ' the replies arrive, not the order of the calls.
            Me.InvokeAsync("deleteRoom", New Object() {DeleteRoomRequest}, Me.deleteRoomOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteRoomOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteRoomCompleted(Me, New deleteRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SOAPAction updatePassword, with an UpdatePasswordRequest element as the Bare body and an
        ''' UpdatePasswordResponse element expected back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("updatePassword", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function updatePassword(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal UpdatePasswordRequest As UpdatePasswordRequest) As <System.Xml.Serialization.XmlElementAttribute("UpdatePasswordResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> UpdatePasswordResponse
            ' The request travels over whatever scheme the proxy's Url uses, and this method adds
            ' no handling of its own around the exchange.
            Dim results() As Object = Me.Invoke("updatePassword", New Object() {UpdatePasswordRequest})
            Return CType(results(0),UpdatePasswordResponse)
        End Function
        
        Public Overloads Sub updatePasswordAsync(ByVal UpdatePasswordRequest As UpdatePasswordRequest)
            Me.updatePasswordAsync(UpdatePasswordRequest, Nothing)
        End Sub
        
        Public Overloads Sub updatePasswordAsync(ByVal UpdatePasswordRequest As UpdatePasswordRequest, ByVal userState As Object)
            ' The delegate points at OnupdatePasswordOperationCompleted on this instance, so the
            ' callback always reaches the proxy that started the call.
            If (Me.updatePasswordOperationCompleted Is Nothing) Then
                Me.updatePasswordOperationCompleted = AddressOf Me.OnupdatePasswordOperationCompleted
            End If
            Me.InvokeAsync("updatePassword", New Object() {UpdatePasswordRequest}, Me.updatePasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdatePasswordOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, an updatePassword failure reported in Error goes
            ' unnoticed by the caller.
            If (Not (Me.updatePasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updatePasswordCompleted(Me, New updatePasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SOAPAction updateLanguage; like every operation here, it maps one request type to one
        ''' response type through the portal user namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("updateLanguage", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function updateLanguage(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal UpdateLanguageRequest As UpdateLanguageRequest) As <System.Xml.Serialization.XmlElementAttribute("UpdateLanguageResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> UpdateLanguageResponse
            Dim results() As Object = Me.Invoke("updateLanguage", New Object() {UpdateLanguageRequest})
            Return CType(results(0),UpdateLanguageResponse)
        End Function
        
        Public Overloads Sub updateLanguageAsync(ByVal UpdateLanguageRequest As UpdateLanguageRequest)
            Me.updateLanguageAsync(UpdateLanguageRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing a userState makes it possible to cancel this call alone with CancelAsync while
        ''' other updateLanguage calls continue.
        ''' </summary>
        Public Overloads Sub updateLanguageAsync(ByVal UpdateLanguageRequest As UpdateLanguageRequest, ByVal userState As Object)
            If (Me.updateLanguageOperationCompleted Is Nothing) Then
                Me.updateLanguageOperationCompleted = AddressOf Me.OnupdateLanguageOperationCompleted
            End If
            Me.InvokeAsync("updateLanguage", New Object() {UpdateLanguageRequest}, Me.updateLanguageOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateLanguageOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateLanguageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry the Cancelled flag, so handlers can tell an abandoned
                ' updateLanguage call from one that failed with an Error.
                RaiseEvent updateLanguageCompleted(Me, New updateLanguageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
