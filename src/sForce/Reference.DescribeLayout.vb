' Holds the classes that XmlSerializer maps to and from elements in the
' urn:partner.soap.sforce.com namespace to describe a layout: a section holds rows, a row holds
' items, an item holds components, and a CustomLinkComponent wraps a button. Every property setter
' stores its value and then calls the class's RaisePropertyChanged, so INotifyPropertyChanged
' listeners see each assignment. Optional value-type members are paired with an XSpecified flag
' that the serializer reads to decide whether to write the element, and sets when it reads one.
' Order attributes fix the element sequence that the serializer writes and expects back.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' Describes one button or web link. Option Strict Off lets callers assign loosely typed values
    ''' to these properties. The XmlType namespace is the one each of its elements is written in.
    ''' DebuggerStepThrough makes the debugger step over all of these property bodies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class DescribeLayoutButton
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for behavior. It is paired with behaviorFieldSpecified, which alone
        ''' decides whether the element appears in the output.
        ''' </summary>
        Private behaviorField As System.Nullable(Of WebLinkWindowType)
        
        ''' <summary>
        ''' Defaults to False, so a new instance writes no behavior element until this is set to
        ''' True. Assigning behavior does not change this flag.
        ''' </summary>
        Private behaviorFieldSpecified As Boolean
        
        Private contentField As String
        
        ''' <summary>
        ''' Nullable enum backing contentSource. It works with contentSourceFieldSpecified the same
        ''' way behavior works with its flag.
        ''' </summary>
        Private contentSourceField As System.Nullable(Of WebLinkType)
        
        Private contentSourceFieldSpecified As Boolean
        
        ''' <summary>
        ''' A plain Boolean with no Specified partner, so it is always serialized and is False when
        ''' never set. The same holds for overriddenField.
        ''' </summary>
        Private customField As Boolean
        
        Private encodingField As String
        
        ''' <summary>
        ''' Nullable height. Together with heightFieldSpecified it separates three cases: omitted,
        ''' nil, or a number.
        ''' </summary>
        Private heightField As System.Nullable(Of Integer)
        
        Private heightFieldSpecified As Boolean
        
        ''' <summary>
        ''' Array of icons. Nothing here means no icon elements are written.
        ''' </summary>
        Private iconsField() As DescribeIcon
        
        Private labelField As String
        
        ''' <summary>
        ''' Nullable Boolean with no Specified flag. Because its property has IsNullable true,
        ''' Nothing is written as a nil element rather than left out. The same holds for the other
        ''' window flags below.
        ''' </summary>
        Private menubarField As System.Nullable(Of Boolean)
        
        Private nameField As String
        
        Private overriddenField As Boolean
        
        Private resizeableField As System.Nullable(Of Boolean)
        
        Private scrollbarsField As System.Nullable(Of Boolean)
        
        Private showsLocationField As System.Nullable(Of Boolean)
        
        Private showsStatusField As System.Nullable(Of Boolean)
        
        Private toolbarField As System.Nullable(Of Boolean)
        
        Private urlField As String
        
        ''' <summary>
        ''' Width has the same three-way encoding as height, through widthFieldSpecified.
        ''' </summary>
        Private widthField As System.Nullable(Of Integer)
        
        Private widthFieldSpecified As Boolean
        
        Private windowPositionField As System.Nullable(Of WebLinkPosition)
        
        Private windowPositionFieldSpecified As Boolean
        
        ''' <summary>
        ''' When behaviorSpecified is False, no element is written whatever this holds. When the
        ''' flag is True and the value is Nothing, a nil element is written. Order 0 puts it first
        ''' among the button's elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property behavior() As System.Nullable(Of WebLinkWindowType)
            Get
                Return Me.behaviorField
            End Get
            Set
                Me.behaviorField = value
                ' Raised after the field is assigned, so a handler that reads behavior sees the
                ' new value.
                Me.RaisePropertyChanged("behavior")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML itself. The serializer links it to behavior
        ''' through the name pattern of property name plus Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property behaviorSpecified() As Boolean
            Get
                Return Me.behaviorFieldSpecified
            End Get
            Set
                ' Changing the flag also notifies listeners, under the flag's own name rather than
                ' behavior.
                Me.behaviorFieldSpecified = value
                Me.RaisePropertyChanged("behaviorSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property content() As String
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
                Me.RaisePropertyChanged("content")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property contentSource() As System.Nullable(Of WebLinkType)
            Get
                Return Me.contentSourceField
            End Get
            Set
                Me.contentSourceField = value
                Me.RaisePropertyChanged("contentSource")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property contentSourceSpecified() As Boolean
            Get
                Return Me.contentSourceFieldSpecified
            End Get
            Set
                Me.contentSourceFieldSpecified = value
                Me.RaisePropertyChanged("contentSourceSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' No IsNullable here, because a Boolean can never be Nothing. The element is always
        ''' written at position 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property custom() As Boolean
            Get
                Return Me.customField
            End Get
            Set
                Me.customField = value
                Me.RaisePropertyChanged("custom")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property encoding() As String
            Get
                Return Me.encodingField
            End Get
            Set
                Me.encodingField = value
                Me.RaisePropertyChanged("encoding")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property height() As System.Nullable(Of Integer)
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
                Me.RaisePropertyChanged("height")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for height to be serialized at all. On reading, the serializer sets it to
        ''' True when a height element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property heightSpecified() As Boolean
            Get
                Return Me.heightFieldSpecified
            End Get
            Set
                Me.heightFieldSpecified = value
                Me.RaisePropertyChanged("heightSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Naming the element on an array property writes each DescribeIcon as a sibling icons
        ''' element directly inside the button, with no wrapper element around them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("icons", Order:=6)>  _
        Public Property icons() As DescribeIcon()
            Get
                Return Me.iconsField
            End Get
            Set
                Me.iconsField = value
                Me.RaisePropertyChanged("icons")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
                Me.RaisePropertyChanged("label")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property menubar() As System.Nullable(Of Boolean)
            Get
                Return Me.menubarField
            End Get
            Set
                Me.menubarField = value
                Me.RaisePropertyChanged("menubar")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        ''' <summary>
        ''' Like custom, this is always written. A False value cannot be told apart from an unset
        ''' one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property overridden() As Boolean
            Get
                Return Me.overriddenField
            End Get
            Set
                Me.overriddenField = value
                Me.RaisePropertyChanged("overridden")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property resizeable() As System.Nullable(Of Boolean)
            Get
                Return Me.resizeableField
            End Get
            Set
                Me.resizeableField = value
                Me.RaisePropertyChanged("resizeable")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property scrollbars() As System.Nullable(Of Boolean)
            Get
                Return Me.scrollbarsField
            End Get
            Set
                Me.scrollbarsField = value
                Me.RaisePropertyChanged("scrollbars")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property showsLocation() As System.Nullable(Of Boolean)
            Get
                Return Me.showsLocationField
            End Get
            Set
                Me.showsLocationField = value
                Me.RaisePropertyChanged("showsLocation")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property showsStatus() As System.Nullable(Of Boolean)
            Get
                Return Me.showsStatusField
            End Get
            Set
                Me.showsStatusField = value
                Me.RaisePropertyChanged("showsStatus")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property toolbar() As System.Nullable(Of Boolean)
            Get
                Return Me.toolbarField
            End Get
            Set
                Me.toolbarField = value
                Me.RaisePropertyChanged("toolbar")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
                Me.RaisePropertyChanged("url")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 17 places width just before windowPosition. Reordering these numbers changes the
        ''' sequence of elements that a reader expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property width() As System.Nullable(Of Integer)
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
                Me.RaisePropertyChanged("width")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True alongside assigning width, or the width value is silently dropped from
        ''' the output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property widthSpecified() As Boolean
            Get
                Return Me.widthFieldSpecified
            End Get
            Set
                Me.widthFieldSpecified = value
                Me.RaisePropertyChanged("widthSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element, at Order 18. It is written only when windowPositionSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property windowPosition() As System.Nullable(Of WebLinkPosition)
            Get
                Return Me.windowPositionField
            End Get
            Set
                Me.windowPositionField = value
                Me.RaisePropertyChanged("windowPosition")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property windowPositionSpecified() As Boolean
            Get
                Return Me.windowPositionFieldSpecified
            End Get
            Set
                Me.windowPositionFieldSpecified = value
                Me.RaisePropertyChanged("windowPositionSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Shared by every property in this class. Listeners receive the exact property name passed
        ''' to RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes can notify through it. RaiseEvent does nothing when no
        ''' handler is attached. The event fires on every assignment, even one that stores an
        ''' unchanged value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One section of a layout. It holds its rows and the section's display settings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class DescribeLayoutSection
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Plain Integer, always serialized, and 0 when never set.
        ''' </summary>
        Private columnsField As Integer
        
        Private headingField As String
        
        ''' <summary>
        ''' Each DescribeLayoutRow is written as a repeated layoutRows element with no wrapper.
        ''' Nothing writes none.
        ''' </summary>
        Private layoutRowsField() As DescribeLayoutRow
        
        ''' <summary>
        ''' Set independently of layoutRows. Nothing here checks that rows matches the array's
        ''' length.
        ''' </summary>
        Private rowsField As Integer
        
        ''' <summary>
        ''' In this class, tabOrder is the TabOrderType enum. In DescribeLayoutComponent, a member
        ''' with the same name is a plain Integer.
        ''' </summary>
        Private tabOrderField As TabOrderType
        
        ''' <summary>
        ''' Always written, even when False, because it has no Specified flag.
        ''' </summary>
        Private useCollapsibleSectionField As Boolean
        
        Private useHeadingField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property columns() As Integer
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
                Me.RaisePropertyChanged("columns")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property heading() As String
            Get
                Return Me.headingField
            End Get
            Set
                Me.headingField = value
                Me.RaisePropertyChanged("heading")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("layoutRows", Order:=2)>  _
        Public Property layoutRows() As DescribeLayoutRow()
            Get
                Return Me.layoutRowsField
            End Get
            Set
                Me.layoutRowsField = value
                Me.RaisePropertyChanged("layoutRows")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property rows() As Integer
            Get
                Return Me.rowsField
            End Get
            Set
                Me.rowsField = value
                Me.RaisePropertyChanged("rows")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property tabOrder() As TabOrderType
            Get
                Return Me.tabOrderField
            End Get
            Set
                Me.tabOrderField = value
                Me.RaisePropertyChanged("tabOrder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property useCollapsibleSection() As Boolean
            Get
                Return Me.useCollapsibleSectionField
            End Get
            Set
                Me.useCollapsibleSectionField = value
                Me.RaisePropertyChanged("useCollapsibleSection")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property useHeading() As Boolean
            Get
                Return Me.useHeadingField
            End Get
            Set
                Me.useHeadingField = value
                Me.RaisePropertyChanged("useHeading")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One row within a section. It holds the items that sit side by side in that row.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class DescribeLayoutRow
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Items in this row, written as repeated layoutItems elements.
        ''' </summary>
        Private layoutItemsField() As DescribeLayoutItem
        
        ''' <summary>
        ''' Stored as given. It is not derived from or checked against layoutItems.Length, so the
        ''' two can disagree.
        ''' </summary>
        Private numItemsField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute("layoutItems", Order:=0)>  _
        Public Property layoutItems() As DescribeLayoutItem()
            Get
                Return Me.layoutItemsField
            End Get
            Set
                Me.layoutItemsField = value
                Me.RaisePropertyChanged("layoutItems")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property numItems() As Integer
            Get
                Return Me.numItemsField
            End Get
            Set
                Me.numItemsField = value
                Me.RaisePropertyChanged("numItems")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One cell of a row. It holds the cell's label, its editability and required flags, and the
    ''' components shown inside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class DescribeLayoutItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Editability is tracked separately for new and for updated records. Both are always
        ''' serialized.
        ''' </summary>
        Private editableForNewField As Boolean
        
        Private editableForUpdateField As Boolean
        
        Private labelField As String
        
        ''' <summary>
        ''' An entry in this array may be a subclass of DescribeLayoutComponent. The XmlInclude list
        ''' on that class lets the serializer write and read those entries through this array.
        ''' </summary>
        Private layoutComponentsField() As DescribeLayoutComponent
        
        ''' <summary>
        ''' Always written. It is False unless set.
        ''' </summary>
        Private placeholderField As Boolean
        
        Private requiredField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property editableForNew() As Boolean
            Get
                Return Me.editableForNewField
            End Get
            Set
                Me.editableForNewField = value
                Me.RaisePropertyChanged("editableForNew")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property editableForUpdate() As Boolean
            Get
                Return Me.editableForUpdateField
            End Get
            Set
                Me.editableForUpdateField = value
                Me.RaisePropertyChanged("editableForUpdate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
                Me.RaisePropertyChanged("label")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("layoutComponents", Order:=3)>  _
        Public Property layoutComponents() As DescribeLayoutComponent()
            Get
                Return Me.layoutComponentsField
            End Get
            Set
                Me.layoutComponentsField = value
                Me.RaisePropertyChanged("layoutComponents")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property placeholder() As Boolean
            Get
                Return Me.placeholderField
            End Get
            Set
                Me.placeholderField = value
                Me.RaisePropertyChanged("placeholder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property required() As Boolean
            Get
                Return Me.requiredField
            End Get
            Set
                Me.requiredField = value
                Me.RaisePropertyChanged("required")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' XmlInclude registers each listed subclass with the serializer. An element whose runtime type
    ''' is one of them is written with an xsi:type marker, and on reading that marker picks the
    ''' class to create.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomLinkComponent)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReportChartComponent)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FieldLayoutComponent))>  _
    Public Class DescribeLayoutComponent
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Plain Integer, always written, 0 by default.
        ''' </summary>
        Private displayLinesField As Integer
        
        ''' <summary>
        ''' An Integer here, unlike the TabOrderType enum used by DescribeLayoutSection.
        ''' </summary>
        Private tabOrderField As Integer
        
        ''' <summary>
        ''' Required enum element with no Specified flag, so it is always written.
        ''' </summary>
        Private typeField As layoutComponentType
        
        Private valueField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property displayLines() As Integer
            Get
                Return Me.displayLinesField
            End Get
            Set
                Me.displayLinesField = value
                Me.RaisePropertyChanged("displayLines")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property tabOrder() As Integer
            Get
                Return Me.tabOrderField
            End Get
            Set
                Me.tabOrderField = value
                Me.RaisePropertyChanged("tabOrder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property type() As layoutComponentType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("type")
            End Set
        End Property
        
        ''' <summary>
        ''' The only element here with IsNullable. A Nothing value is written as a nil element
        ''' rather than omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside Set, the name value refers to the incoming argument, not to this
                ' property. The line therefore stores the new string.
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared here and inherited by subclasses, which raise it only through
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A layout component that carries a button. When it sits in a DescribeLayoutItem's component
    ''' array, the serializer writes it with an xsi:type marker thanks to the base class's
    ''' XmlInclude list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class CustomLinkComponent
        Inherits DescribeLayoutComponent
        
        ''' <summary>
        ''' Holds one DescribeLayoutButton as a nested element, or Nothing.
        ''' </summary>
        Private customLinkField As DescribeLayoutButton
        
        ''' <summary>
        ''' Order 0 counts only among this class's own elements. The serializer writes the four
        ''' inherited elements first and then customLink.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property customLink() As DescribeLayoutButton
            Get
                Return Me.customLinkField
            End Get
            Set
                Me.customLinkField = value
                ' Uses the inherited protected helper, so listeners of the base class's
                ' PropertyChanged event see customLink changes too.
                Me.RaisePropertyChanged("customLink")
            End Set
        End Property
    End Class
End Namespace
