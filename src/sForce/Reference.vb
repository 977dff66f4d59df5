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
        
        Private organizationIdField As String
        
        Private portalIdField As String
        
        ''' <summary>
        ''' Once any member sets Order, every serialized member must set it. The serializer then
        ''' writes and expects elements in exactly this sequence, so renumbering changes the wire
        ''' format.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property organizationId() As String
            Get
                Return Me.organizationIdField
            End Get
            Set
                Me.organizationIdField = value
                Me.RaisePropertyChanged("organizationId")
            End Set
        End Property
        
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters never need a null check.
        ''' The event fires on every assignment, including one that repeats the current value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class CallOptions
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private clientField As String
        
        Private defaultNamespaceField As String
        
        ''' <summary>
        ''' IsNullable makes a Nothing value serialize as an element marked xsi:nil="true" instead
        ''' of being left out of the header.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property client() As String
            Get
                Return Me.clientField
            End Get
            Set
                Me.clientField = value
                Me.RaisePropertyChanged("client")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property defaultNamespace() As String
            Get
                Return Me.defaultNamespaceField
            End Get
            Set
                Me.defaultNamespaceField = value
                Me.RaisePropertyChanged("defaultNamespace")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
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
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
        Public CallOptions As CallOptions
        
        ''' <summary>
        ''' Order fixes username before password inside the login wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:partner.soap.sforce.com", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:partner.soap.sforce.com", Order:=1)>  _
        Public password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoginScopeHeader As LoginScopeHeader, ByVal CallOptions As CallOptions, ByVal username As String, ByVal password As String)
            MyBase.New
            Me.LoginScopeHeader = LoginScopeHeader
            Me.CallOptions = CallOptions
            Me.username = username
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
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:partner.soap.sforce.com", Order:=0)>  _
        Public result As LoginResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal result As LoginResult)
            MyBase.New
            Me.result = result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class SessionHeader
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private sessionIdField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property sessionId() As String
            Get
                Return Me.sessionIdField
            End Get
            Set
                Me.sessionIdField = value
                Me.RaisePropertyChanged("sessionId")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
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
        
        Private minorNumberField As Integer
        
        Private namespaceField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property majorNumber() As Integer
            Get
                Return Me.majorNumberField
            End Get
            Set
                Me.majorNumberField = value
                Me.RaisePropertyChanged("majorNumber")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property minorNumber() As Integer
            Get
                Return Me.minorNumberField
            End Get
            Set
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
                Return Me.namespaceField
            End Get
            Set
                Me.namespaceField = value
                Me.RaisePropertyChanged("namespace")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class LocaleOptions
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private languageField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property language() As String
            Get
                Return Me.languageField
            End Get
            Set
                Me.languageField = value
                Me.RaisePropertyChanged("language")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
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
        
        Private limitField As Integer
        
        Private typeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property current() As Integer
            Get
                Return Me.currentField
            End Get
            Set
                Me.currentField = value
                Me.RaisePropertyChanged("current")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property limit() As Integer
            Get
                Return Me.limitField
            End Get
            Set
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
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("type")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
