' Declares XML-serializable data classes for field descriptions, filtered-lookup settings,
' picklist entries and named layouts in the partner SOAP namespace. Each class is built as private
' backing fields wrapped by public properties. XmlSerializer reads and writes each property as a
' child element in the sequence fixed by its Order value, and it calls the setters while reading.
' Every setter stores its value and then raises PropertyChanged with the property's own name, so
' bound views refresh whether the change came from code or from deserialization. Field holds a
' FilteredLookupInfo and an array of PicklistEntry, which ties the classes into one tree, and some
' of its Boolean and Integer members carry a paired Specified flag that decides whether their
' element is written at all.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' Describes one field, with each property mapped to one child element and filled in Order
    ''' sequence when a response is read. Boolean, Integer and enum properties without a Specified
    ''' partner are always written, falling back to False, 0 or the zero enum member when never set.
    ''' The ten with a partner are written only when that flag is True.
    ''' </summary>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class Field
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields start at the type defaults: False for Boolean, 0 for Integer, Nothing for
        ''' strings, arrays and objects. A Field built in code therefore serializes those defaults
        ''' for every unassigned value-type property that has no Specified partner.
        ''' </summary>
        Private autoNumberField As Boolean
        
        Private byteLengthField As Integer
        
        Private calculatedField As Boolean
        
        Private calculatedFormulaField As String
        
        Private cascadeDeleteField As Boolean
        
        ''' <summary>
        ''' Specified flags are kept apart from the values they qualify. The serializer sets a flag
        ''' to True when the matching element is read and checks it before writing, so a False flag
        ''' means the element is treated as absent whatever cascadeDeleteField holds.
        ''' </summary>
        Private cascadeDeleteFieldSpecified As Boolean
        
        Private caseSensitiveField As Boolean
        
        Private controllerNameField As String
        
        Private createableField As Boolean
        
        Private customField As Boolean
        
        Private defaultValueFormulaField As String
        
        Private defaultedOnCreateField As Boolean
        
        Private dependentPicklistField As Boolean
        
        Private dependentPicklistFieldSpecified As Boolean
        
        Private deprecatedAndHiddenField As Boolean
        
        Private digitsField As Integer
        
        Private displayLocationInDecimalField As Boolean
        
        Private displayLocationInDecimalFieldSpecified As Boolean
        
        Private externalIdField As Boolean
        
        Private externalIdFieldSpecified As Boolean
        
        Private extraTypeInfoField As String
        
        Private filterableField As Boolean
        
        ''' <summary>
        ''' Holds a nested object that is written as its own element subtree; see the IsNullable
        ''' note on its property for how Nothing is written.
        ''' </summary>
        Private filteredLookupInfoField As FilteredLookupInfo
        
        Private groupableField As Boolean
        
        Private htmlFormattedField As Boolean
        
        Private htmlFormattedFieldSpecified As Boolean
        
        Private idLookupField As Boolean
        
        Private inlineHelpTextField As String
        
        Private labelField As String
        
        Private lengthField As Integer
        
        Private maskField As String
        
        Private maskTypeField As String
        
        ''' <summary>
        ''' Backs the name property. The suffix exists because VB names are case-insensitive and
        ''' nameField is already the Boolean property declared further down, so a field called
        ''' nameField would clash with it.
        ''' </summary>
        Private nameField1 As String
        
        ''' <summary>
        ''' Backs the Boolean nameField property, separate from the string held in nameField1.
        ''' </summary>
        Private nameFieldField As Boolean
        
        Private namePointingField As Boolean
        
        Private namePointingFieldSpecified As Boolean
        
        Private nillableField As Boolean
        
        Private permissionableField As Boolean
        
        ''' <summary>
        ''' Stored as a plain array reference, so code that changes an element in place bypasses the
        ''' setter and no PropertyChanged is raised for that change.
        ''' </summary>
        Private picklistValuesField() As PicklistEntry
        
        Private precisionField As Integer
        
        Private queryByDistanceField As Boolean
        
        Private referenceToField() As String
        
        Private relationshipNameField As String
        
        ''' <summary>
        ''' Paired with relationshipOrderFieldSpecified so that an absent element can be told apart
        ''' from an explicit 0.
        ''' </summary>
        Private relationshipOrderField As Integer
        
        Private relationshipOrderFieldSpecified As Boolean
        
        Private restrictedDeleteField As Boolean
        
        Private restrictedDeleteFieldSpecified As Boolean
        
        Private restrictedPicklistField As Boolean
        
        Private scaleField As Integer
        
        ''' <summary>
        ''' Enum-typed and without a Specified flag, so it is always written; before assignment it
        ''' holds the enum's zero-valued member.
        ''' </summary>
        Private soapTypeField As soapType
        
        Private sortableField As Boolean
        
        Private sortableFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same rule as soapTypeField: written every time, holding the enum's zero-valued member
        ''' until set.
        ''' </summary>
        Private typeField As fieldType
        
        Private uniqueField As Boolean
        
        Private updateableField As Boolean
        
        Private writeRequiresMasterReadField As Boolean
        
        Private writeRequiresMasterReadFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values set the element sequence both when writing and when reading. XmlSerializer
        ''' requires Order on either all or none of a type's serialized members, so any new property
        ''' here needs its own Order, and the later numbers must shift to keep the sequence intact.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property autoNumber() As Boolean
            Get
                Return Me.autoNumberField
            End Get
            Set
                Me.autoNumberField = value
                ' Raised after the store, so a handler that reads autoNumber sees the new value.
                ' No comparison is made, so assigning the same value again still raises the event.
                Me.RaisePropertyChanged("autoNumber")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property byteLength() As Integer
            Get
                Return Me.byteLengthField
            End Get
            Set
                Me.byteLengthField = value
                ' The string passed must match the property name exactly, since listeners match
                ' notifications by that name; a misspelling here leaves bound views stale without
                ' any error.
                Me.RaisePropertyChanged("byteLength")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property calculated() As Boolean
            Get
                Return Me.calculatedField
            End Get
            Set
                Me.calculatedField = value
                Me.RaisePropertyChanged("calculated")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property calculatedFormula() As String
            Get
                Return Me.calculatedFormulaField
            End Get
            Set
                ' Strings have no Specified flag: Nothing omits the element on write, while an
                ' empty string writes an empty element, so the two round-trip differently.
                Me.calculatedFormulaField = value
                Me.RaisePropertyChanged("calculatedFormula")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: with cascadeDelete = True but cascadeDeleteSpecified = False, no cascadeDelete
        ''' element is written at all; both must be set for True to reach the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property cascadeDelete() As Boolean
            Get
                Return Me.cascadeDeleteField
            End Get
            Set
                Me.cascadeDeleteField = value
                Me.RaisePropertyChanged("cascadeDelete")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself from becoming an element. XmlSerializer links it to
        ''' cascadeDelete purely by the property-name-plus-Specified pattern, so renaming either
        ''' side silently breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cascadeDeleteSpecified() As Boolean
            Get
                Return Me.cascadeDeleteFieldSpecified
            End Get
            Set
                ' Setting the flag does not touch cascadeDeleteField, and assigning cascadeDelete
                ' does not set this flag, so callers must keep the two in step themselves.
                Me.cascadeDeleteFieldSpecified = value
                Me.RaisePropertyChanged("cascadeDeleteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property caseSensitive() As Boolean
            Get
                Return Me.caseSensitiveField
            End Get
            Set
                Me.caseSensitiveField = value
                Me.RaisePropertyChanged("caseSensitive")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property controllerName() As String
            Get
                Return Me.controllerNameField
            End Get
            Set
                Me.controllerNameField = value
                Me.RaisePropertyChanged("controllerName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property createable() As Boolean
            Get
                Return Me.createableField
            End Get
            Set
                Me.createableField = value
                Me.RaisePropertyChanged("createable")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property custom() As Boolean
            Get
                Return Me.customField
            End Get
            Set
                Me.customField = value
                Me.RaisePropertyChanged("custom")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property defaultValueFormula() As String
            Get
                Return Me.defaultValueFormulaField
            End Get
            Set
                Me.defaultValueFormulaField = value
                Me.RaisePropertyChanged("defaultValueFormula")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property defaultedOnCreate() As Boolean
            Get
                Return Me.defaultedOnCreateField
            End Get
            Set
                Me.defaultedOnCreateField = value
                Me.RaisePropertyChanged("defaultedOnCreate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property dependentPicklist() As Boolean
            Get
                Return Me.dependentPicklistField
            End Get
            Set
                Me.dependentPicklistField = value
                Me.RaisePropertyChanged("dependentPicklist")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same rule as cascadeDeleteSpecified: while False, the dependentPicklist
        ''' element is suppressed regardless of its value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dependentPicklistSpecified() As Boolean
            Get
                Return Me.dependentPicklistFieldSpecified
            End Get
            Set
                Me.dependentPicklistFieldSpecified = value
                Me.RaisePropertyChanged("dependentPicklistSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property deprecatedAndHidden() As Boolean
            Get
                Return Me.deprecatedAndHiddenField
            End Get
            Set
                Me.deprecatedAndHiddenField = value
                Me.RaisePropertyChanged("deprecatedAndHidden")
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer with no Specified partner: an unset value is written as 0, and a response
        ''' lacking the element leaves it at 0, so readers cannot tell a missing value from zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property digits() As Integer
            Get
                Return Me.digitsField
            End Get
            Set
                Me.digitsField = value
                Me.RaisePropertyChanged("digits")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property displayLocationInDecimal() As Boolean
            Get
                Return Me.displayLocationInDecimalField
            End Get
            Set
                Me.displayLocationInDecimalField = value
                Me.RaisePropertyChanged("displayLocationInDecimal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property displayLocationInDecimalSpecified() As Boolean
            Get
                Return Me.displayLocationInDecimalFieldSpecified
            End Get
            Set
                Me.displayLocationInDecimalFieldSpecified = value
                Me.RaisePropertyChanged("displayLocationInDecimalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property externalId() As Boolean
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
                Me.RaisePropertyChanged("externalId")
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a response that carries externalId sets this to True; a hand-built Field must
        ''' set it before externalId is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property externalIdSpecified() As Boolean
            Get
                Return Me.externalIdFieldSpecified
            End Get
            Set
                Me.externalIdFieldSpecified = value
                Me.RaisePropertyChanged("externalIdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property extraTypeInfo() As String
            Get
                Return Me.extraTypeInfoField
            End Get
            Set
                Me.extraTypeInfoField = value
                Me.RaisePropertyChanged("extraTypeInfo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property filterable() As Boolean
            Get
                Return Me.filterableField
            End Get
            Set
                Me.filterableField = value
                Me.RaisePropertyChanged("filterable")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable makes Nothing write an element marked xsi:nil instead of dropping it, so this
        ''' element is present in the output whether or not lookup information exists.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=18)>  _
        Public Property filteredLookupInfo() As FilteredLookupInfo
            Get
                Return Me.filteredLookupInfoField
            End Get
            Set
                Me.filteredLookupInfoField = value
                Me.RaisePropertyChanged("filteredLookupInfo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
        Public Property groupable() As Boolean
            Get
                Return Me.groupableField
            End Get
            Set
                Me.groupableField = value
                Me.RaisePropertyChanged("groupable")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
        Public Property htmlFormatted() As Boolean
            Get
                Return Me.htmlFormattedField
            End Get
            Set
                Me.htmlFormattedField = value
                Me.RaisePropertyChanged("htmlFormatted")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property htmlFormattedSpecified() As Boolean
            Get
                Return Me.htmlFormattedFieldSpecified
            End Get
            Set
                Me.htmlFormattedFieldSpecified = value
                Me.RaisePropertyChanged("htmlFormattedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
        Public Property idLookup() As Boolean
            Get
                Return Me.idLookupField
            End Get
            Set
                Me.idLookupField = value
                Me.RaisePropertyChanged("idLookup")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
        Public Property inlineHelpText() As String
            Get
                Return Me.inlineHelpTextField
            End Get
            Set
                Me.inlineHelpTextField = value
                Me.RaisePropertyChanged("inlineHelpText")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
                Me.RaisePropertyChanged("label")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
        Public Property length() As Integer
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
                Me.RaisePropertyChanged("length")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
        Public Property mask() As String
            Get
                Return Me.maskField
            End Get
            Set
                Me.maskField = value
                Me.RaisePropertyChanged("mask")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
        Public Property maskType() As String
            Get
                Return Me.maskTypeField
            End Get
            Set
                Me.maskTypeField = value
                Me.RaisePropertyChanged("maskType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
        Public Property name() As String
            Get
                Return Me.nameField1
            End Get
            Set
                Me.nameField1 = value
                ' Notifies as name, not nameField1; listeners see the property name, never the
                ' backing field.
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        ''' <summary>
        ''' A separate Boolean stored in nameFieldField and written as a nameField element, distinct
        ''' from the string name element at Order 27.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
        Public Property nameField() As Boolean
            Get
                Return Me.nameFieldField
            End Get
            Set
                Me.nameFieldField = value
                Me.RaisePropertyChanged("nameField")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
        Public Property namePointing() As Boolean
            Get
                Return Me.namePointingField
            End Get
            Set
                Me.namePointingField = value
                Me.RaisePropertyChanged("namePointing")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other Specified flags, this stays False after reading a response that lacks
        ''' namePointing, and namePointing then stays False as well.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property namePointingSpecified() As Boolean
            Get
                Return Me.namePointingFieldSpecified
            End Get
            Set
                Me.namePointingFieldSpecified = value
                Me.RaisePropertyChanged("namePointingSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
        Public Property nillable() As Boolean
            Get
                Return Me.nillableField
            End Get
            Set
                Me.nillableField = value
                Me.RaisePropertyChanged("nillable")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
        Public Property permissionable() As Boolean
            Get
                Return Me.permissionableField
            End Get
            Set
                Me.permissionableField = value
                Me.RaisePropertyChanged("permissionable")
            End Set
        End Property
        
        ''' <summary>
        ''' Giving an element name on an array writes each entry as its own repeated picklistValues
        ''' element with no wrapper. IsNullable writes a Nothing entry as an xsi:nil element, and
        ''' both a Nothing array and an empty array produce no elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("picklistValues", IsNullable:=True, Order:=32)>  _
        Public Property picklistValues() As PicklistEntry()
            Get
                ' Returns the stored array itself rather than a copy, so the caller and this
                ' object share the same entries.
                Return Me.picklistValuesField
            End Get
            Set
                Me.picklistValuesField = value
                Me.RaisePropertyChanged("picklistValues")
            End Set
        End Property
        
        ''' <summary>
        ''' precision and scale are plain Integers that are always written, so an unset pair goes
        ''' out as 0 and 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
        Public Property precision() As Integer
            Get
                Return Me.precisionField
            End Get
            Set
                Me.precisionField = value
                Me.RaisePropertyChanged("precision")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
        Public Property queryByDistance() As Boolean
            Get
                Return Me.queryByDistanceField
            End Get
            Set
                Me.queryByDistanceField = value
                Me.RaisePropertyChanged("queryByDistance")
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same flattening as picklistValues: one referenceTo element per string, written
        ''' in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("referenceTo", IsNullable:=True, Order:=35)>  _
        Public Property referenceTo() As String()
            Get
                Return Me.referenceToField
            End Get
            Set
                Me.referenceToField = value
                Me.RaisePropertyChanged("referenceTo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
        Public Property relationshipName() As String
            Get
                Return Me.relationshipNameField
            End Get
            Set
                Me.relationshipNameField = value
                Me.RaisePropertyChanged("relationshipName")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: a relationshipOrder of 0 is written as 0 only when relationshipOrderSpecified
        ''' is True; with the flag False, the element is left out and the 0 stays local.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
        Public Property relationshipOrder() As Integer
            Get
                Return Me.relationshipOrderField
            End Get
            Set
                Me.relationshipOrderField = value
                Me.RaisePropertyChanged("relationshipOrder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property relationshipOrderSpecified() As Boolean
            Get
                Return Me.relationshipOrderFieldSpecified
            End Get
            Set
                Me.relationshipOrderFieldSpecified = value
                Me.RaisePropertyChanged("relationshipOrderSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
        Public Property restrictedDelete() As Boolean
            Get
                Return Me.restrictedDeleteField
            End Get
            Set
                Me.restrictedDeleteField = value
                Me.RaisePropertyChanged("restrictedDelete")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property restrictedDeleteSpecified() As Boolean
            Get
                Return Me.restrictedDeleteFieldSpecified
            End Get
            Set
                Me.restrictedDeleteFieldSpecified = value
                Me.RaisePropertyChanged("restrictedDeleteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
        Public Property restrictedPicklist() As Boolean
            Get
                Return Me.restrictedPicklistField
            End Get
            Set
                Me.restrictedPicklistField = value
                Me.RaisePropertyChanged("restrictedPicklist")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
        Public Property scale() As Integer
            Get
                Return Me.scaleField
            End Get
            Set
                Me.scaleField = value
                Me.RaisePropertyChanged("scale")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=41)>  _
        Public Property soapType() As soapType
            Get
                Return Me.soapTypeField
            End Get
            Set
                Me.soapTypeField = value
                Me.RaisePropertyChanged("soapType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=42)>  _
        Public Property sortable() As Boolean
            Get
                Return Me.sortableField
            End Get
            Set
                Me.sortableField = value
                Me.RaisePropertyChanged("sortable")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sortableSpecified() As Boolean
            Get
                Return Me.sortableFieldSpecified
            End Get
            Set
                Me.sortableFieldSpecified = value
                Me.RaisePropertyChanged("sortableSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>  _
        Public Property type() As fieldType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("type")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>  _
        Public Property unique() As Boolean
            Get
                Return Me.uniqueField
            End Get
            Set
                Me.uniqueField = value
                Me.RaisePropertyChanged("unique")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=45)>  _
        Public Property updateable() As Boolean
            Get
                Return Me.updateableField
            End Get
            Set
                Me.updateableField = value
                Me.RaisePropertyChanged("updateable")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=46)>  _
        Public Property writeRequiresMasterRead() As Boolean
            Get
                Return Me.writeRequiresMasterReadField
            End Get
            Set
                Me.writeRequiresMasterReadField = value
                Me.RaisePropertyChanged("writeRequiresMasterRead")
            End Set
        End Property
        
        ''' <summary>
        ''' writeRequiresMasterRead closes the element sequence at Order 46, so a property added
        ''' after it takes Order 47.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property writeRequiresMasterReadSpecified() As Boolean
            Get
                Return Me.writeRequiresMasterReadFieldSpecified
            End Get
            Set
                Me.writeRequiresMasterReadFieldSpecified = value
                Me.RaisePropertyChanged("writeRequiresMasterReadSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged so bindings and other listeners can track edits; each
        ''' setter above funnels through RaisePropertyChanged to fire it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so subclasses can raise notifications for properties they add, under the same
        ''' name-matching rule.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so an instance being filled by
            ' XmlSerializer, which has no listeners yet, raises nothing observable while it is
            ' read.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds a Field's filtered-lookup settings: an array of controlling field names plus two
    ''' Boolean flags. It is serialized in the same Order-driven way and nested under the
    ''' filteredLookupInfo element.
    ''' </summary>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class FilteredLookupInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private controllingFieldsField() As String
        
        Private dependentField As Boolean
        
        Private optionalFilterField As Boolean
        
        ''' <summary>
        ''' Writes one controllingFields element per array entry with no wrapper; a Nothing array
        ''' produces no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("controllingFields", Order:=0)>  _
        Public Property controllingFields() As String()
            Get
                Return Me.controllingFieldsField
            End Get
            Set
                Me.controllingFieldsField = value
                Me.RaisePropertyChanged("controllingFields")
            End Set
        End Property
        
        ''' <summary>
        ''' dependent and optionalFilter have no Specified flags, so both are always written, as
        ''' False when unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property dependent() As Boolean
            Get
                Return Me.dependentField
            End Get
            Set
                Me.dependentField = value
                Me.RaisePropertyChanged("dependent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property optionalFilter() As Boolean
            Get
                Return Me.optionalFilterField
            End Get
            Set
                Me.optionalFilterField = value
                Me.RaisePropertyChanged("optionalFilter")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the same attributes as the other classes, combined into one bracket; Serializable is
    ''' the short form of SerializableAttribute and has the same effect. Each instance is one entry
    ''' of Field.picklistValues.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class PicklistEntry
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private activeField As Boolean
        
        Private defaultValueField As Boolean
        
        Private labelField As String
        
        ''' <summary>
        ''' Raw bytes carried as base64 text in the XML; this class stores them as they arrive and
        ''' gives them no interpretation.
        ''' </summary>
        Private validForField() As Byte
        
        Private valueField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property active() As Boolean
            Get
                Return Me.activeField
            End Get
            Set(ByVal value As Boolean)
                ' The setters here name their parameter explicitly, which has the same effect as
                ' the implicit value parameter used in Field.
                Me.activeField = value
                Me.RaisePropertyChanged("active")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property defaultValue() As Boolean
            Get
                Return Me.defaultValueField
            End Get
            Set(ByVal value As Boolean)
                Me.defaultValueField = value
                Me.RaisePropertyChanged("defaultValue")
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike Field.label, this label is nullable, so Nothing is written as an xsi:nil element
        ''' rather than omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set(ByVal value As String)
                Me.labelField = value
                Me.RaisePropertyChanged("label")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType base64Binary makes the serializer encode the array as base64 text on write and
        ''' decode it on read. Nothing omits the element, since IsNullable is not set here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=3)>  _
        Public Property validFor() As Byte()
            Get
                Return Me.validForField
            End Get
            Set(ByVal value As Byte())
                Me.validForField = value
                Me.RaisePropertyChanged("validFor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                ' Inside this setter the parameter named value shadows the value property, so the
                ' assignment stores the argument rather than calling the getter.
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Follows the same name-matching rule as Field.RaisePropertyChanged: the string must equal
        ''' the property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one layout name as a single name element, with the same change notification as the
    ''' other classes.
    ''' </summary>
    <System.SerializableAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:partner.soap.sforce.com")>  _
    Public Class NamedLayoutInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Here nameField is the string backing the name property, since this class has no Boolean
        ''' nameField property to collide with.
        ''' </summary>
        Private nameField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent is a no-op without handlers, so changing name on an unbound instance simply
        ''' stores the value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
