Namespace sForce
    
    ''' <summary>
    ''' Adds no members of its own; all fault data comes from ApiQueryFault. It lives in the fault
    ''' namespace, not the partner namespace, so a wrong namespace here would stop the fault detail
    ''' from matching this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:fault.partner.soap.sforce.com")>  _
    Public Class InvalidFieldFault
        Inherits ApiQueryFault
        
    End Class
    
    ''' <summary>
    ''' AnonymousType means no named schema type is emitted for this class; it is used only as a
    ''' SOAP header element in the partner namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class LoginScopeHeader
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for organizationId; it stays Nothing until assigned. Because its element
        ''' is not marked IsNullable, a Nothing value is left out of the header entirely, not sent
        ''' as a nil element.
        ''' </summary>
        Private organizationIdField As String
        
        ''' <summary>
        ''' Backing store for portalId. Like organizationId, a Nothing value is omitted from the
        ''' serialized header.
        ''' </summary>
        Private portalIdField As String
        
        ''' <summary>
        ''' Once any member sets Order, every serialized member must set it. The serializer then
        ''' writes and expects elements in exactly this sequence, so renumbering changes the wire
        ''' format.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property organizationId() As String
            Get
                ' Reading the property returns the field directly and raises no event; only
                ' assignments notify.
                Return Me.organizationIdField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads
                ' organizationId inside PropertyChanged already sees the new value.
                Me.organizationIdField = value
                Me.RaisePropertyChanged("organizationId")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 puts portalId after organizationId, so a header with both set serializes
        ''' organizationId first and portalId second.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property portalId() As String
            Get
                Return Me.portalIdField
            End Get
            Set
                Me.portalIdField = value
                Me.RaisePropertyChanged("portalId")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive the changed property's name as a string, so a subscriber that filters
        ''' by name must compare against the exact text passed to RaisePropertyChanged, such as
        ''' "portalId".
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters never need a null check.
        ''' The event fires on every assignment, including one that repeats the current value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on every call, with Me as the sender, so
            ' each handler can tell which header instance changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Header object whose two strings travel with the login call. The loginRequest CallOptions
    ''' field places it in the SOAP header, not the body. Unlike LoginScopeHeader, both of its
    ''' elements are nullable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class CallOptions
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for client. A Nothing value still produces a client element, because the
        ''' property is marked IsNullable.
        ''' </summary>
        Private clientField As String
        
        ''' <summary>
        ''' Backing store for defaultNamespace. It serializes the same way as client: Nothing
        ''' becomes a nil element.
        ''' </summary>
        Private defaultNamespaceField As String
        
        ''' <summary>
        ''' IsNullable makes a Nothing value serialize as an element marked xsi:nil="true" instead
        ''' of being left out of the header.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property client() As String
            Get
                ' Returns the stored value unchanged; the getter raises no event.
                Return Me.clientField
            End Get
            Set
                ' The field is assigned first, so a handler for "client" reads the updated value.
                Me.clientField = value
                Me.RaisePropertyChanged("client")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places defaultNamespace after client. Because IsNullable is set, a header with
        ''' neither value set still writes two elements, each marked nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property defaultNamespace() As String
            Get
                ' Plain read of the backing field with no notification.
                Return Me.defaultNamespaceField
            End Get
            Set
                ' The assignment happens before notification, as in every setter in this file.
                Me.defaultNamespaceField = value
                Me.RaisePropertyChanged("defaultNamespace")
            End Set
        End Property
        
        ''' <summary>
        ''' The same notification contract as the other header classes: one event, with the property
        ''' name as a string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the event for its own properties. No check is
        ''' needed for missing subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is always this CallOptions instance, and the argument carries the
            ' property name given by the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class is hidden from IntelliSense by default, but it is still public and used by the
    ''' generated client. Hand edits are lost when the service reference is regenerated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="login", WrapperNamespace:="urn:partner.soap.sforce.com", IsWrapped:=true)>  _
    Public Class loginRequest
        
        ''' <summary>
        ''' Both fields marked MessageHeader travel in the SOAP header, not the body. The username
        ''' and password below form the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
        Public LoginScopeHeader As LoginScopeHeader
        
        ''' <summary>
        ''' This field sits in the same partner namespace as LoginScopeHeader, so the service reads
        ''' both as partner header elements. When SoapClient.login is called, its CallOptions
        ''' argument is stored here unchanged.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
        Public CallOptions As CallOptions
        
        ''' <summary>
        ''' Order fixes username before password inside the login wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:partner.soap.sforce.com", Order:=0)>  _
        Public username As String
        
        ''' <summary>
        ''' Order 1 places password after username. The string goes into the body exactly as given;
        ''' this class neither encodes nor checks it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:partner.soap.sforce.com", Order:=1)>  _
        Public password As String
        
        ''' <summary>
        ''' Leaves all four members Nothing. The parameterless constructor lets the message
        ''' formatter create an empty instance and fill the members itself.
        ''' </summary>
        Public Sub New()
            ' The base is Object, so this call only completes construction.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' SoapClient.login uses this overload to bundle its four arguments into one message.
        ''' </summary>
        Public Sub New(ByVal LoginScopeHeader As LoginScopeHeader, ByVal CallOptions As CallOptions, ByVal username As String, ByVal password As String)
            MyBase.New
            ' Object references are stored as passed, so a header changed later by the caller is
            ' the same instance this request holds.
            Me.LoginScopeHeader = LoginScopeHeader
            Me.CallOptions = CallOptions
            Me.username = username
            ' Stored without trimming or validation; an empty or Nothing password is passed on as
            ' is.
            Me.password = password
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply body is read from a "loginResponse" wrapper in the partner namespace. A different
    ''' wrapper name or namespace would leave result unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="loginResponse", WrapperNamespace:="urn:partner.soap.sforce.com", IsWrapped:=true)>  _
    Public Class loginResponse
        
        ''' <summary>
        ''' Order 0 makes result the single body element read from inside the loginResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:partner.soap.sforce.com", Order:=0)>  _
        Public result As LoginResult
        
        ''' <summary>
        ''' Used when the reply is read. result stays Nothing until the body element is found and
        ''' deserialized into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets result directly; nothing in this class reads or validates the LoginResult.
        ''' </summary>
        Public Sub New(ByVal result As LoginResult)
            MyBase.New
            Me.result = result
        End Sub
    End Class
    
    ''' <summary>
    ''' Header carrying the session token. Callers copy LoginResult.sessionId into it and pass it to
    ''' SoapClient.query and SoapClient.update, whose request classes place it in the SOAP header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:partner.soap.sforce.com"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class SessionHeader
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for sessionId. Because the XmlElement attribute does not set IsNullable, a
        ''' Nothing value is left out of the header.
        ''' </summary>
        Private sessionIdField As String
        
        ''' <summary>
        ''' Mono's WCF writes message headers with the DataContractSerializer, not the XmlSerializer;
        ''' the DataContract and DataMember attributes make it write the same sessionId element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property sessionId() As String
            Get
                ' Returns the token exactly as stored; the getter does not check it.
                Return Me.sessionIdField
            End Get
            Set
                ' The field is updated before notification, so a handler that reads sessionId sees
                ' the new token.
                Me.sessionIdField = value
                Me.RaisePropertyChanged("sessionId")
            End Set
        End Property
        
        ''' <summary>
        ''' The event lets bound code notice when the session token is replaced, for example after a
        ''' fresh login.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' It raises the event for whatever name it is given; the setter passes "sessionId".
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Every assignment fires the event, even one that repeats the current token.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Named schema type with three elements, majorNumber, minorNumber and namespace, in that
    ''' order. Not being anonymous, it can appear as a typed element inside other messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class PackageVersion
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer fields default to 0 and are always written, because there is no Specified flag.
        ''' An unset version therefore goes out as 0.0 rather than being omitted.
        ''' </summary>
        Private majorNumberField As Integer
        
        ''' <summary>
        ''' Written right after majorNumber. For example, major 3 and minor 2 serialize as a
        ''' majorNumber element holding 3 followed by a minorNumber element holding 2.
        ''' </summary>
        Private minorNumberField As Integer
        
        ''' <summary>
        ''' Backing store for the namespace property. Unlike the two integers, a Nothing value here
        ''' is omitted from the output.
        ''' </summary>
        Private namespaceField As String
        
        ''' <summary>
        ''' Order 0 makes majorNumber the first child element of a PackageVersion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property majorNumber() As Integer
            Get
                ' Returns the stored integer, which is 0 when nothing has been assigned or read.
                Return Me.majorNumberField
            End Get
            Set
                ' Any Integer is accepted, including negative values; nothing here restricts the
                ' range.
                Me.majorNumberField = value
                Me.RaisePropertyChanged("majorNumber")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 puts minorNumber between majorNumber and namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property minorNumber() As Integer
            Get
                ' Returns the stored integer with no conversion.
                Return Me.minorNumberField
            End Get
            Set
                ' The field is written before notification, so handlers read the new minor number.
                Me.minorNumberField = value
                Me.RaisePropertyChanged("minorNumber")
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets are needed only because namespace is a Visual Basic keyword. The element
        ''' name and the name passed to RaisePropertyChanged stay "namespace".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property [namespace]() As String
            Get
                ' Returns the stored string with no processing.
                Return Me.namespaceField
            End Get
            Set
                ' It is assigned, then announced under the unbracketed name, which matches what
                ' subscribers see.
                Me.namespaceField = value
                Me.RaisePropertyChanged("namespace")
            End Set
        End Property
        
        ''' <summary>
        ''' The same event contract as the other data classes here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected access lets subclasses reuse the notification for their own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call allocates new event arguments that carry only the property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Header type with a single language element. AnonymousType means it is only ever written as a
    ''' header element, never referenced as a named schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class LocaleOptions
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for language. Being not IsNullable, a Nothing value drops the element.
        ''' </summary>
        Private languageField As String
        
        ''' <summary>
        ''' Order 0 on the only element still matters: it keeps the ordering rule satisfied if more
        ''' elements are added later.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property language() As String
            Get
                ' Returns the stored language string unchanged.
                Return Me.languageField
            End Get
            Set
                ' The value is stored as given, with no check against any list of languages.
                Me.languageField = value
                Me.RaisePropertyChanged("language")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers learn of changes to language through this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event under the given name; the setter always passes "language".
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Not anonymous, so this is a named schema type that can appear as an element of other types.
    ''' Nothing here checks that current stays at or below limit.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class LimitInfo
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both counts default to 0 when the element is missing, so a zero limit cannot be told
        ''' apart from an absent one. For example, current 150 with limit 1000 leaves 850 calls of
        ''' that type.
        ''' </summary>
        Private currentField As Integer
        
        ''' <summary>
        ''' Backing store for limit. Together with current, it gives the headroom left: limit minus
        ''' current.
        ''' </summary>
        Private limitField As Integer
        
        ''' <summary>
        ''' Backing store for type. Its text says which limit the two counts refer to.
        ''' </summary>
        Private typeField As String
        
        ''' <summary>
        ''' Order 0 means current is read first, then limit, then type, inside each LimitInfo
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property current() As Integer
            Get
                ' Returns the stored count; there is no computed remainder property.
                Return Me.currentField
            End Get
            Set
                ' Any Integer is stored, so a current above limit is kept as is.
                Me.currentField = value
                Me.RaisePropertyChanged("current")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places limit between current and type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property limit() As Integer
            Get
                ' Returns the stored maximum as read or assigned.
                Return Me.limitField
            End Get
            Set
                ' The new maximum is stored before notification.
                Me.limitField = value
                Me.RaisePropertyChanged("limit")
            End Set
        End Property
        
        ''' <summary>
        ''' This is a free-form string from the service. No set of allowed values is enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property type() As String
            Get
                ' Returns the string exactly as received.
                Return Me.typeField
            End Get
            Set
                ' Stored without normalizing case or whitespace.
                Me.typeField = value
                Me.RaisePropertyChanged("type")
            End Set
        End Property
        
        ''' <summary>
        ''' Lets a display bound to usage counts refresh when they are updated.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event for current, limit or type, using the name the setter passes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class LoginResult
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for serverUrl. SoapClient's own comment describes how this value is used
        ''' as the address of the next client.
        ''' </summary>
        Private serverUrlField As String
        
        ''' <summary>
        ''' Backing store for sessionId, the token that callers put into SessionHeader.
        ''' </summary>
        Private sessionIdField As String
        
        ''' <summary>
        ''' The endpoint that every call after login goes to.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property serverUrl() As String
            Get
                ' Returns the URL as received; it is not parsed or checked.
                Return Me.serverUrlField
            End Get
            Set
                ' The field is assigned first, then notification follows.
                Me.serverUrlField = value
                Me.RaisePropertyChanged("serverUrl")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent back in the SessionHeader of every call after login.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property sessionId() As String
            Get
                ' Returns the token exactly as the service sent it.
                Return Me.sessionIdField
            End Get
            Set
                ' Assigning the token raises the event for "sessionId".
                Me.sessionIdField = value
                Me.RaisePropertyChanged("sessionId")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised for both serverUrl and sessionId, distinguished by the property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected helper shared by both setters of this class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Root of the fault hierarchy. XmlInclude names ApiQueryFault so the serializer can recognise
    ''' that subtype when a fault is read into an ApiFault slot; ApiQueryFault in turn names
    ''' InvalidFieldFault, giving a three-level chain.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(ApiQueryFault)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:fault.partner.soap.sforce.com")>  _
    Public Class ApiFault
        
    End Class
    
    ''' <summary>
    ''' Middle level of the fault chain. It inherits from ApiFault and includes InvalidFieldFault,
    ''' so a fault typed as InvalidFieldFault can be deserialized wherever ApiFault or ApiQueryFault
    ''' is expected.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(InvalidFieldFault)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:fault.partner.soap.sforce.com")>  _
    Public Class ApiQueryFault
        Inherits ApiFault
        
    End Class
    
    ''' <summary>
    ''' A named type with no members. When one is read, its child elements do not map to any
    ''' property, so the XmlSerializer skips them and they are not kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class DescribeIcon
        
    End Class
    
    ''' <summary>
    ''' Adds no members of its own; everything it serializes comes from DescribeLayoutComponent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class FieldLayoutComponent
        Inherits DescribeLayoutComponent
        
    End Class
    
    ''' <summary>
    ''' Like FieldLayoutComponent, this subclass adds no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class ReportChartComponent
        Inherits DescribeLayoutComponent
        
    End Class
    
    ''' <summary>
    ''' The XmlSerializer writes an enum member's name as its text, so these names must match the
    ''' service's values exactly, case included. Reading text that matches no member throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Enum WebLinkWindowType
        
        ''' <summary>
        ''' The underlying values start at 0 and follow declaration order. Only the names go on the
        ''' wire, so reordering changes the numbers kept in memory but not the XML.
        ''' </summary>
        newWindow
        
        ''' <summary>
        ''' Serialized as the text "sidebar".
        ''' </summary>
        sidebar
        
        ''' <summary>
        ''' The name's camel case is the exact wire text.
        ''' </summary>
        noSidebar
        
        ''' <summary>
        ''' Serialized as "replace". The member name is a plain identifier, so it needs no brackets.
        ''' </summary>
        replace
        
        ''' <summary>
        ''' The last member, with underlying value 4.
        ''' </summary>
        onClickJavaScript
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Enum WebLinkPosition
        
        ''' <summary>
        ''' Written on the wire as "fullScreen"; renaming the member would change that text.
        ''' </summary>
        fullScreen
        
        ''' <summary>
        ''' The member named none is an ordinary value with underlying number 1. It is not the
        ''' enum's default, which is fullScreen at 0.
        ''' </summary>
        none
        
        ''' <summary>
        ''' Underlying value 2, written as "topLeft".
        ''' </summary>
        topLeft
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Enum WebLinkType
        
        ''' <summary>
        ''' The first member, so it is the default (0) for an unset WebLinkType field.
        ''' </summary>
        url
        
        ''' <summary>
        ''' The casing "sControl" is part of the wire value.
        ''' </summary>
        sControl
        
        ''' <summary>
        ''' Written as the text "javascript".
        ''' </summary>
        javascript
        
        ''' <summary>
        ''' Serialized as "page".
        ''' </summary>
        page
        
        ''' <summary>
        ''' The last member, with underlying value 4.
        ''' </summary>
        flow
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Enum layoutComponentType
        
        ''' <summary>
        ''' These members start with capitals because the wire text does; changing the case would
        ''' break matching on read.
        ''' </summary>
        ReportChart
        
        ''' <summary>
        ''' Serialized as "Field", a different string from fieldType's lowercase members.
        ''' </summary>
        Field
        
        ''' <summary>
        ''' Written as "Separator".
        ''' </summary>
        Separator
        
        ''' <summary>
        ''' The casing here is "SControl", unlike WebLinkType.sControl; each enum keeps its own wire
        ''' spelling.
        ''' </summary>
        SControl
        
        ''' <summary>
        ''' Serialized as "EmptySpace".
        ''' </summary>
        EmptySpace
        
        ''' <summary>
        ''' Written on the wire as "VisualforcePage".
        ''' </summary>
        VisualforcePage
        
        ''' <summary>
        ''' Serialized as "ExpandedLookup".
        ''' </summary>
        ExpandedLookup
        
        ''' <summary>
        ''' Written as "AuraComponent".
        ''' </summary>
        AuraComponent
        
        ''' <summary>
        ''' Serialized as "Canvas".
        ''' </summary>
        Canvas
        
        ''' <summary>
        ''' The last member, with underlying value 9.
        ''' </summary>
        CustomLink
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Enum TabOrderType
        
        ''' <summary>
        ''' The default (0) for an unset TabOrderType field.
        ''' </summary>
        LeftToRight
        
        ''' <summary>
        ''' Serialized as "TopToBottom".
        ''' </summary>
        TopToBottom
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Enum fieldType
        
        ''' <summary>
        ''' The brackets are needed only because String is a Visual Basic keyword. The wire text is
        ''' "string".
        ''' </summary>
        [string]
        
        ''' <summary>
        ''' Serialized as "picklist".
        ''' </summary>
        picklist
        
        ''' <summary>
        ''' Written as "multipicklist", one word in lower case.
        ''' </summary>
        multipicklist
        
        ''' <summary>
        ''' Serialized as "combobox".
        ''' </summary>
        combobox
        
        ''' <summary>
        ''' Written as "reference".
        ''' </summary>
        reference
        
        ''' <summary>
        ''' Serialized as "base64"; the encoding is not applied here.
        ''' </summary>
        base64
        
        ''' <summary>
        ''' Bracketed because Boolean is a keyword; the serialized text is "boolean".
        ''' </summary>
        [boolean]
        
        ''' <summary>
        ''' Written as "currency".
        ''' </summary>
        currency
        
        ''' <summary>
        ''' Serialized as "textarea".
        ''' </summary>
        textarea
        
        ''' <summary>
        ''' Not a Visual Basic keyword, so no brackets; written as "int".
        ''' </summary>
        int
        
        ''' <summary>
        ''' Bracketed because Double is a keyword; the text is "double".
        ''' </summary>
        [double]
        
        ''' <summary>
        ''' Serialized as "percent".
        ''' </summary>
        percent
        
        ''' <summary>
        ''' Written as "phone".
        ''' </summary>
        phone
        
        ''' <summary>
        ''' Lower-case "id" here, unlike soapType.ID, which maps to a prefixed name.
        ''' </summary>
        id
        
        ''' <summary>
        ''' Bracketed because Date is a keyword; serialized as "date".
        ''' </summary>
        [date]
        
        ''' <summary>
        ''' All lower case on the wire: "datetime", which differs from soapType's "xsd:dateTime".
        ''' </summary>
        datetime
        
        ''' <summary>
        ''' Serialized as "time".
        ''' </summary>
        time
        
        ''' <summary>
        ''' Written as "url".
        ''' </summary>
        url
        
        ''' <summary>
        ''' Serialized as "email".
        ''' </summary>
        email
        
        ''' <summary>
        ''' Written as "encryptedstring".
        ''' </summary>
        encryptedstring
        
        ''' <summary>
        ''' Serialized as the single lower-case word "datacategorygroupreference".
        ''' </summary>
        datacategorygroupreference
        
        ''' <summary>
        ''' Written as "location".
        ''' </summary>
        location
        
        ''' <summary>
        ''' Serialized as "address".
        ''' </summary>
        address
        
        ''' <summary>
        ''' The last member, written as "anyType".
        ''' </summary>
        anyType
    End Enum
    
    ''' <summary>
    ''' XmlEnum replaces each member's name on the wire with a prefixed text. For example, reading
    ''' "xsd:int" yields soapType.int, and writing soapType.dateTime produces "xsd:dateTime". The
    ''' prefix is part of the matched string, so an unprefixed "int" would not match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Enum soapType
        
        ''' <summary>
        ''' This member uses the "tns:" prefix rather than "xsd:". Its in-code name is ID, but the
        ''' matched text is "tns:ID".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("tns:ID")>  _
        ID
        
        ''' <summary>
        ''' The member name drops the prefix; the wire text is "xsd:base64Binary".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("xsd:base64Binary")>  _
        base64Binary
        
        ''' <summary>
        ''' The brackets are for the keyword; the mapped text is "xsd:boolean".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("xsd:boolean")>  _
        [boolean]
        
        ''' <summary>
        ''' Maps to "xsd:double".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("xsd:double")>  _
        [double]
        
        ''' <summary>
        ''' Maps to "xsd:int".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("xsd:int")>  _
        int
        
        ''' <summary>
        ''' Maps to "xsd:string".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("xsd:string")>  _
        [string]
        
        ''' <summary>
        ''' Maps to "xsd:date".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("xsd:date")>  _
        [date]
        
        ''' <summary>
        ''' Maps to "xsd:dateTime", with a capital T, unlike fieldType.datetime.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("xsd:dateTime")>  _
        dateTime
        
        ''' <summary>
        ''' Maps to "xsd:time".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("xsd:time")>  _
        time
        
        ''' <summary>
        ''' Maps to "xsd:anyType".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("xsd:anyType")>  _
        anyType
        
        ''' <summary>
        ''' This member and location use the "urn:" prefix, so they read as "urn:address" and
        ''' "urn:location".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("urn:address")>  _
        address
        
        ''' <summary>
        ''' The last member, mapped to "urn:location".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("urn:location")>  _
        location
    End Enum
    
    ''' <summary>
    ''' One record. The type and Id elements are fixed; every other field of the record travels as
    ''' an element of its own in Any, named after the field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.partner.soap.sforce.com")>  _
    Public Class sObject
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for type. It is an unchecked string naming the kind of record.
        ''' </summary>
        Private typeField As String
        
        ''' <summary>
        ''' Backing store for fieldsToNull; Nothing and an empty array both mean no field is
        ''' emptied.
        ''' </summary>
        Private fieldsToNullField() As String
        
        ''' <summary>
        ''' Backing store for Id. Because the property is IsNullable, a Nothing value serializes as
        ''' a nil Id element.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Holds every child element not matched by type, fieldsToNull or Id. On read, these are
        ''' the record's remaining fields; on write, they are emitted as they are.
        ''' </summary>
        Private anyField() As System.Xml.XmlElement
        
        ''' <summary>
        ''' Order 0 makes type the first element of each record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property type() As String
            Get
                ' Returns the stored type string unchanged.
                Return Me.typeField
            End Get
            Set
                ' The value is stored without checking it against any known list.
                Me.typeField = value
                Me.RaisePropertyChanged("type")
            End Set
        End Property
        
        ''' <summary>
        ''' Names of the fields that an update empties; a field left out of Any keeps its value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("fieldsToNull", IsNullable:=true, Order:=1)>  _
        Public Property fieldsToNull() As String()
            Get
                ' Returns the array reference itself, so changing its items affects this record
                ' without raising PropertyChanged.
                Return Me.fieldsToNullField
            End Get
            Set
                ' Only replacing the whole array raises the event; filling in items of the
                ' existing array does not.
                Me.fieldsToNullField = value
                Me.RaisePropertyChanged("fieldsToNull")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places Id after the fieldsToNull elements and before the open-ended Any content.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Id() As String
            Get
                ' Returns the record identifier as stored.
                Return Me.idField
            End Get
            Set
                ' The event name is "Id" with this exact casing, which differs from SaveResult's
                ' "id".
                Me.idField = value
                Me.RaisePropertyChanged("Id")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 with XmlAnyElement collects whatever follows Id. Each XmlElement is written
        ''' exactly as built, so the caller supplies each element's name, namespace and text.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyElementAttribute(Order:=3)>  _
        Public Property Any() As System.Xml.XmlElement()
            Get
                ' Returns the live array, so edits to its elements bypass notification.
                Return Me.anyField
            End Get
            Set
                ' The array is stored as given; Nothing means the record carries no extra fields.
                Me.anyField = value
                Me.RaisePropertyChanged("Any")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised for type, fieldsToNull, Id and Any.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected helper shared by the four setters of this class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class QueryResult
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for records, one sObject per element read.
        ''' </summary>
        Private recordsField() As sObject
        
        ''' <summary>
        ''' With XmlElement on an array, each record becomes a records element of its own, with no
        ''' wrapper. IsNullable lets a Nothing entry travel as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("records", IsNullable:=true, Order:=0)>  _
        Public Property records() As sObject()
            Get
                ' Returns the array reference held by this result.
                Return Me.recordsField
            End Get
            Set
                ' Replacing the array raises "records"; changing items inside it does not.
                Me.recordsField = value
                Me.RaisePropertyChanged("records")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only when the records array itself is replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected helper used by the records setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class SaveResult
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for errors. Each Error in it carries one message.
        ''' </summary>
        Private errorsField() As [Error]
        
        ''' <summary>
        ''' Backing store for id. The property is IsNullable, so a Nothing id is written as a nil
        ''' element.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Defaults to False, so a reply without a success element reads as a failure.
        ''' </summary>
        Private successField As Boolean
        
        ''' <summary>
        ''' Flat array: each Error is its own errors element. Because this one is not IsNullable,
        ''' Nothing entries are left out rather than sent as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("errors", Order:=0)>  _
        Public Property errors() As [Error]()
            Get
                ' Returns the array reference as stored.
                Return Me.errorsField
            End Get
            Set
                ' The whole array is replaced, then announced.
                Me.errorsField = value
                Me.RaisePropertyChanged("errors")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places id between the errors elements and success.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property id() As String
            Get
                ' Returns the identifier as received.
                Return Me.idField
            End Get
            Set
                ' The event name is lower-case "id", matching the property here.
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 makes success the last element, after any errors and the id.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property success() As Boolean
            Get
                ' Returns the stored flag.
                Return Me.successField
            End Get
            Set
                ' Stored, then announced under "success".
                Me.successField = value
                Me.RaisePropertyChanged("success")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised for errors, id and success.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected helper shared by the three setters of this class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The brackets are needed only because Error is a Visual Basic keyword. The serialized type
    ''' name is still "Error".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class [Error]
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for message. When the element is missing, it stays Nothing.
        ''' </summary>
        Private messageField As String
        
        ''' <summary>
        ''' Order 0 with no other members makes message the only child element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property message() As String
            Get
                ' Returns the stored text without changing it.
                Return Me.messageField
            End Get
            Set
                ' Stored as given, then announced.
                Me.messageField = value
                Me.RaisePropertyChanged("message")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised when the message is replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected helper used by the message setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The contract that SoapClient implements. ConfigurationName gives the name "sForce.Soap"
    ''' under which this contract can be matched in endpoint configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="urn:partner.soap.sforce.com", ConfigurationName:="sForce.Soap")>  _
    Public Interface Soap
        
        ''' <summary>
        ''' An empty Action sends a blank SOAP action, and ReplyAction "*" accepts a reply with any
        ''' action. SupportFaults lets the XmlSerializer format read the fault details of this
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function login(ByVal request As loginRequest) As loginResponse
        
        ''' <summary>
        ''' Same action and fault settings as login. The request and reply shapes come from
        ''' queryRequest and queryResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function query(ByVal request As queryRequest) As queryResponse
        
        ''' <summary>
        ''' Same settings again. Here a single request carries an array of records, and the reply
        ''' carries an array of results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function update(ByVal request As updateRequest) As updateResponse
    End Interface
    
    ''' <summary>
    ''' Request message for query. The body goes inside a "query" wrapper element in the partner
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="query", WrapperNamespace:="urn:partner.soap.sforce.com", IsWrapped:=true)>  _
    Public Class queryRequest
        
        ''' <summary>
        ''' The session token travels in the SOAP header, separate from the query text in the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        ''' <summary>
        ''' The only body element. It is passed unchanged; nothing here parses or checks it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:partner.soap.sforce.com", Order:=0)>  _
        Public queryString As String
        
        ''' <summary>
        ''' Leaves both members Nothing for the formatter to fill.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps SoapClient.query's arguments into one message.
        ''' </summary>
        Public Sub New(ByVal SessionHeader As SessionHeader, ByVal queryString As String)
            MyBase.New
            ' The caller's SessionHeader instance is stored by reference.
            Me.SessionHeader = SessionHeader
            ' The query string is stored exactly as given.
            Me.queryString = queryString
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for query. Its body is read from inside a "queryResponse" wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="queryResponse", WrapperNamespace:="urn:partner.soap.sforce.com", IsWrapped:=true)>  _
    Public Class queryResponse
        
        ''' <summary>
        ''' The single body member; a missing element leaves it Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:partner.soap.sforce.com", Order:=0)>  _
        Public result As QueryResult
        
        ''' <summary>
        ''' Leaves result Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets result directly, with no checks.
        ''' </summary>
        Public Sub New(ByVal result As QueryResult)
            MyBase.New
            ' Holds the QueryResult that SoapClient.query returns.
            Me.result = result
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for update. The body goes inside an "update" wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="update", WrapperNamespace:="urn:partner.soap.sforce.com", IsWrapped:=true)>  _
    Public Class updateRequest
        
        ''' <summary>
        ''' It carries the session token in the header, just as queryRequest does.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
        Public SessionHeader As SessionHeader
        
        ''' <summary>
        ''' Each record becomes its own sObjects element inside the update wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:partner.soap.sforce.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("sObjects")>  _
        Public sObjects() As sObject
        
        ''' <summary>
        ''' Leaves both members Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Bundles SoapClient.update's arguments.
        ''' </summary>
        Public Sub New(ByVal SessionHeader As SessionHeader, ByVal sObjects() As sObject)
            MyBase.New
            Me.SessionHeader = SessionHeader
            ' The array reference is stored, not copied, so changes the caller makes before
            ' sending are included.
            Me.sObjects = sObjects
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for update, read from inside an "updateResponse" wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="updateResponse", WrapperNamespace:="urn:partner.soap.sforce.com", IsWrapped:=true)>  _
    Public Class updateResponse
        
        ''' <summary>
        ''' Each result element in the reply becomes one SaveResult in this array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:partner.soap.sforce.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("result")>  _
        Public result() As SaveResult
        
        ''' <summary>
        ''' Leaves result Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array as the reply's results.
        ''' </summary>
        Public Sub New(ByVal result() As SaveResult)
            MyBase.New
            Me.result = result
        End Sub
    End Class
    
    ''' <summary>
    ''' The client of the Partner API. Login goes to the login endpoint; the calls after it go to a
    ''' client made for the serverUrl that login returned, with its sessionId in SessionHeader.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class SoapClient
        Inherits System.ServiceModel.ClientBase(Of Soap)
        Implements Soap
        
        ''' <summary>
        ''' Binding and address come from the caller. After login, a second client is built with the
        ''' returned serverUrl as its EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' An explicit implementation of Soap.login under a different name. It keeps the
        ''' message-contract form off the public surface and leaves the name login free for the
        ''' four-argument overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function sForce_Soap_login(ByVal request As loginRequest) As loginResponse Implements Soap.login
            ' ClientBase.Channel supplies the proxy, and the channel opens implicitly on first
            ' use. Any fault or communication error raised here propagates to the caller.
            Return MyBase.Channel.login(request)
        End Function
        
        ''' <summary>
        ''' Builds the wrapped request, sends it through the channel and unwraps the reply. For
        ''' example, login(Nothing, Nothing, user, pass) sends only the body with no header values.
        ''' </summary>
        Public Function login(ByVal LoginScopeHeader As LoginScopeHeader, ByVal CallOptions As CallOptions, ByVal username As String, ByVal password As String) As LoginResult
            Dim inValue As loginRequest = New loginRequest(LoginScopeHeader, CallOptions, username, password)
            ' The cast to Soap is needed to reach sForce_Soap_login, because calling login on Me
            ' would resolve to this public overload, which takes four arguments.
            Dim retVal As loginResponse = CType(Me,Soap).login(inValue)
            ' Returns only the LoginResult; the loginResponse wrapper is discarded.
            Return retVal.result
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function sForce_Soap_query(ByVal request As queryRequest) As queryResponse Implements Soap.query
            ' Delegates to the channel proxy, which serializes queryRequest and sends it.
            Return MyBase.Channel.query(request)
        End Function
        
        ''' <summary>
        ''' Takes the header and query text, sends one query call and returns the QueryResult from
        ''' the reply.
        ''' </summary>
        Public Function query(ByVal SessionHeader As SessionHeader, ByVal queryString As String) As QueryResult
            Dim inValue As queryRequest = New queryRequest(SessionHeader, queryString)
            ' The cast routes the call through sForce_Soap_query, the interface implementation.
            Dim retVal As queryResponse = CType(Me,Soap).query(inValue)
            ' This is Nothing if the reply body held no result element.
            Return retVal.result
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function sForce_Soap_update(ByVal request As updateRequest) As updateResponse Implements Soap.update
            ' Delegates to the channel proxy, which serializes updateRequest and sends it.
            Return MyBase.Channel.update(request)
        End Function
        
        ''' <summary>
        ''' Sends all given records in one call and returns the reply's SaveResult array unwrapped.
        ''' </summary>
        Public Function update(ByVal SessionHeader As SessionHeader, ByVal sObjects() As sObject) As SaveResult()
            Dim inValue As updateRequest = New updateRequest(SessionHeader, sObjects)
            ' The cast routes the call through sForce_Soap_update, the interface implementation.
            Dim retVal As updateResponse = CType(Me,Soap).update(inValue)
            ' The array is returned as received; nothing here pairs the results with the records
            ' that were sent.
            Return retVal.result
        End Function
    End Class
    
End Namespace
