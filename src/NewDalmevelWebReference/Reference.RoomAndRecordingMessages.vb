' Defines the message bodies that a web service client in this namespace sends to, and reads back
' from, a user portal service. The service covers rooms, PINs, passwords, language, member mode,
' recordings, webcasts and lookups. Each class is a plain data holder: one private field per
' value, exposed through a public property. XmlSerializer reads and writes only those properties,
' turning each property name into an element name in the namespace set on the type. Callers fill
' request objects and hand them to the outgoing call. The serializer creates response objects and
' fills them from the reply. Many replies carry only an OK value, while others return an Entity, a
' string, or an array with a separate total.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace NewDalmevelWebReference
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class RemoveRoomPINResponse
        
        ''' <summary>
        ''' The serializer fills this from the reply's OK element. If the reply has no such element,
        ''' the field keeps its default and the property reads back as unset, so callers should test
        ''' it before use.
        ''' </summary>
        Private okField As OK
        
        '''<remarks/>
        Public Property OK() As OK
            Get
                ' The accessors hold no logic. Because the serializer works through this property
                ' and never touches the private field, the property name OK is what has to match
                ' the reply's element name, letter case included.
                Return Me.okField
            End Get
            Set
                ' Any check added to this setter would also run while the serializer builds the
                ' object from a reply. An exception thrown here would make deserialization of the
                ' whole reply fail.
                Me.okField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class CreateRoomRequest
        
        ''' <summary>
        ''' This is sent as the name element of the request. The property has no IsNullable setting,
        ''' so a value of Nothing makes the serializer leave the element out rather than send it
        ''' empty.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' The value is kept as text rather than a number, so it goes out exactly as assigned,
        ''' including any leading zeros. Neither this class nor the serializer checks its format.
        ''' </summary>
        Private extensionField As String
        
        '''<remarks/>
        Public Property name() As String
            Get
                ' The lower-case property names in this class are the element names on the wire.
                ' Renaming them to suit .NET naming habits would change the XML and stop the
                ' service from matching the values.
                Return Me.nameField
            End Get
            Set
                ' This setter, like all the others in this file, stores the reference it is given
                ' without copying or trimming it.
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property extension() As String
            Get
                Return Me.extensionField
            End Get
            Set
                Me.extensionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class CreateRoomResponse
        
        ''' <summary>
        ''' This receives the reply's Entity element. GetEntityByRoomKeyResponse uses the same
        ''' Entity type, so code that reads the result of one call can also handle the result of the
        ''' other.
        ''' </summary>
        Private entityField As Entity
        
        '''<remarks/>
        Public Property Entity() As Entity
            Get
                ' This returns Nothing when the reply carried no Entity element, because nothing
                ' else in the class assigns the field.
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class DeleteRoomRequest
        
        ''' <summary>
        ''' This identifies the room to delete. As a String, an empty value is still sent, as an
        ''' empty roomID element, whereas Nothing drops the element from the request altogether.
        ''' </summary>
        Private roomIDField As String
        
        '''<remarks/>
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class DeleteRoomResponse
        
        ''' <summary>
        ''' This has the same single-OK reply shape as the other acknowledgement responses in this
        ''' file. The class holds no other value, so the only thing a caller can inspect is whether
        ''' OK was filled.
        ''' </summary>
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class UpdatePasswordRequest
        
        ''' <summary>
        ''' The value is written as plain element text in the request body. XmlSerializer applies no
        ''' hashing or masking, so it appears as given in the serialized message.
        ''' </summary>
        Private passwordField As String
        
        '''<remarks/>
        Public Property password() As String
            Get
                ' Nothing is stored in place of an unset value, and the serializer omits the
                ' password element in that case, because this property is not marked IsNullable.
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class UpdatePasswordResponse
        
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class UpdateLanguageRequest
        
        ''' <summary>
        ''' This is serialized under the element name Language, which is taken from the property.
        ''' The property and its type share one name, and Visual Basic resolves the As clause to the
        ''' type by context.
        ''' </summary>
        Private languageField As Language
        
        '''<remarks/>
        Public Property Language() As Language
            Get
                ' The accessors simply pass the value through, so whatever is assigned before the
                ' call is exactly what gets serialized.
                Return Me.languageField
            End Get
            Set
                Me.languageField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class UpdateLanguageResponse
        
        ''' <summary>
        ''' This is an acknowledgement holder again. Like the other OK fields, it is only ever
        ''' assigned by the serializer or by code that builds a response by hand.
        ''' </summary>
        Private okField As OK
        
        '''<remarks/>
        Public Property OK() As OK
            Get
                ' This reads back the serializer-filled value, which is Nothing when the reply
                ' omitted OK.
                Return Me.okField
            End Get
            Set
                Me.okField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class LockRoomRequest
        
        ''' <summary>
        ''' This identifies the room to lock. Its property has no IsNullable setting, so Nothing
        ''' here removes the roomID element from the request instead of sending it as nil.
        ''' </summary>
        Private roomIDField As String
        
        ''' <summary>
        ''' Unlike roomID, this value's property is marked IsNullable. A Nothing value is therefore
        ''' still written, as a moderatorPIN element flagged xsi:nil="true", so the element is
        ''' present in every serialized request.
        ''' </summary>
        Private moderatorPINField As String
        
        '''<remarks/>
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moderatorPIN() As String
            Get
                ' If no PIN was assigned, this returns Nothing, which the serializer turns into
                ' the nil element described on the field.
                Return Me.moderatorPINField
            End Get
            Set
                ' An empty string and Nothing serialize differently here. An empty string gives an
                ' empty moderatorPIN element, while Nothing gives a nil one.
                Me.moderatorPINField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class LockRoomResponse
        
        ''' <summary>
        ''' This is the reply to a lock request and follows the same OK-only pattern as the other
        ''' acknowledgement responses.
        ''' </summary>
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class UnlockRoomRequest
        
        ''' <summary>
        ''' UnlockRoomRequest has the same two members and the same serialization rules as
        ''' LockRoomRequest, so code that fills one can fill the other by changing only the class it
        ''' creates.
        ''' </summary>
        Private roomIDField As String
        
        ''' <summary>
        ''' As in the lock request, the property is marked IsNullable. An unset PIN is sent as a nil
        ''' element rather than being omitted.
        ''' </summary>
        Private moderatorPINField As String
        
        '''<remarks/>
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moderatorPIN() As String
            Get
                ' This returns the stored PIN unchanged. There is no default value, so an object
                ' created fresh reads Nothing here.
                Return Me.moderatorPINField
            End Get
            Set
                Me.moderatorPINField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class UnlockRoomResponse
        
        ''' <summary>
        ''' This receives the unlock reply's OK element and stays Nothing if the reply has none.
        ''' </summary>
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class SetMemberModeRequest
        
        ''' <summary>
        ''' This is the requested mode, sent as the MemberMode element named after the property. The
        ''' request carries no room or user identifier of its own, only this value.
        ''' </summary>
        Private memberModeField As MemberMode
        
        '''<remarks/>
        Public Property MemberMode() As MemberMode
            Get
                ' The accessors add nothing, so the serialized XML reflects whatever MemberMode
                ' value was last assigned.
                Return Me.memberModeField
            End Get
            Set
                Me.memberModeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class SetMemberModeResponse
        
        ''' <summary>
        ''' This holds the acknowledgement for the member mode change and has the same shape as the
        ''' other OK replies.
        ''' </summary>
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class GetRecordingProfilesRequest
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class GetRecordingProfilesResponse
        
        ''' <summary>
        ''' This is the count reported by the service. As an Integer with no Specified companion, it
        ''' is always read and written, and it reads 0 when the reply omits the element.
        ''' </summary>
        Private totalField As Integer
        
        ''' <summary>
        ''' The serializer writes each Recorder as its own recorder element, placed directly inside
        ''' the response with no wrapping list element. Nothing in this class keeps total equal to
        ''' the array length, so callers should compare the two rather than assume they match.
        ''' </summary>
        Private recorderField() As Recorder
        
        '''<remarks/>
        Public Property total() As Integer
            Get
                ' There is no link to the array here. For example, a reply with total 3 and two
                ' recorder elements yields total 3 and an array of length 2.
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("recorder", IsNullable:=true)>  _
        Public Property recorder() As Recorder()
            Get
                ' This returns the array object itself, so changes to its items are visible
                ' through later reads of this property.
                Return Me.recorderField
            End Get
            Set
                ' Because IsNullable is set on this property, a Nothing entry inside the array is
                ' written as a recorder element marked xsi:nil instead of being skipped.
                Me.recorderField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class StartRecordingRequest
        
        ''' <summary>
        ''' This names the conference to record and is sent as conferenceID. Most room operations in
        ''' this file send roomID instead, and the service receives these as two different element
        ''' names.
        ''' </summary>
        Private conferenceIDField As String
        
        ''' <summary>
        ''' This is sent as text exactly as given. The property has no IsNullable setting, so
        ''' Nothing omits the recorderPrefix element from the request.
        ''' </summary>
        Private recorderPrefixField As String
        
        ''' <summary>
        ''' This is a Boolean with no webcastSpecified partner, so the element is always sent.
        ''' Leaving it unset sends false rather than leaving the element out.
        ''' </summary>
        Private webcastField As Boolean
        
        ''' <summary>
        ''' The PIN property is marked IsNullable, so an unset PIN is sent as a nil moderatorPIN
        ''' element, the same as in the lock and unlock requests.
        ''' </summary>
        Private moderatorPINField As String
        
        '''<remarks/>
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property recorderPrefix() As String
            Get
                ' The getter and setter only pass the value through, so any prefix formatting has
                ' to happen before assignment.
                Return Me.recorderPrefixField
            End Get
            Set
                Me.recorderPrefixField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property webcast() As Boolean
            Get
                Return Me.webcastField
            End Get
            Set
                ' A value set here always reaches the XML. For example, False produces a webcast
                ' element containing false.
                Me.webcastField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moderatorPIN() As String
            Get
                ' This returns Nothing when no PIN was given, and the serializer then writes that
                ' as the nil element.
                Return Me.moderatorPINField
            End Get
            Set
                Me.moderatorPINField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class StartRecordingResponse
        
        ''' <summary>
        ''' This holds the acknowledgement for starting a recording. Like the other OK replies, it
        ''' carries no recorder identifier.
        ''' </summary>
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class GetPortalVersionRequest
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class GetPortalVersionResponse
        
        ''' <summary>
        ''' This is filled from the portalVersion element of the reply and kept as an opaque string.
        ''' Comparing two versions as strings orders them character by character, not numerically.
        ''' </summary>
        Private portalVersionField As String
        
        '''<remarks/>
        Public Property portalVersion() As String
            Get
                ' This returns Nothing if the reply lacked the element, because the field has no
                ' default text.
                Return Me.portalVersionField
            End Get
            Set
                Me.portalVersionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class PauseRecordingRequest
        
        ''' <summary>
        ''' This is the text identifier of the conference. A value of Nothing drops the conferenceID
        ''' element, since only the PIN property in this class is marked IsNullable.
        ''' </summary>
        Private conferenceIDField As String
        
        ''' <summary>
        ''' This is an Integer, so the element is always sent. An unset field goes out as 0, and the
        ''' class cannot tell that apart from a real recorder numbered 0.
        ''' </summary>
        Private recorderIDField As Integer
        
        ''' <summary>
        ''' An unset PIN is written as a nil element, not omitted, because its property carries
        ''' IsNullable.
        ''' </summary>
        Private moderatorPINField As String
        
        '''<remarks/>
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property recorderID() As Integer
            Get
                ' This returns the stored number unchanged. The serializer requires the reply or
                ' request text for this element to be a whole number.
                Return Me.recorderIDField
            End Get
            Set
                Me.recorderIDField = value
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class PauseRecordingResponse
        
        ''' <summary>
        ''' This holds the acknowledgement for pausing a recording and has the same single-OK shape
        ''' as the others.
        ''' </summary>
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class ResumeRecordingRequest
        
        ''' <summary>
        ''' ResumeRecordingRequest has the same three members and serialization rules as
        ''' PauseRecordingRequest. Only the class differs, so code that pauses can be reused for
        ''' resuming by switching the type it creates.
        ''' </summary>
        Private conferenceIDField As String
        
        ''' <summary>
        ''' As with pausing, the recorder number is always serialized, and a request built without
        ''' setting it sends 0.
        ''' </summary>
        Private recorderIDField As Integer
        
        ''' <summary>
        ''' This is nullable on the wire. Nothing becomes a nil moderatorPIN element.
        ''' </summary>
        Private moderatorPINField As String
        
        '''<remarks/>
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property recorderID() As Integer
            Get
                Return Me.recorderIDField
            End Get
            Set
                Me.recorderIDField = value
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class ResumeRecordingResponse
        
        ''' <summary>
        ''' This receives the resume acknowledgement and stays Nothing when the reply carries no OK
        ''' element.
        ''' </summary>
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class StopRecordingRequest
        
        ''' <summary>
        ''' StopRecordingRequest uses the same conference, recorder and PIN trio as the pause and
        ''' resume requests, and each member keeps the same serialization rules.
        ''' </summary>
        Private conferenceIDField As String
        
        ''' <summary>
        ''' This value always appears in the XML because Integer has no Nothing state. Set it before
        ''' sending, or 0 is used.
        ''' </summary>
        Private recorderIDField As Integer
        
        ''' <summary>
        ''' Nothing here serializes to a nil element rather than vanishing, because the PIN property
        ''' is marked IsNullable.
        ''' </summary>
        Private moderatorPINField As String
        
        '''<remarks/>
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property recorderID() As Integer
            Get
                Return Me.recorderIDField
            End Get
            Set
                Me.recorderIDField = value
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class StopRecordingResponse
        
        ''' <summary>
        ''' This holds the acknowledgement for stopping a recording.
        ''' </summary>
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class CreateWebcastURLRequest
        
        ''' <summary>
        ''' The room identifier is the whole request. It is sent as roomID, and Nothing omits it.
        ''' </summary>
        Private roomIDField As String
        
        '''<remarks/>
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class CreateWebcastURLResponse
        
        ''' <summary>
        ''' This reply holds only OK, not the URL itself. In this file, GetWebcastURLResponse is the
        ''' type that carries a webCastURL value.
        ''' </summary>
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class CreateWebcastPINRequest
        
        ''' <summary>
        ''' This identifies the room whose webcast PIN is being set.
        ''' </summary>
        Private roomIDField As String
        
        ''' <summary>
        ''' The field is named pINField because the property is PIN. The element on the wire is PIN
        ''' in upper case, taken from the property, not the field.
        ''' </summary>
        Private pINField As String
        
        '''<remarks/>
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PIN() As String
            Get
                ' This returns the PIN exactly as assigned. No IsNullable is set here, so Nothing
                ' omits the PIN element, unlike the moderator PIN fields.
                Return Me.pINField
            End Get
            Set
                Me.pINField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class CreateWebcastPINResponse
        
        ''' <summary>
        ''' This receives the acknowledgement for setting the webcast PIN.
        ''' </summary>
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class RemoveWebcastURLRequest
        
        ''' <summary>
        ''' This identifies the room whose webcast URL is removed, and it is the only value sent.
        ''' </summary>
        Private roomIDField As String
        
        '''<remarks/>
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class RemoveWebcastURLResponse
        
        ''' <summary>
        ''' This holds the acknowledgement for removing the webcast URL.
        ''' </summary>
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class RemoveWebcastPINRequest
        
        ''' <summary>
        ''' The only data sent is roomID. The request names no PIN value, only the room.
        ''' </summary>
        Private roomIDField As String
        
        '''<remarks/>
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class RemoveWebcastPINResponse
        
        ''' <summary>
        ''' This holds the acknowledgement for removing the webcast PIN.
        ''' </summary>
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class GetWebcastURLRequest
        
        ''' <summary>
        ''' This identifies the room whose webcast URL is looked up, and it is sent as roomID.
        ''' </summary>
        Private roomIDField As String
        
        '''<remarks/>
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class GetWebcastURLResponse
        
        ''' <summary>
        ''' IsNullable is set on this property, so a reply element marked xsi:nil arrives here as
        ''' Nothing, and Nothing is written as a nil element if this object is serialized.
        ''' </summary>
        Private webCastURLField As String
        
        ''' <summary>
        ''' This value is meaningful only when hasWebCastPINFieldSpecified is True. Otherwise it
        ''' just holds the Boolean default of False.
        ''' </summary>
        Private hasWebCastPINField As Boolean
        
        ''' <summary>
        ''' XmlSerializer links this to hasWebCastPIN through the property named
        ''' hasWebCastPINSpecified. When reading, it sets the flag to True only if the element
        ''' appears. When writing, it emits the element only if the flag is True.
        ''' </summary>
        Private hasWebCastPINFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property webCastURL() As String
            Get
                ' This returns Nothing either when the reply marked the URL nil or when it left
                ' the element out. The two cases cannot be told apart after deserialization.
                Return Me.webCastURLField
            End Get
            Set
                Me.webCastURLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property hasWebCastPIN() As Boolean
            Get
                ' For example, a reply without the element gives False here with the Specified
                ' flag False, while a reply containing false gives False here with the flag True.
                Return Me.hasWebCastPINField
            End Get
            Set
                ' Setting this alone does not make the value serialize. The companion flag below
                ' must also be True.
                Me.hasWebCastPINField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hasWebCastPINSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag itself out of the XML. It exists only for the
                ' serializer and the calling code.
                Return Me.hasWebCastPINFieldSpecified
            End Get
            Set
                ' Code that builds this object by hand must set this to True after assigning
                ' hasWebCastPIN, or the value is dropped when serialized.
                Me.hasWebCastPINFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class GetUserNameRequest
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class GetUserNameResponse
        
        ''' <summary>
        ''' This is filled from the realUserName element of the reply. The matching request class
        ''' has no members, so no input is sent to choose which name comes back.
        ''' </summary>
        Private realUserNameField As String
        
        '''<remarks/>
        Public Property realUserName() As String
            Get
                Return Me.realUserNameField
            End Get
            Set
                Me.realUserNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class GetEntityByRoomKeyRequest
        
        ''' <summary>
        ''' This key is sent as the roomKey element and is the only input to the lookup. It is a
        ''' separate value from the roomID used elsewhere in this file.
        ''' </summary>
        Private roomKeyField As String
        
        '''<remarks/>
        Public Property roomKey() As String
            Get
                Return Me.roomKeyField
            End Get
            Set
                Me.roomKeyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class GetEntityByRoomKeyResponse
        
        ''' <summary>
        ''' This receives the Entity element found for the key. It stays Nothing when the reply
        ''' contains no Entity element.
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class GetInviteContentRequest
        
        ''' <summary>
        ''' This identifies the room whose invite content is requested.
        ''' </summary>
        Private roomIDField As String
        
        '''<remarks/>
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class GetInviteContentResponse
        
        ''' <summary>
        ''' This holds the reply's content element as a single string. The serializer returns the
        ''' text with XML entities already unescaped, so no further decoding of those is needed.
        ''' </summary>
        Private contentField As String
        
        '''<remarks/>
        Public Property content() As String
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class GetRoomProfilesResponse
        
        ''' <summary>
        ''' This has the same total-plus-array shape as GetRecordingProfilesResponse. The count is
        ''' always present, reads 0 when absent, and is not checked against the array.
        ''' </summary>
        Private totalField As Integer
        
        ''' <summary>
        ''' Each RoomProfile is a sibling roomProfile element with no wrapper. Nothing entries are
        ''' written as nil elements because IsNullable is set on the property.
        ''' </summary>
        Private roomProfileField() As RoomProfile
        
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
        <System.Xml.Serialization.XmlElementAttribute("roomProfile", IsNullable:=true)>  _
        Public Property roomProfile() As RoomProfile()
            Get
                ' This returns the array itself rather than a copy, so edits to its items affect
                ' this response object.
                Return Me.roomProfileField
            End Get
            Set
                Me.roomProfileField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.SerializableAttribute()>  _
    Public Class GetRoomProfileRequest
        
        ''' <summary>
        ''' This identifies a single room for a profile lookup. In contrast, GetRoomProfilesResponse
        ''' above returns an array together with a total.
        ''' </summary>
        Private roomIDField As String
        
        '''<remarks/>
        Public Property roomID() As String
            Get
                ' This returns the stored identifier unchanged, and Nothing until it is assigned.
                Return Me.roomIDField
            End Get
            Set
                ' As elsewhere, a value of Nothing omits the roomID element from the request,
                ' while an empty string sends it empty.
                Me.roomIDField = value
            End Set
        End Property
    End Class
End Namespace
