' Client proxy methods for the portal user service's room, member-mode, recording, version and
' webcast operations, each sent as a document-literal SOAP call with a bare request element in the
' v1_1 user namespace. Every operation has the same shape: a blocking function hands its request
' to Invoke and casts the first result. A one-argument Async overload forwards Nothing as state,
' and the two-argument overload lazily caches a completion delegate in a per-operation field and
' starts InvokeAsync. A private handler turns the untyped callback argument into typed event args
' and raises the matching Completed event. The operation name strings must stay equal to the
' method names, because the base class finds each call's SOAP metadata by that name.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace NewDalmevelWebReference
    
    Partial Public Class DalmevelPortalUserService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("lockRoom", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function lockRoom(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal LockRoomRequest As LockRoomRequest) As <System.Xml.Serialization.XmlElementAttribute("LockRoomResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> LockRoomResponse
            ' Invoke writes the request object as the whole SOAP body and blocks until the reply
            ' is read. It looks up this method's attributes by the string passed here, so renaming
            ' lockRoom without changing the string makes the call fail at run time. With the Bare
            ' style the parameter name, LockRoomRequest, becomes the body element name, so
            ' renaming the parameter changes what is sent. A SOAP fault comes back as a
            ' SoapException and a transport failure as a WebException, not as a return value.
            Dim results() As Object = Me.Invoke("lockRoom", New Object() {LockRoomRequest})
            ' With no ByRef parameters, the return value is the only entry Invoke returns, at
            ' index 0. CType of a Nothing entry yields Nothing rather than throwing, so callers
            ' may receive Nothing.
            Return CType(results(0),LockRoomResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub lockRoomAsync(ByVal LockRoomRequest As LockRoomRequest)
            ' With Nothing as state, the completed event reports Nothing in UserState, so a
            ' handler cannot tell overlapping anonymous lockRoom calls apart.
            Me.lockRoomAsync(LockRoomRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub lockRoomAsync(ByVal LockRoomRequest As LockRoomRequest, ByVal userState As Object)
            ' The delegate is built once on first use and reused for every later asynchronous
            ' lockRoom call on this proxy instance. If two threads reach this check together, each
            ' may store its own delegate and the last write wins; both point at the same handler,
            ' so the result does not change.
            If (Me.lockRoomOperationCompleted Is Nothing) Then
                Me.lockRoomOperationCompleted = AddressOf Me.OnlockRoomOperationCompleted
            End If
            ' InvokeAsync returns at once and later calls the cached delegate with an
            ' InvokeCompletedEventArgs. The callback is posted through the synchronization context
            ' current at this call, so when started on a UI thread the event is raised back on
            ' that thread. userState is carried unchanged to the event and is the key that
            ' CancelAsync uses to find this call.
            Me.InvokeAsync("lockRoom", New Object() {LockRoomRequest}, Me.lockRoomOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped callback from InvokeAsync to the typed lockRoomCompleted event. arg
        ''' is cast to InvokeCompletedEventArgs, the type InvokeAsync hands to its callback.
        ''' </summary>
        Private Sub OnlockRoomOperationCompleted(ByVal arg As Object)
            ' lockRoomCompletedEvent is the hidden backing field Visual Basic creates for the
            ' lockRoomCompleted event. It is Nothing while no handler is attached, and then the
            ' outcome, including any error, is dropped without building event args.
            If (Not (Me.lockRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array goes to the event args, which read the response from it.
                ' Error and Cancelled describe a failed or cancelled call, and UserState is the
                ' object given to lockRoomAsync.
                RaiseEvent lockRoomCompleted(Me, New lockRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("unlockRoom", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function unlockRoom(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal UnlockRoomRequest As UnlockRoomRequest) As <System.Xml.Serialization.XmlElementAttribute("UnlockRoomResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> UnlockRoomResponse
            ' This follows the same path as lockRoom, but here both the SOAP action and the name
            ' Invoke resolves are unlockRoom, and the body element is UnlockRoomRequest in the
            ' v1_1 user namespace.
            Dim results() As Object = Me.Invoke("unlockRoom", New Object() {UnlockRoomRequest})
            ' The reply element's name and namespace come from the XmlElementAttribute on the
            ' return type. The deserializer maps that element to index 0.
            Return CType(results(0),UnlockRoomResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub unlockRoomAsync(ByVal UnlockRoomRequest As UnlockRoomRequest)
            ' Forwarding Nothing keeps a single real implementation in the two-argument overload,
            ' so any change to the asynchronous path is made there.
            Me.unlockRoomAsync(UnlockRoomRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub unlockRoomAsync(ByVal UnlockRoomRequest As UnlockRoomRequest, ByVal userState As Object)
            ' The field is filled on first use rather than in a constructor, so it stays Nothing
            ' until the first asynchronous unlock.
            If (Me.unlockRoomOperationCompleted Is Nothing) Then
                Me.unlockRoomOperationCompleted = AddressOf Me.OnunlockRoomOperationCompleted
            End If
            Me.InvokeAsync("unlockRoom", New Object() {UnlockRoomRequest}, Me.unlockRoomOperationCompleted, userState)
        End Sub
        
        Private Sub OnunlockRoomOperationCompleted(ByVal arg As Object)
            ' An asynchronous unlock that fails is reported only through this event, so without a
            ' subscriber to unlockRoomCompleted the failure goes unnoticed.
            If (Not (Me.unlockRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on the context captured by unlockRoomAsync, so a handler
                ' that throws does so on that thread, not inside the proxy.
                RaiseEvent unlockRoomCompleted(Me, New unlockRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("setMemberMode", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function setMemberMode(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal SetMemberModeRequest As SetMemberModeRequest) As <System.Xml.Serialization.XmlElementAttribute("SetMemberModeResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> SetMemberModeResponse
            ' The calling thread waits for the full round trip, which is bounded by the proxy's
            ' Timeout setting; on expiry the call throws instead of returning.
            Dim results() As Object = Me.Invoke("setMemberMode", New Object() {SetMemberModeRequest})
            ' The cast succeeds only because the deserializer builds the type named on the return
            ' value. Changing that return type without updating this cast breaks the call.
            Return CType(results(0),SetMemberModeResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub setMemberModeAsync(ByVal SetMemberModeRequest As SetMemberModeRequest)
            ' State defaults to Nothing here, as in every one-argument Async overload in this
            ' class.
            Me.setMemberModeAsync(SetMemberModeRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setMemberModeAsync(ByVal SetMemberModeRequest As SetMemberModeRequest, ByVal userState As Object)
            If (Me.setMemberModeOperationCompleted Is Nothing) Then
                Me.setMemberModeOperationCompleted = AddressOf Me.OnsetMemberModeOperationCompleted
            End If
            ' Overlapping asynchronous setMemberMode calls all go through the one cached delegate.
            ' They are told apart only by the userState carried into the event args.
            Me.InvokeAsync("setMemberMode", New Object() {SetMemberModeRequest}, Me.setMemberModeOperationCompleted, userState)
        End Sub
        
        Private Sub OnsetMemberModeOperationCompleted(ByVal arg As Object)
            If (Not (Me.setMemberModeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' setMemberModeCompletedEventArgs gets the whole Results array, so the response
                ' sits at index 0, just as in the synchronous path.
                RaiseEvent setMemberModeCompleted(Me, New setMemberModeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRecordingProfiles", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRecordingProfiles(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetRecordingProfilesRequest As GetRecordingProfilesRequest) As <System.Xml.Serialization.XmlElementAttribute("GetRecordingProfilesResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetRecordingProfilesResponse
            ' XmlSerializer writes the request, so only the public read/write members of
            ' GetRecordingProfilesRequest reach the server.
            Dim results() As Object = Me.Invoke("getRecordingProfiles", New Object() {GetRecordingProfilesRequest})
            ' A successful reply with no response element gives Nothing here, not an empty
            ' response object.
            Return CType(results(0),GetRecordingProfilesResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getRecordingProfilesAsync(ByVal GetRecordingProfilesRequest As GetRecordingProfilesRequest)
            Me.getRecordingProfilesAsync(GetRecordingProfilesRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getRecordingProfilesAsync(ByVal GetRecordingProfilesRequest As GetRecordingProfilesRequest, ByVal userState As Object)
            ' The null check makes delegate creation a one-time cost per proxy instance for this
            ' operation.
            If (Me.getRecordingProfilesOperationCompleted Is Nothing) Then
                Me.getRecordingProfilesOperationCompleted = AddressOf Me.OngetRecordingProfilesOperationCompleted
            End If
            ' The string here must match the one in getRecordingProfiles. Both Invoke and
            ' InvokeAsync resolve the operation's SOAP metadata from the method of that name.
            Me.InvokeAsync("getRecordingProfiles", New Object() {GetRecordingProfilesRequest}, Me.getRecordingProfilesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRecordingProfilesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getRecordingProfilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler must check Error and Cancelled before using the result, because the
                ' event is raised for failures and cancellations as well.
                RaiseEvent getRecordingProfilesCompleted(Me, New getRecordingProfilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("startRecording", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function startRecording(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal StartRecordingRequest As StartRecordingRequest) As <System.Xml.Serialization.XmlElementAttribute("StartRecordingResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> StartRecordingResponse
            ' The call blocks until the server answers startRecording. On a UI thread,
            ' startRecordingAsync keeps the interface responsive instead.
            Dim results() As Object = Me.Invoke("startRecording", New Object() {StartRecordingRequest})
            Return CType(results(0),StartRecordingResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub startRecordingAsync(ByVal StartRecordingRequest As StartRecordingRequest)
            Me.startRecordingAsync(StartRecordingRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub startRecordingAsync(ByVal StartRecordingRequest As StartRecordingRequest, ByVal userState As Object)
            ' startRecordingOperationCompleted is shared by every asynchronous startRecording call
            ' made through this proxy instance.
            If (Me.startRecordingOperationCompleted Is Nothing) Then
                Me.startRecordingOperationCompleted = AddressOf Me.OnstartRecordingOperationCompleted
            End If
            ' The request array has exactly one element because the Bare style maps one parameter
            ' to the whole SOAP body.
            Me.InvokeAsync("startRecording", New Object() {StartRecordingRequest}, Me.startRecordingOperationCompleted, userState)
        End Sub
        
        Private Sub OnstartRecordingOperationCompleted(ByVal arg As Object)
            ' Without a handler on startRecordingCompleted, the outcome of the asynchronous call
            ' is discarded.
            If (Not (Me.startRecordingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent startRecordingCompleted(Me, New startRecordingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getPortalVersion", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getPortalVersion(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetPortalVersionRequest As GetPortalVersionRequest) As <System.Xml.Serialization.XmlElementAttribute("GetPortalVersionResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetPortalVersionResponse
            ' The version query is a normal SOAP call with its own GetPortalVersionRequest body,
            ' so it is subject to the same Timeout and fault handling as the other operations.
            Dim results() As Object = Me.Invoke("getPortalVersion", New Object() {GetPortalVersionRequest})
            ' The response type is GetPortalVersionResponse. Any version fields are read from that
            ' object by the caller, not by this method.
            Return CType(results(0),GetPortalVersionResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getPortalVersionAsync(ByVal GetPortalVersionRequest As GetPortalVersionRequest)
            Me.getPortalVersionAsync(GetPortalVersionRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getPortalVersionAsync(ByVal GetPortalVersionRequest As GetPortalVersionRequest, ByVal userState As Object)
            If (Me.getPortalVersionOperationCompleted Is Nothing) Then
                Me.getPortalVersionOperationCompleted = AddressOf Me.OngetPortalVersionOperationCompleted
            End If
            ' As in the other Async overloads, this returns before any network work completes. The
            ' result arrives only through getPortalVersionCompleted.
            Me.InvokeAsync("getPortalVersion", New Object() {GetPortalVersionRequest}, Me.getPortalVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPortalVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPortalVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The same InvokeCompletedEventArgs fields are passed on unchanged, so UserState
                ' matches the object given to getPortalVersionAsync.
                RaiseEvent getPortalVersionCompleted(Me, New getPortalVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("pauseRecording", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function pauseRecording(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal PauseRecordingRequest As PauseRecordingRequest) As <System.Xml.Serialization.XmlElementAttribute("PauseRecordingResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> PauseRecordingResponse
            ' pauseRecording is sent under its own SOAP action. The server sees it as separate
            ' from startRecording and stopRecording calls made through this proxy.
            Dim results() As Object = Me.Invoke("pauseRecording", New Object() {PauseRecordingRequest})
            Return CType(results(0),PauseRecordingResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pauseRecordingAsync(ByVal PauseRecordingRequest As PauseRecordingRequest)
            Me.pauseRecordingAsync(PauseRecordingRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pauseRecordingAsync(ByVal PauseRecordingRequest As PauseRecordingRequest, ByVal userState As Object)
            ' The delegate is created lazily, as in startRecordingAsync, but it is stored in its
            ' own field, so pause completions never reach the start handler.
            If (Me.pauseRecordingOperationCompleted Is Nothing) Then
                Me.pauseRecordingOperationCompleted = AddressOf Me.OnpauseRecordingOperationCompleted
            End If
            Me.InvokeAsync("pauseRecording", New Object() {PauseRecordingRequest}, Me.pauseRecordingOperationCompleted, userState)
        End Sub
        
        Private Sub OnpauseRecordingOperationCompleted(ByVal arg As Object)
            If (Not (Me.pauseRecordingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' pauseRecordingCompletedEventArgs wraps the same four values as the other
                ' operations' event args. Only the response type it exposes differs.
                RaiseEvent pauseRecordingCompleted(Me, New pauseRecordingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("resumeRecording", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function resumeRecording(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal ResumeRecordingRequest As ResumeRecordingRequest) As <System.Xml.Serialization.XmlElementAttribute("ResumeRecordingResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> ResumeRecordingResponse
            ' resumeRecording uses the ResumeRecordingRequest element name, taken from the
            ' parameter name under the Bare style.
            Dim results() As Object = Me.Invoke("resumeRecording", New Object() {ResumeRecordingRequest})
            Return CType(results(0),ResumeRecordingResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub resumeRecordingAsync(ByVal ResumeRecordingRequest As ResumeRecordingRequest)
            Me.resumeRecordingAsync(ResumeRecordingRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub resumeRecordingAsync(ByVal ResumeRecordingRequest As ResumeRecordingRequest, ByVal userState As Object)
            ' resumeRecordingOperationCompleted is filled only on the first asynchronous resume.
            If (Me.resumeRecordingOperationCompleted Is Nothing) Then
                Me.resumeRecordingOperationCompleted = AddressOf Me.OnresumeRecordingOperationCompleted
            End If
            Me.InvokeAsync("resumeRecording", New Object() {ResumeRecordingRequest}, Me.resumeRecordingOperationCompleted, userState)
        End Sub
        
        Private Sub OnresumeRecordingOperationCompleted(ByVal arg As Object)
            ' The check avoids building event args when nothing listens to
            ' resumeRecordingCompleted.
            If (Not (Me.resumeRecordingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent resumeRecordingCompleted(Me, New resumeRecordingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("stopRecording", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function stopRecording(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal StopRecordingRequest As StopRecordingRequest) As <System.Xml.Serialization.XmlElementAttribute("StopRecordingResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> StopRecordingResponse
            ' stopRecording blocks the caller until the reply or a fault arrives; a SOAP fault is
            ' thrown as a SoapException.
            Dim results() As Object = Me.Invoke("stopRecording", New Object() {StopRecordingRequest})
            Return CType(results(0),StopRecordingResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub stopRecordingAsync(ByVal StopRecordingRequest As StopRecordingRequest)
            Me.stopRecordingAsync(StopRecordingRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub stopRecordingAsync(ByVal StopRecordingRequest As StopRecordingRequest, ByVal userState As Object)
            ' Overlapping asynchronous stops share this cached delegate; their userState values
            ' tell their completions apart.
            If (Me.stopRecordingOperationCompleted Is Nothing) Then
                Me.stopRecordingOperationCompleted = AddressOf Me.OnstopRecordingOperationCompleted
            End If
            Me.InvokeAsync("stopRecording", New Object() {StopRecordingRequest}, Me.stopRecordingOperationCompleted, userState)
        End Sub
        
        Private Sub OnstopRecordingOperationCompleted(ByVal arg As Object)
            If (Not (Me.stopRecordingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed on; the stopRecordingCompletedEventArgs type
                ' reads StopRecordingResponse from index 0.
                RaiseEvent stopRecordingCompleted(Me, New stopRecordingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("createWebcastURL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createWebcastURL(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CreateWebcastURLRequest As CreateWebcastURLRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateWebcastURLResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CreateWebcastURLResponse
            ' createWebcastURL returns a CreateWebcastURLResponse, and the caller reads any
            ' created URL from that object.
            Dim results() As Object = Me.Invoke("createWebcastURL", New Object() {CreateWebcastURLRequest})
            Return CType(results(0),CreateWebcastURLResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub createWebcastURLAsync(ByVal CreateWebcastURLRequest As CreateWebcastURLRequest)
            Me.createWebcastURLAsync(CreateWebcastURLRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub createWebcastURLAsync(ByVal CreateWebcastURLRequest As CreateWebcastURLRequest, ByVal userState As Object)
            ' This is the same lazy initialization as the other operations, using a field reserved
            ' for createWebcastURL completions.
            If (Me.createWebcastURLOperationCompleted Is Nothing) Then
                Me.createWebcastURLOperationCompleted = AddressOf Me.OncreateWebcastURLOperationCompleted
            End If
            Me.InvokeAsync("createWebcastURL", New Object() {CreateWebcastURLRequest}, Me.createWebcastURLOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateWebcastURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.createWebcastURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState lets a caller match this completion to the createWebcastURLAsync call
                ' that started it.
                RaiseEvent createWebcastURLCompleted(Me, New createWebcastURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("createWebcastPIN", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createWebcastPIN(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CreateWebcastPINRequest As CreateWebcastPINRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateWebcastPINResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CreateWebcastPINResponse
            ' createWebcastPIN is a separate operation from createWebcastURL, with its own request
            ' and response element names in the same namespace.
            Dim results() As Object = Me.Invoke("createWebcastPIN", New Object() {CreateWebcastPINRequest})
            Return CType(results(0),CreateWebcastPINResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub createWebcastPINAsync(ByVal CreateWebcastPINRequest As CreateWebcastPINRequest)
            Me.createWebcastPINAsync(CreateWebcastPINRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub createWebcastPINAsync(ByVal CreateWebcastPINRequest As CreateWebcastPINRequest, ByVal userState As Object)
            ' The delegate for PIN creation is cached apart from the URL creation delegate, so the
            ' two events stay distinct.
            If (Me.createWebcastPINOperationCompleted Is Nothing) Then
                Me.createWebcastPINOperationCompleted = AddressOf Me.OncreateWebcastPINOperationCompleted
            End If
            Me.InvokeAsync("createWebcastPIN", New Object() {CreateWebcastPINRequest}, Me.createWebcastPINOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateWebcastPINOperationCompleted(ByVal arg As Object)
            If (Not (Me.createWebcastPINCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set here when the call failed, and handlers of
                ' createWebcastPINCompleted should test it first.
                RaiseEvent createWebcastPINCompleted(Me, New createWebcastPINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("removeWebcastURL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function removeWebcastURL(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal RemoveWebcastURLRequest As RemoveWebcastURLRequest) As <System.Xml.Serialization.XmlElementAttribute("RemoveWebcastURLResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> RemoveWebcastURLResponse
            ' removeWebcastURL sends RemoveWebcastURLRequest as the whole SOAP body and waits for
            ' RemoveWebcastURLResponse.
            Dim results() As Object = Me.Invoke("removeWebcastURL", New Object() {RemoveWebcastURLRequest})
            Return CType(results(0),RemoveWebcastURLResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub removeWebcastURLAsync(ByVal RemoveWebcastURLRequest As RemoveWebcastURLRequest)
            Me.removeWebcastURLAsync(RemoveWebcastURLRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub removeWebcastURLAsync(ByVal RemoveWebcastURLRequest As RemoveWebcastURLRequest, ByVal userState As Object)
            ' removeWebcastURLOperationCompleted is filled on first use and then kept for the life
            ' of the proxy instance.
            If (Me.removeWebcastURLOperationCompleted Is Nothing) Then
                Me.removeWebcastURLOperationCompleted = AddressOf Me.OnremoveWebcastURLOperationCompleted
            End If
            Me.InvokeAsync("removeWebcastURL", New Object() {RemoveWebcastURLRequest}, Me.removeWebcastURLOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveWebcastURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.removeWebcastURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is True when the call was stopped through CancelAsync with the same
                ' userState.
                RaiseEvent removeWebcastURLCompleted(Me, New removeWebcastURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("removeWebcastPIN", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function removeWebcastPIN(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal RemoveWebcastPINRequest As RemoveWebcastPINRequest) As <System.Xml.Serialization.XmlElementAttribute("RemoveWebcastPINResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> RemoveWebcastPINResponse
            ' removeWebcastPIN follows the blocking pattern; the operation string must keep
            ' matching this method's name.
            Dim results() As Object = Me.Invoke("removeWebcastPIN", New Object() {RemoveWebcastPINRequest})
            Return CType(results(0),RemoveWebcastPINResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub removeWebcastPINAsync(ByVal RemoveWebcastPINRequest As RemoveWebcastPINRequest)
            Me.removeWebcastPINAsync(RemoveWebcastPINRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub removeWebcastPINAsync(ByVal RemoveWebcastPINRequest As RemoveWebcastPINRequest, ByVal userState As Object)
            ' The PIN removal delegate has its own field, apart from the URL removal delegate.
            If (Me.removeWebcastPINOperationCompleted Is Nothing) Then
                Me.removeWebcastPINOperationCompleted = AddressOf Me.OnremoveWebcastPINOperationCompleted
            End If
            Me.InvokeAsync("removeWebcastPIN", New Object() {RemoveWebcastPINRequest}, Me.removeWebcastPINOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveWebcastPINOperationCompleted(ByVal arg As Object)
            If (Not (Me.removeWebcastPINCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry Results only for the handler to read; nothing in this class
                ' inspects the response.
                RaiseEvent removeWebcastPINCompleted(Me, New removeWebcastPINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getWebcastURL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getWebcastURL(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetWebcastURLRequest As GetWebcastURLRequest) As <System.Xml.Serialization.XmlElementAttribute("GetWebcastURLResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetWebcastURLResponse
            ' getWebcastURL is sent under its own SOAP action, with the request and response
            ' elements in the v1_1 user namespace.
            Dim results() As Object = Me.Invoke("getWebcastURL", New Object() {GetWebcastURLRequest})
            ' As with the other functions, a missing response element makes this return Nothing.
            Return CType(results(0),GetWebcastURLResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getWebcastURLAsync(ByVal GetWebcastURLRequest As GetWebcastURLRequest)
            Me.getWebcastURLAsync(GetWebcastURLRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getWebcastURLAsync(ByVal GetWebcastURLRequest As GetWebcastURLRequest, ByVal userState As Object)
            ' This completion delegate, like the others, is created once and then reused for every
            ' asynchronous getWebcastURL call.
            If (Me.getWebcastURLOperationCompleted Is Nothing) Then
                Me.getWebcastURLOperationCompleted = AddressOf Me.OngetWebcastURLOperationCompleted
            End If
            Me.InvokeAsync("getWebcastURL", New Object() {GetWebcastURLRequest}, Me.getWebcastURLOperationCompleted, userState)
        End Sub
        
        Private Sub OngetWebcastURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.getWebcastURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised only when getWebcastURLCompleted has a subscriber; otherwise
                ' the retrieved response is discarded.
                RaiseEvent getWebcastURLCompleted(Me, New getWebcastURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
