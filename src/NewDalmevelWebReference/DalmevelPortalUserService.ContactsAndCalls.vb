' Client-side SOAP operations for a portal user service: endpoint status, a personal contact list,
' searches by text, entity ID or email, and conference and call control (invite, join, direct
' call, cancel an outbound call, list participants). Each operation has three parts: a blocking
' function that calls the base Invoke and casts element 0 of the result array, a one-argument
' Async overload that forwards a Nothing userState, and a two-argument Async overload that passes
' the request to InvokeAsync. That call uses a completion delegate that is created once and cached
' in a per-operation field. When a request finishes, the matching On...OperationCompleted handler
' turns the base class's InvokeCompletedEventArgs into an operation-specific args object and
' raises that operation's Completed event. Attach handlers to the Completed event before starting
' an Async call, because a completion that finds no subscriber is dropped, along with any error it
' carries.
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
        ''' Completion callback for the logOut asynchronous call. The base class passes the
        ''' InvokeCompletedEventArgs as a plain Object, so the handler must cast it back.
        ''' </summary>
        Private Sub OnlogOutOperationCompleted(ByVal arg As Object)
            ' logOutCompletedEvent is the hidden backing delegate of the logOut Completed event.
            ' It is Nothing while no handler is attached; in that case no args are built and the
            ' outcome, including any Error, is discarded.
            If (Not (Me.logOutCompletedEvent) Is Nothing) Then
                ' CType raises InvalidCastException if arg is not an InvokeCompletedEventArgs, and
                ' only that type exposes Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed on unchanged, so logOutCompletedEventArgs
                ' decides how the result is read from it. Error is non-Nothing when the call
                ' failed, for example on a SOAP fault or a network failure.
                RaiseEvent logOutCompleted(Me, New logOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument is sent as the SOAPAction header. Literal use writes the request as
        ''' plain schema-shaped XML. Bare style places the request object directly in the SOAP body
        ''' as a MyEndpointStatusRequest element in the v1_1 user namespace, with no wrapper element
        ''' named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("myEndpointStatus", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function myEndpointStatus(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal MyEndpointStatusRequest As MyEndpointStatusRequest) As <System.Xml.Serialization.XmlElementAttribute("MyEndpointStatusResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> MyEndpointStatusResponse
            ' Invoke finds this method's serialization metadata by the name string, so the string
            ' and the function name must be changed together. The call blocks until the reply is
            ' parsed, and it throws on a SOAP fault or transport failure instead of returning.
            Dim results() As Object = Me.Invoke("myEndpointStatus", New Object() {MyEndpointStatusRequest})
            ' Element 0 holds the deserialized MyEndpointStatusResponse. CType of Nothing yields
            ' Nothing, so a reply without that element reaches the caller as Nothing rather than
            ' as an exception.
            Return CType(results(0),MyEndpointStatusResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub myEndpointStatusAsync(ByVal MyEndpointStatusRequest As MyEndpointStatusRequest)
            ' Convenience overload with a Nothing userState. The Completed handler then cannot
            ' tell overlapping myEndpointStatus calls apart by UserState.
            Me.myEndpointStatusAsync(MyEndpointStatusRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub myEndpointStatusAsync(ByVal MyEndpointStatusRequest As MyEndpointStatusRequest, ByVal userState As Object)
            ' The completion delegate is created on first use and cached in the field, so every
            ' later call reuses the same delegate instance.
            If (Me.myEndpointStatusOperationCompleted Is Nothing) Then
                Me.myEndpointStatusOperationCompleted = AddressOf Me.OnmyEndpointStatusOperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background. The callback is
            ' posted through the synchronization context that was current when this line ran, so
            ' in a UI application the Completed event is raised on the UI thread. userState is
            ' handed back unchanged in the event args and also identifies the pending call to the
            ' base class's CancelAsync.
            Me.InvokeAsync("myEndpointStatus", New Object() {MyEndpointStatusRequest}, Me.myEndpointStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished myEndpointStatus request, whether it succeeded, faulted or
        ''' was cancelled; all three outcomes arrive in the same args object.
        ''' </summary>
        Private Sub OnmyEndpointStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.myEndpointStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Example: a call started with userState 7 that fails raises
                ' myEndpointStatusCompleted with Error set, Cancelled False and UserState 7, which
                ' lets the handler match the failure to its request.
                RaiseEvent myEndpointStatusCompleted(Me, New myEndpointStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same bare literal layout: the SOAP body carries a single SearchMyContactsRequest
        ''' element, and the reply carries a single SearchMyContactsResponse element, both in the
        ''' v1_1 user namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("searchMyContacts", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function searchMyContacts(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal SearchMyContactsRequest As SearchMyContactsRequest) As <System.Xml.Serialization.XmlElementAttribute("SearchMyContactsResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> SearchMyContactsResponse
            ' Blocks the calling thread for the full round trip. In a UI thread, prefer
            ' searchMyContactsAsync so the interface stays responsive.
            Dim results() As Object = Me.Invoke("searchMyContacts", New Object() {SearchMyContactsRequest})
            ' Every server-side failure surfaces as an exception from Invoke before this line
            ' runs, so reaching the cast means the reply was not a SOAP fault.
            Return CType(results(0),SearchMyContactsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchMyContactsAsync(ByVal SearchMyContactsRequest As SearchMyContactsRequest)
            ' Passes Nothing as userState, so the searchMyContactsCompleted handler gets UserState
            ' Nothing.
            Me.searchMyContactsAsync(SearchMyContactsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchMyContactsAsync(ByVal SearchMyContactsRequest As SearchMyContactsRequest, ByVal userState As Object)
            ' Lazy caching of the callback: the check-then-assign runs on every call, but the
            ' delegate is built only the first time.
            If (Me.searchMyContactsOperationCompleted Is Nothing) Then
                Me.searchMyContactsOperationCompleted = AddressOf Me.OnsearchMyContactsOperationCompleted
            End If
            ' The request object is placed in a one-element array because Bare style has exactly
            ' one body part per message.
            Me.InvokeAsync("searchMyContacts", New Object() {SearchMyContactsRequest}, Me.searchMyContactsOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchMyContactsOperationCompleted(ByVal arg As Object)
            ' Checks the backing field directly so no event args object is allocated when there is
            ' no handler.
            If (Not (Me.searchMyContactsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives this proxy instance as sender, so one handler shared by
                ' several proxies can tell which one finished.
                RaiseEvent searchMyContactsCompleted(Me, New searchMyContactsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' addToMyContacts changes server state rather than only reading it. A retry after a
        ''' transport error may repeat the addition, depending on how the server treats duplicates.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("addToMyContacts", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function addToMyContacts(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal AddToMyContactsRequest As AddToMyContactsRequest) As <System.Xml.Serialization.XmlElementAttribute("AddToMyContactsResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> AddToMyContactsResponse
            ' The operation name string here must match both the method name and the SOAPAction
            ' above for the request to be dispatched correctly.
            Dim results() As Object = Me.Invoke("addToMyContacts", New Object() {AddToMyContactsRequest})
            Return CType(results(0),AddToMyContactsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addToMyContactsAsync(ByVal AddToMyContactsRequest As AddToMyContactsRequest)
            ' One-argument form; forwards userState Nothing to the two-argument overload below.
            Me.addToMyContactsAsync(AddToMyContactsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addToMyContactsAsync(ByVal AddToMyContactsRequest As AddToMyContactsRequest, ByVal userState As Object)
            ' The field is per proxy instance, so each DalmevelPortalUserService object builds its
            ' own completion delegate once.
            If (Me.addToMyContactsOperationCompleted Is Nothing) Then
                Me.addToMyContactsOperationCompleted = AddressOf Me.OnaddToMyContactsOperationCompleted
            End If
            ' The callback fires only once the server replies, the request fails, or the call is
            ' cancelled through CancelAsync with this userState.
            Me.InvokeAsync("addToMyContacts", New Object() {AddToMyContactsRequest}, Me.addToMyContactsOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddToMyContactsOperationCompleted(ByVal arg As Object)
            ' With no subscriber to addToMyContactsCompleted, the outcome of the add is dropped,
            ' including a failure.
            If (Not (Me.addToMyContactsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is True when the call was stopped through CancelAsync. In that case
                ' the handler should not rely on the Results array.
                RaiseEvent addToMyContactsCompleted(Me, New addToMyContactsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' removeFromMyContacts uses the same bare literal pattern, with
        ''' RemoveFromMyContactsRequest and RemoveFromMyContactsResponse elements in the v1_1 user
        ''' namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("removeFromMyContacts", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function removeFromMyContacts(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal RemoveFromMyContactsRequest As RemoveFromMyContactsRequest) As <System.Xml.Serialization.XmlElementAttribute("RemoveFromMyContactsResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> RemoveFromMyContactsResponse
            ' Synchronous counterpart of removeFromMyContactsAsync. It shares the proxy's URL and
            ' other settings inherited from SoapHttpClientProtocol.
            Dim results() As Object = Me.Invoke("removeFromMyContacts", New Object() {RemoveFromMyContactsRequest})
            ' Returns Nothing only when the reply holds no RemoveFromMyContactsResponse element; a
            ' fault throws from Invoke instead.
            Return CType(results(0),RemoveFromMyContactsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub removeFromMyContactsAsync(ByVal RemoveFromMyContactsRequest As RemoveFromMyContactsRequest)
            ' Convenience overload; the handler sees UserState Nothing for calls made through it.
            Me.removeFromMyContactsAsync(RemoveFromMyContactsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub removeFromMyContactsAsync(ByVal RemoveFromMyContactsRequest As RemoveFromMyContactsRequest, ByVal userState As Object)
            ' Skipping this assignment would pass a Nothing callback to InvokeAsync, and
            ' removeFromMyContactsCompleted would never be raised.
            If (Me.removeFromMyContactsOperationCompleted Is Nothing) Then
                Me.removeFromMyContactsOperationCompleted = AddressOf Me.OnremoveFromMyContactsOperationCompleted
            End If
            ' Starts the request without blocking; the outcome comes back only through
            ' removeFromMyContactsCompleted.
            Me.InvokeAsync("removeFromMyContacts", New Object() {RemoveFromMyContactsRequest}, Me.removeFromMyContactsOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveFromMyContactsOperationCompleted(ByVal arg As Object)
            If (Not (Me.removeFromMyContactsCompletedEvent) Is Nothing) Then
                ' The cast is always to InvokeCompletedEventArgs, the type the base class hands to
                ' every completion callback it posts.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent removeFromMyContactsCompleted(Me, New removeFromMyContactsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The general search operation. Its SearchRequest and SearchResponse elements differ from
        ''' the contact-list search above, and each goes to its own SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("search", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function search(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal SearchRequest As SearchRequest) As <System.Xml.Serialization.XmlElementAttribute("SearchResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> SearchResponse
            ' Blocks until the full result set has been received and deserialized, so a large
            ' response delays the caller accordingly.
            Dim results() As Object = Me.Invoke("search", New Object() {SearchRequest})
            Return CType(results(0),SearchResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchAsync(ByVal SearchRequest As SearchRequest)
            ' Forwards userState Nothing; use the two-argument overload to tag each search, for
            ' example with the query text.
            Me.searchAsync(SearchRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchAsync(ByVal SearchRequest As SearchRequest, ByVal userState As Object)
            ' Created once per proxy instance and reused by every later searchAsync call.
            If (Me.searchOperationCompleted Is Nothing) Then
                Me.searchOperationCompleted = AddressOf Me.OnsearchOperationCompleted
            End If
            ' Concurrent searches on one proxy are told apart only by their userState values in
            ' searchCompleted.
            Me.InvokeAsync("search", New Object() {SearchRequest}, Me.searchOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to searchCompleted, the response is discarded after the
            ' request has already run on the server.
            If (Not (Me.searchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchCompleted(Me, New searchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' searchByEntityID sends its parameters wrapped in a SearchByEntityIDRequest object,
        ''' unlike getEntityByEntityID below, which takes a bare string array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("searchByEntityID", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function searchByEntityID(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal SearchByEntityIDRequest As SearchByEntityIDRequest) As <System.Xml.Serialization.XmlElementAttribute("SearchByEntityIDResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> SearchByEntityIDResponse
            ' Invoke looks up this method by the string "searchByEntityID", so a rename must
            ' update the string too.
            Dim results() As Object = Me.Invoke("searchByEntityID", New Object() {SearchByEntityIDRequest})
            ' Casts element 0; any further parameters or headers would appear as later elements,
            ' and this operation defines none.
            Return CType(results(0),SearchByEntityIDResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchByEntityIDAsync(ByVal SearchByEntityIDRequest As SearchByEntityIDRequest)
            ' One-argument overload; the handler receives UserState Nothing.
            Me.searchByEntityIDAsync(SearchByEntityIDRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchByEntityIDAsync(ByVal SearchByEntityIDRequest As SearchByEntityIDRequest, ByVal userState As Object)
            ' Lazy one-time creation of the completion delegate for this operation.
            If (Me.searchByEntityIDOperationCompleted Is Nothing) Then
                Me.searchByEntityIDOperationCompleted = AddressOf Me.OnsearchByEntityIDOperationCompleted
            End If
            ' Posts completion through the synchronization context that was current here, so start
            ' the call on the thread that should handle the result.
            Me.InvokeAsync("searchByEntityID", New Object() {SearchByEntityIDRequest}, Me.searchByEntityIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchByEntityIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.searchByEntityIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied as they are, so the handler must check
                ' Error before reading any result.
                RaiseEvent searchByEntityIDCompleted(Me, New searchByEntityIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' searchByEmail uses a SearchByEmailRequest element under the same bare literal rules as
        ''' the other searches.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("searchByEmail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function searchByEmail(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal SearchByEmailRequest As SearchByEmailRequest) As <System.Xml.Serialization.XmlElementAttribute("SearchByEmailResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> SearchByEmailResponse
            ' Throws on a fault such as a rejected request, so callers of this blocking form need
            ' their own exception handling.
            Dim results() As Object = Me.Invoke("searchByEmail", New Object() {SearchByEmailRequest})
            Return CType(results(0),SearchByEmailResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchByEmailAsync(ByVal SearchByEmailRequest As SearchByEmailRequest)
            ' Delegates to the two-argument overload with userState Nothing.
            Me.searchByEmailAsync(SearchByEmailRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchByEmailAsync(ByVal SearchByEmailRequest As SearchByEmailRequest, ByVal userState As Object)
            ' The delegate is cached to avoid allocating a new one on each searchByEmailAsync
            ' call.
            If (Me.searchByEmailOperationCompleted Is Nothing) Then
                Me.searchByEmailOperationCompleted = AddressOf Me.OnsearchByEmailOperationCompleted
            End If
            ' Returns before any network work completes; watch searchByEmailCompleted for the
            ' outcome.
            Me.InvokeAsync("searchByEmail", New Object() {SearchByEmailRequest}, Me.searchByEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchByEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.searchByEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchByEmailCompleted(Me, New searchByEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, the parameter is a string array serialized with XmlArray.
        ''' It is written as a GetEntityByEntityIDRequest element with one entityID child per item,
        ''' in the v1_1 user namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getEntityByEntityID", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getEntityByEntityID(<System.Xml.Serialization.XmlArrayAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1"),  _
                System.Xml.Serialization.XmlArrayItemAttribute("entityID", IsNullable:=false)> ByVal GetEntityByEntityIDRequest() As String) As <System.Xml.Serialization.XmlElementAttribute("GetEntityByEntityIDResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetEntityByEntityIDResponse
            ' The whole array is one body part, so it is wrapped in a one-element Object array,
            ' like the request objects elsewhere.
            Dim results() As Object = Me.Invoke("getEntityByEntityID", New Object() {GetEntityByEntityIDRequest})
            ' The reply is a single GetEntityByEntityIDResponse element, even when several IDs
            ' were requested.
            Return CType(results(0),GetEntityByEntityIDResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEntityByEntityIDAsync(ByVal GetEntityByEntityIDRequest() As String)
            ' Forwards the same array with userState Nothing.
            Me.getEntityByEntityIDAsync(GetEntityByEntityIDRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEntityByEntityIDAsync(ByVal GetEntityByEntityIDRequest() As String, ByVal userState As Object)
            ' Builds the completion delegate once per proxy instance.
            If (Me.getEntityByEntityIDOperationCompleted Is Nothing) Then
                Me.getEntityByEntityIDOperationCompleted = AddressOf Me.OngetEntityByEntityIDOperationCompleted
            End If
            ' The array is serialized when the background request runs, not at this line.
            Me.InvokeAsync("getEntityByEntityID", New Object() {GetEntityByEntityIDRequest}, Me.getEntityByEntityIDOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEntityByEntityIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEntityByEntityIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Error set here covers the whole batch of IDs; this code does not split
                ' failures per entity.
                RaiseEvent getEntityByEntityIDCompleted(Me, New getEntityByEntityIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' inviteToConference uses the bare literal pattern with InviteToConferenceRequest and
        ''' InviteToConferenceResponse elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("inviteToConference", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function inviteToConference(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal InviteToConferenceRequest As InviteToConferenceRequest) As <System.Xml.Serialization.XmlElementAttribute("InviteToConferenceResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> InviteToConferenceResponse
            ' Blocks until the server confirms or rejects the invitation; a rejection sent as a
            ' SOAP fault throws here.
            Dim results() As Object = Me.Invoke("inviteToConference", New Object() {InviteToConferenceRequest})
            Return CType(results(0),InviteToConferenceResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub inviteToConferenceAsync(ByVal InviteToConferenceRequest As InviteToConferenceRequest)
            ' Convenience overload with userState Nothing.
            Me.inviteToConferenceAsync(InviteToConferenceRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub inviteToConferenceAsync(ByVal InviteToConferenceRequest As InviteToConferenceRequest, ByVal userState As Object)
            ' First use creates the callback; later inviteToConferenceAsync calls reuse it.
            If (Me.inviteToConferenceOperationCompleted Is Nothing) Then
                Me.inviteToConferenceOperationCompleted = AddressOf Me.OninviteToConferenceOperationCompleted
            End If
            ' Invitations to several conferences can be outstanding at once; pass distinct
            ' userState values to tell their completions apart.
            Me.InvokeAsync("inviteToConference", New Object() {InviteToConferenceRequest}, Me.inviteToConferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OninviteToConferenceOperationCompleted(ByVal arg As Object)
            If (Not (Me.inviteToConferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the captured synchronization context, so UI handlers can update
                ' controls directly.
                RaiseEvent inviteToConferenceCompleted(Me, New inviteToConferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' cancelOutboundCall targets a call on the server. It is separate from the base class's
        ''' CancelAsync, which only abandons a pending SOAP request on this client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("cancelOutboundCall", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function cancelOutboundCall(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CancelOutboundCallRequest As CancelOutboundCallRequest) As <System.Xml.Serialization.XmlElementAttribute("CancelOutboundCallResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CancelOutboundCallResponse
            ' Sends the cancel request and waits for the server's answer.
            Dim results() As Object = Me.Invoke("cancelOutboundCall", New Object() {CancelOutboundCallRequest})
            Return CType(results(0),CancelOutboundCallResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub cancelOutboundCallAsync(ByVal CancelOutboundCallRequest As CancelOutboundCallRequest)
            ' One-argument overload; the handler receives UserState Nothing.
            Me.cancelOutboundCallAsync(CancelOutboundCallRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub cancelOutboundCallAsync(ByVal CancelOutboundCallRequest As CancelOutboundCallRequest, ByVal userState As Object)
            ' Lazily caches the completion delegate.
            If (Me.cancelOutboundCallOperationCompleted Is Nothing) Then
                Me.cancelOutboundCallOperationCompleted = AddressOf Me.OncancelOutboundCallOperationCompleted
            End If
            ' Starting cancelOutboundCallAsync does not cancel anything locally; the server acts
            ' when it processes the request.
            Me.InvokeAsync("cancelOutboundCall", New Object() {CancelOutboundCallRequest}, Me.cancelOutboundCallOperationCompleted, userState)
        End Sub
        
        Private Sub OncancelOutboundCallOperationCompleted(ByVal arg As Object)
            If (Not (Me.cancelOutboundCallCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled in these args refers to this SOAP request being abandoned through
                ' CancelAsync, not to the outbound call.
                RaiseEvent cancelOutboundCallCompleted(Me, New cancelOutboundCallCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' joinConference and joinIPCConference below are separate SOAP operations with their own
        ''' request and response elements and SOAPAction values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("joinConference", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function joinConference(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal JoinConferenceRequest As JoinConferenceRequest) As <System.Xml.Serialization.XmlElementAttribute("JoinConferenceResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> JoinConferenceResponse
            ' Blocks the thread until the join request is answered or fails.
            Dim results() As Object = Me.Invoke("joinConference", New Object() {JoinConferenceRequest})
            Return CType(results(0),JoinConferenceResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub joinConferenceAsync(ByVal JoinConferenceRequest As JoinConferenceRequest)
            ' Forwards userState Nothing.
            Me.joinConferenceAsync(JoinConferenceRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub joinConferenceAsync(ByVal JoinConferenceRequest As JoinConferenceRequest, ByVal userState As Object)
            ' The cached delegate is specific to joinConference; each operation keeps its own
            ' field.
            If (Me.joinConferenceOperationCompleted Is Nothing) Then
                Me.joinConferenceOperationCompleted = AddressOf Me.OnjoinConferenceOperationCompleted
            End If
            ' The result arrives only through joinConferenceCompleted.
            Me.InvokeAsync("joinConference", New Object() {JoinConferenceRequest}, Me.joinConferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnjoinConferenceOperationCompleted(ByVal arg As Object)
            If (Not (Me.joinConferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' If no handler is attached to joinConferenceCompleted, a failed join goes
                ' unreported.
                RaiseEvent joinConferenceCompleted(Me, New joinConferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same bare literal rules as joinConference, but with JoinIPCConferenceRequest and
        ''' JoinIPCConferenceResponse elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("joinIPCConference", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function joinIPCConference(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal JoinIPCConferenceRequest As JoinIPCConferenceRequest) As <System.Xml.Serialization.XmlElementAttribute("JoinIPCConferenceResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> JoinIPCConferenceResponse
            ' The name string "joinIPCConference" must match the method name for Invoke to find
            ' its metadata.
            Dim results() As Object = Me.Invoke("joinIPCConference", New Object() {JoinIPCConferenceRequest})
            Return CType(results(0),JoinIPCConferenceResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub joinIPCConferenceAsync(ByVal JoinIPCConferenceRequest As JoinIPCConferenceRequest)
            ' Convenience overload with userState Nothing.
            Me.joinIPCConferenceAsync(JoinIPCConferenceRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub joinIPCConferenceAsync(ByVal JoinIPCConferenceRequest As JoinIPCConferenceRequest, ByVal userState As Object)
            ' Creates the completion delegate once for this proxy.
            If (Me.joinIPCConferenceOperationCompleted Is Nothing) Then
                Me.joinIPCConferenceOperationCompleted = AddressOf Me.OnjoinIPCConferenceOperationCompleted
            End If
            ' Returns immediately; joinIPCConferenceCompleted reports the outcome.
            Me.InvokeAsync("joinIPCConference", New Object() {JoinIPCConferenceRequest}, Me.joinIPCConferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnjoinIPCConferenceOperationCompleted(ByVal arg As Object)
            If (Not (Me.joinIPCConferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the base args' four values through unchanged into
                ' joinIPCConferenceCompletedEventArgs.
                RaiseEvent joinIPCConferenceCompleted(Me, New joinIPCConferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' directCall uses a DirectCallRequest element in the body and expects a DirectCallResponse
        ''' element back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("directCall", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function directCall(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal DirectCallRequest As DirectCallRequest) As <System.Xml.Serialization.XmlElementAttribute("DirectCallResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> DirectCallResponse
            ' Blocks until the server answers the call request; failures throw from Invoke.
            Dim results() As Object = Me.Invoke("directCall", New Object() {DirectCallRequest})
            Return CType(results(0),DirectCallResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub directCallAsync(ByVal DirectCallRequest As DirectCallRequest)
            ' One-argument form; the handler sees UserState Nothing.
            Me.directCallAsync(DirectCallRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub directCallAsync(ByVal DirectCallRequest As DirectCallRequest, ByVal userState As Object)
            ' Lazily caches the directCall completion delegate.
            If (Me.directCallOperationCompleted Is Nothing) Then
                Me.directCallOperationCompleted = AddressOf Me.OndirectCallOperationCompleted
            End If
            ' Several direct calls can be pending on one proxy; tag them with distinct userState
            ' values.
            Me.InvokeAsync("directCall", New Object() {DirectCallRequest}, Me.directCallOperationCompleted, userState)
        End Sub
        
        Private Sub OndirectCallOperationCompleted(ByVal arg As Object)
            If (Not (Me.directCallCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with this proxy as sender and the caller's userState echoed back.
                RaiseEvent directCallCompleted(Me, New directCallCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getParticipants uses the bare literal pattern with GetParticipantsRequest and
        ''' GetParticipantsResponse elements in the v1_1 user namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getParticipants", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getParticipants(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetParticipantsRequest As GetParticipantsRequest) As <System.Xml.Serialization.XmlElementAttribute("GetParticipantsResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetParticipantsResponse
            ' Blocking round trip; a SOAP fault or transport failure throws instead of returning.
            Dim results() As Object = Me.Invoke("getParticipants", New Object() {GetParticipantsRequest})
            ' Yields Nothing if the reply body lacks a GetParticipantsResponse element.
            Return CType(results(0),GetParticipantsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getParticipantsAsync(ByVal GetParticipantsRequest As GetParticipantsRequest)
            ' Forwards userState Nothing to the two-argument overload.
            Me.getParticipantsAsync(GetParticipantsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getParticipantsAsync(ByVal GetParticipantsRequest As GetParticipantsRequest, ByVal userState As Object)
            ' The callback field for getParticipants is filled on the first asynchronous call and
            ' reused afterwards.
            If (Me.getParticipantsOperationCompleted Is Nothing) Then
                Me.getParticipantsOperationCompleted = AddressOf Me.OngetParticipantsOperationCompleted
            End If
            ' Starts the participants request in the background; the cached callback receives the
            ' outcome once the request completes.
            Me.InvokeAsync("getParticipants", New Object() {GetParticipantsRequest}, Me.getParticipantsOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
