' Acts as a SOAP-over-HTTP client for the portal user service, inheriting message serialization
' and request sending from SoapHttpClientProtocol. The constructor reads the endpoint address from
' application settings and assigns it through the shadowed Url property, so the credential logic
' applies from the first assignment. Url and UseDefaultCredentials share one private flag. Setting
' credentials marks them as the caller's choice. While that flag is unset, moving Url away from a
' local file-system address clears default credentials. Many SendOrPostCallback fields and public
' completion events are declared, each named after a portal operation.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace NewDalmevelWebReference
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DalmevelPortalUserServiceBinding", [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class DalmevelPortalUserService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each SendOrPostCallback field in this run is a delegate taking a single Object state
        ''' argument, the shape SynchronizationContext.Post expects. None has an initializer, so
        ''' every one starts as Nothing.
        ''' </summary>
        Private logInOperationCompleted As System.Threading.SendOrPostCallback
        
        Private linkEndpointOperationCompleted As System.Threading.SendOrPostCallback
        
        Private logOutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private myEndpointStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchMyContactsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addToMyContactsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeFromMyContactsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchByEntityIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchByEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEntityByEntityIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private inviteToConferenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cancelOutboundCallOperationCompleted As System.Threading.SendOrPostCallback
        
        Private joinConferenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private joinIPCConferenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private directCallOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getParticipantsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private leaveConferenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private muteAudioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private unmuteAudioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private startVideoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private stopVideoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private myAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createRoomURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeRoomURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createRoomPINOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeRoomPINOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createRoomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteRoomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updatePasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateLanguageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private lockRoomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private unlockRoomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setMemberModeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRecordingProfilesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private startRecordingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPortalVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pauseRecordingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private resumeRecordingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private stopRecordingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createWebcastURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createWebcastPINOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeWebcastURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeWebcastPINOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getWebcastURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getUserNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEntityByRoomKeyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getInviteContentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRoomProfilesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRoomProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setRoomProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeRoomProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createModeratorURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeModeratorURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getModeratorURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getModeratorURLWithTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createModeratorPINOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeModeratorPINOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getConferenceIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private generateAuthTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createScheduledRoomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPortalFeaturesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getActiveSessionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private logoutAllOtherSessionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private disconnectConferenceAllOperationCompleted As System.Threading.SendOrPostCallback
        
        Private muteAudioServerAllOperationCompleted As System.Threading.SendOrPostCallback
        
        Private muteAudioClientAllOperationCompleted As System.Threading.SendOrPostCallback
        
        Private muteVideoServerAllOperationCompleted As System.Threading.SendOrPostCallback
        
        Private muteVideoClientAllOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getOnetimeAccessUrlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRoomAccessOptionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials counts as the caller's decision. False, the
        ''' default, lets the Url setter clear default credentials when the address leaves the local
        ''' file system. True freezes the credential setting across every later Url change.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Because Me is typed as this class, this assignment goes through the shadowed Url
            ' property rather than the base one. The flag is still False here, so the setter's
            ' credential check already runs, comparing the new address against whatever the base
            ' Url held before.
            Me.Url = Global.LanviNor.MySettings.Default.LanviNor_NewDalmevelWebReference_DalmevelPortalUserService
            ' A local file-system endpoint receives the process's default credentials
            ' automatically. Any other endpoint keeps the base class's credential setting.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This must come after the credential assignment above. The shadowed
                ' UseDefaultCredentials setter has just forced the flag to True. Resetting it to
                ' False marks the choice as automatic, so a later move to a non-local Url can
                ' still undo it.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local starting address the current credential setting is treated as
                ' deliberate. The Url setter will then never change UseDefaultCredentials,
                ' whatever addresses are assigned later.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base property rather than overriding it. Only code that holds the
        ''' object typed as DalmevelPortalUserService gets the credential handling here; access
        ''' through a SoapHttpClientProtocol reference goes straight to the base property.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the old address was local, the caller never
                ' chose credentials, and the new address is not local. Example: construction with
                ' a local file URL leaves credentials True and the flag False. Assigning an http
                ' address then gives True, True, True, so credentials drop to False before the new
                ' URL is stored.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly instead of the shadowed one. Going
                    ' through the shadowed setter would flip the flag to True and turn an
                    ' automatic reset into an apparent caller decision.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base URL is replaced only after the check above has read it. Swapping the
                ' order would compare the new address with itself, and the local-to-remote
                ' transition could never be detected.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows this base property so that every assignment made through this class's type also
        ''' records the choice in the private flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment counts as explicit, even one that repeats the current value.
                ' After that, Url changes never alter credentials again for the lifetime of this
                ' instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each completion event has its own delegate type rather than a shared EventHandler. A
        ''' handler can therefore be attached only to an event whose delegate signature it matches.
        ''' </summary>
        Public Event logInCompleted As logInCompletedEventHandler
        
        Public Event linkEndpointCompleted As linkEndpointCompletedEventHandler
        
        Public Event logOutCompleted As logOutCompletedEventHandler
        
        Public Event myEndpointStatusCompleted As myEndpointStatusCompletedEventHandler
        
        Public Event searchMyContactsCompleted As searchMyContactsCompletedEventHandler
        
        Public Event addToMyContactsCompleted As addToMyContactsCompletedEventHandler
        
        Public Event removeFromMyContactsCompleted As removeFromMyContactsCompletedEventHandler
        
        Public Event searchCompleted As searchCompletedEventHandler
        
        Public Event searchByEntityIDCompleted As searchByEntityIDCompletedEventHandler
        
        Public Event searchByEmailCompleted As searchByEmailCompletedEventHandler
        
        Public Event getEntityByEntityIDCompleted As getEntityByEntityIDCompletedEventHandler
        
        Public Event inviteToConferenceCompleted As inviteToConferenceCompletedEventHandler
        
        Public Event cancelOutboundCallCompleted As cancelOutboundCallCompletedEventHandler
        
        Public Event joinConferenceCompleted As joinConferenceCompletedEventHandler
        
        Public Event joinIPCConferenceCompleted As joinIPCConferenceCompletedEventHandler
        
        Public Event directCallCompleted As directCallCompletedEventHandler
        
        Public Event getParticipantsCompleted As getParticipantsCompletedEventHandler
        
        Public Event leaveConferenceCompleted As leaveConferenceCompletedEventHandler
        
        Public Event muteAudioCompleted As muteAudioCompletedEventHandler
        
        Public Event unmuteAudioCompleted As unmuteAudioCompletedEventHandler
        
        Public Event startVideoCompleted As startVideoCompletedEventHandler
        
        Public Event stopVideoCompleted As stopVideoCompletedEventHandler
        
        Public Event myAccountCompleted As myAccountCompletedEventHandler
        
        Public Event createRoomURLCompleted As createRoomURLCompletedEventHandler
        
        Public Event removeRoomURLCompleted As removeRoomURLCompletedEventHandler
        
        Public Event createRoomPINCompleted As createRoomPINCompletedEventHandler
        
        Public Event removeRoomPINCompleted As removeRoomPINCompletedEventHandler
        
        Public Event createRoomCompleted As createRoomCompletedEventHandler
        
        Public Event deleteRoomCompleted As deleteRoomCompletedEventHandler
        
        Public Event updatePasswordCompleted As updatePasswordCompletedEventHandler
        
        ''' <summary>
        ''' Like the other events, this one is Public. Any holder of the client can attach a handler
        ''' with AddHandler, or declare the client WithEvents and use a Handles clause.
        ''' </summary>
        Public Event updateLanguageCompleted As updateLanguageCompletedEventHandler
        
    End Class
    
End Namespace
