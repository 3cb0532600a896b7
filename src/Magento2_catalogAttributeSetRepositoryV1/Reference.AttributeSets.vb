' Defines the XML shapes exchanged with the attribute-set repository SOAP service, which
' XmlSerializer reads and writes in the namespace named on each type. A list reply wraps one
' search-results object. That object holds the returned attribute sets as an array, the search
' criteria they answer and a total count. The criteria hold filter groups that each contain
' filters, plus sort orders and optional paging numbers. Each type keeps its values in private
' fields behind properties whose setters raise PropertyChanged. Optional integers travel with a
' paired Specified flag that must be set before the value is written.
Namespace Magento2_catalogAttributeSetRepositoryV1

    ''' <summary>
    ''' One attribute set as sent to or read from the service. Elements are written in each
    ''' property's Order, and XmlSerializer requires every serialized member to carry an Order once
    ''' any member does, so an added property needs one too.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class EavDataAttributeSetInterface
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the id only; whether it reaches the XML depends on attributeSetIdFieldSpecified.
        ''' </summary>
        Private attributeSetIdField As Integer

        ''' <summary>
        ''' False on a new object, so attributeSetId is left out of the XML even after an id is
        ''' assigned. XmlSerializer sets it True when it reads a message containing the element.
        ''' </summary>
        Private attributeSetIdFieldSpecified As Boolean

        Private attributeSetNameField As String

        ''' <summary>
        ''' Has no Specified partner, so sortOrder is always written, as 0 when never assigned.
        ''' </summary>
        Private sortOrderField As Integer

        Private entityTypeIdField As Integer

        ''' <summary>
        ''' Same rule as attributeSetIdFieldSpecified: until True, entityTypeId is not written.
        ''' </summary>
        Private entityTypeIdFieldSpecified As Boolean

        Private extensionAttributesField As EavDataAttributeSetExtensionInterface

        ''' <summary>
        ''' Unqualified form writes the child element without a namespace prefix. The setter does
        ''' not touch attributeSetIdSpecified, so setting attributeSetId = 7 alone sends nothing.
        ''' Also setting attributeSetIdSpecified = True sends
        ''' &lt;attributeSetId&gt;7&lt;/attributeSetId&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property attributeSetId() As Integer
            Get
                Return Me.attributeSetIdField
            End Get
            Set(ByVal value As Integer)
                Me.attributeSetIdField = value
                Me.RaisePropertyChanged("attributeSetId")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the message. XmlSerializer matches the name
        ''' pattern memberSpecified and consults this flag when deciding whether to write
        ''' attributeSetId.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property attributeSetIdSpecified() As Boolean
            Get
                Return Me.attributeSetIdFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.attributeSetIdFieldSpecified = value
                Me.RaisePropertyChanged("attributeSetIdSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A Nothing name writes no element because the element is not marked nullable, while an
        ''' empty string writes an empty element. A reader cannot tell an omitted name from one that
        ''' was never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property attributeSetName() As String
            Get
                Return Me.attributeSetNameField
            End Get
            Set(ByVal value As String)
                Me.attributeSetNameField = value
                Me.RaisePropertyChanged("attributeSetName")
            End Set
        End Property

        ''' <summary>
        ''' An int without a Specified flag, so a zero here is sent as a real value rather than
        ''' treated as absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property sortOrder() As Integer
            Get
                Return Me.sortOrderField
            End Get
            Set(ByVal value As Integer)
                Me.sortOrderField = value
                Me.RaisePropertyChanged("sortOrder")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property entityTypeId() As Integer
            Get
                Return Me.entityTypeIdField
            End Get
            Set(ByVal value As Integer)
                Me.entityTypeIdField = value
                Me.RaisePropertyChanged("entityTypeId")
            End Set
        End Property

        ''' <summary>
        ''' Must be set True along with entityTypeId for the id to be written. When reading, False
        ''' means the message had no entityTypeId element and entityTypeId stays 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property entityTypeIdSpecified() As Boolean
            Get
                Return Me.entityTypeIdFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.entityTypeIdFieldSpecified = value
                Me.RaisePropertyChanged("entityTypeIdSpecified")
            End Set
        End Property

        ''' <summary>
        ''' When left Nothing, no extensionAttributes element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property extensionAttributes() As EavDataAttributeSetExtensionInterface
            Get
                Return Me.extensionAttributesField
            End Get
            Set(ByVal value As EavDataAttributeSetExtensionInterface)
                Me.extensionAttributesField = value
                Me.RaisePropertyChanged("extensionAttributes")
            End Set
        End Property

        ''' <summary>
        ''' Raised by every setter through RaisePropertyChanged, even when the assigned value equals
        ''' the current one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so the setters also work on objects
        ''' nobody observes. The name passed must match the property name exactly for bindings to
        ''' react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The body of a list reply, holding the matching attribute sets, the criteria they answer and
    ''' a total count.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV1")> _
    Public Class EavDataAttributeSetSearchResultsInterface
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing when the message has no items element, so callers should check before
        ''' iterating.
        ''' </summary>
        Private itemsField() As EavDataAttributeSetInterface

        Private searchCriteriaField As FrameworkSearchCriteriaInterface

        Private totalCountField As Integer

        ''' <summary>
        ''' Written as an items wrapper with one &lt;item&gt; child per entry. Because IsNullable is
        ''' False, a Nothing entry is not written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property items() As EavDataAttributeSetInterface()
            Get
                Return Me.itemsField
            End Get
            Set(ByVal value As EavDataAttributeSetInterface())
                Me.itemsField = value
                Me.RaisePropertyChanged("items")
            End Set
        End Property

        ''' <summary>
        ''' Holds the criteria object carried in the reply, or Nothing when the reply has none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property searchCriteria() As FrameworkSearchCriteriaInterface
            Get
                Return Me.searchCriteriaField
            End Get
            Set(ByVal value As FrameworkSearchCriteriaInterface)
                Me.searchCriteriaField = value
                Me.RaisePropertyChanged("searchCriteria")
            End Set
        End Property

        ''' <summary>
        ''' Has no Specified flag, so it is always written. On reading, a missing element and a
        ''' count of 0 both leave this at 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property totalCount() As Integer
            Get
                Return Me.totalCountField
            End Get
            Set(ByVal value As Integer)
                Me.totalCountField = value
                Me.RaisePropertyChanged("totalCount")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Describes a list query as arrays of filter groups and sort orders, plus a page size and page
    ''' number that are sent only when their flags are set.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV1"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class FrameworkSearchCriteriaInterface
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Outer level of the filter nesting: each group holds its own filters array.
        ''' </summary>
        Private filterGroupsField() As FrameworkSearchFilterGroup

        Private sortOrdersField() As FrameworkSortOrder

        Private pageSizeField As Integer

        ''' <summary>
        ''' With pageSize = 20 and this flag left False, no pageSize element is written and 20 is
        ''' ignored. Setting it True writes &lt;pageSize&gt;20&lt;/pageSize&gt;.
        ''' </summary>
        Private pageSizeFieldSpecified As Boolean

        Private currentPageField As Integer

        ''' <summary>
        ''' Works the same way as pageSizeFieldSpecified for currentPage. Both flags are separate,
        ''' so a page number can be sent without a page size.
        ''' </summary>
        Private currentPageFieldSpecified As Boolean

        ''' <summary>
        ''' Each group is written as an &lt;item&gt; element inside a filterGroups wrapper. A
        ''' Nothing array writes no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property filterGroups() As FrameworkSearchFilterGroup()
            Get
                Return Me.filterGroupsField
            End Get
            Set(ByVal value As FrameworkSearchFilterGroup())
                Me.filterGroupsField = value
                Me.RaisePropertyChanged("filterGroups")
            End Set
        End Property

        ''' <summary>
        ''' The attribute list order here differs from filterGroups, but only Order:=1 decides where
        ''' the element lands, which is directly after filterGroups.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1), _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> _
        Public Property sortOrders() As FrameworkSortOrder()
            Get
                Return Me.sortOrdersField
            End Get
            Set(ByVal value As FrameworkSortOrder())
                Me.sortOrdersField = value
                Me.RaisePropertyChanged("sortOrders")
            End Set
        End Property

        ''' <summary>
        ''' The setter leaves pageSizeSpecified unchanged, so assign both when building a query.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property pageSize() As Integer
            Get
                Return Me.pageSizeField
            End Get
            Set(ByVal value As Integer)
                Me.pageSizeField = value
                Me.RaisePropertyChanged("pageSize")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property pageSizeSpecified() As Boolean
            Get
                Return Me.pageSizeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pageSizeFieldSpecified = value
                Me.RaisePropertyChanged("pageSizeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The setter leaves currentPageSpecified unchanged, so assign both when building a query.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property currentPage() As Integer
            Get
                Return Me.currentPageField
            End Get
            Set(ByVal value As Integer)
                Me.currentPageField = value
                Me.RaisePropertyChanged("currentPage")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property currentPageSpecified() As Boolean
            Get
                Return Me.currentPageFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.currentPageFieldSpecified = value
                Me.RaisePropertyChanged("currentPageSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One group of filters, wrapping only the filters array so that several groups can sit side by
    ''' side in filterGroups.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV1"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class FrameworkSearchFilterGroup
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing until assigned or read from a message containing a filters element.
        ''' </summary>
        Private filtersField() As FrameworkFilter

        ''' <summary>
        ''' Filters are written as &lt;item&gt; children of a filters wrapper, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property filters() As FrameworkFilter()
            Get
                Return Me.filtersField
            End Get
            Set(ByVal value As FrameworkFilter())
                Me.filtersField = value
                Me.RaisePropertyChanged("filters")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' A single filter made of three strings, each passed through as text with no checks in this
    ''' class.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV1"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class FrameworkFilter
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The backing field for the property named field, with the usual Field suffix appended.
        ''' </summary>
        Private fieldField As String

        Private valueField As String

        Private conditionTypeField As String

        ''' <summary>
        ''' Left Nothing, no field element is written, since none of these strings is marked
        ''' nullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property field() As String
            Get
                Return Me.fieldField
            End Get
            Set(ByVal value As String)
                Me.fieldField = value
                Me.RaisePropertyChanged("field")
            End Set
        End Property

        ''' <summary>
        ''' Inside the setter, the parameter named value hides the property of the same name, so the
        ''' assignment stores the incoming string and does not call the property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property

        ''' <summary>
        ''' Any string is accepted here; nothing in this class limits the allowed condition names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property conditionType() As String
            Get
                Return Me.conditionTypeField
            End Get
            Set(ByVal value As String)
                Me.conditionTypeField = value
                Me.RaisePropertyChanged("conditionType")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One sort instruction made of a field name and a direction, both plain strings written as
    ''' given.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV1")> _
    Public Class FrameworkSortOrder
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The backing field for the sort's field property, following the same naming as in
        ''' FrameworkFilter.
        ''' </summary>
        Private fieldField As String

        Private directionField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property field() As String
            Get
                Return Me.fieldField
            End Get
            Set(ByVal value As String)
                Me.fieldField = value
                Me.RaisePropertyChanged("field")
            End Set
        End Property

        ''' <summary>
        ''' Not restricted to any set of values here; whatever text is assigned is written out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property direction() As String
            Get
                Return Me.directionField
            End Get
            Set(ByVal value As String)
                Me.directionField = value
                Me.RaisePropertyChanged("direction")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The root of a list reply, wrapping the search results in a single result element.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1087.0"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://shop.example/default/soap/default?services=catalogAttributeSetRepositoryV1")> _
    Public Class CatalogAttributeSetRepositoryV1GetListResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing when the reply carries no result element, so callers reach items through
        ''' two possible Nothing values: result and then items.
        ''' </summary>
        Private resultField As EavDataAttributeSetSearchResultsInterface

        ''' <summary>
        ''' The only serialized member, so its Order of 0 places it first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property result() As EavDataAttributeSetSearchResultsInterface
            Get
                Return Me.resultField
            End Get
            Set(ByVal value As EavDataAttributeSetSearchResultsInterface)
                Me.resultField = value
                Me.RaisePropertyChanged("result")
            End Set
        End Property

        ''' <summary>
        ''' Lets bindings follow replacement of the whole result object. Changes inside that object
        ''' raise events on the inner object, not here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
