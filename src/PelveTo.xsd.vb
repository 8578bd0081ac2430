'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ValroRixVTDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ValroRixVTDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableM As MDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the table, its columns and the Number
        ' constraint are set up as one initialization pass before the set is used.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both the table and relation collections. SchemaChanged acts only on
        ' removals, so tableM never keeps pointing at a table that has left the set.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base constructor not to build the schema itself. The branches
        ' below either rebuild it from the serialized XML schema or, for binary payloads, rely on
        ' what the base already restored.
        MyBase.New(info, context, false)
        ' For a binary payload the base has already rebuilt the tables, so only the cached table
        ' reference is re-bound. InitVars(false) skips the column re-bind because MDataTable's own
        ' deserialization constructor already calls its InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' An XML-form payload carries the schema as a string under the key "XmlSchema". It is read
        ' the same way whichever schema mode applies below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is loaded into a scratch DataSet, its "M" table is
        ' wrapped as a typed MDataTable, and the set-level settings are copied. Merge then brings
        ' in the columns and any other tables. With ExcludeSchema, the schema is read straight
        ' into this set.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is added before Merge so that Merge matches "M" by name onto the
            ' MDataTable instead of adding a plain DataTable. A schema without an "M" table leaves
            ' tableM Nothing after InitVars.
            If (Not (ds.Tables("M")) Is Nothing) Then
                ' The MDataTable(table) constructor copies only table-level settings such as name,
                ' prefix and capacity. The columns themselves arrive through the Merge call that
                ' follows.
                MyBase.Tables.Add(New MDataTable(ds.Tables("M")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is false, and MissingSchemaAction.Add lets Merge create any columns
            ' and tables that this set does not have yet.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs after Merge because only then do the columns exist for
            ' MDataTable.InitVars to look up by name.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place, so the values land in the typed
        ' columns.
        Me.GetSerializationData(info, context)
        ' The handler wiring is the same as in the public constructor and keeps tableM in step
        ' with later removals.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking the table up. It is Nothing when the set holds
    ''' no table named "M", for example after that table has been removed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M() As MDataTable
        Get
            Return Me.tableM
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden with a backing field so the mode can be set per instance. Clone copies it
    ''' explicitly, since it is not part of the schema that the base copies.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadowed only to mark the collection Hidden for the designer. Together with
    ''' ShouldSerializeTables returning false, this keeps designer code from writing out the tables
    ''' that InitClass already creates.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the fixed schema the same way the public constructor does, but does not attach the
    ''' SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base clone copies the schema into a new instance, but the cached tableM still has to be
    ''' bound to the clone's own "M" table, which InitVars does. The serialization mode is copied by
    ''' hand because it lives in a field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ValroRixVTDataSet = CType(MyBase.Clone,ValroRixVTDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false keeps the Tables collection out of designer serialization, because InitClass
    ''' recreates it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Relations are excluded from designer serialization in the same way as Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' This is the IXmlSerializable read path. For IncludeSchema it clears the current contents
    ''' with Reset and then follows the same wrap-and-merge steps as the deserialization
    ''' constructor. Here ReadXml loads both the inline schema and the rows into the scratch set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("M")) Is Nothing) Then
                MyBase.Tables.Add(New MDataTable(ds.Tables("M")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' With ExcludeSchema the XML is read against this set's existing schema. InitVars then
            ' re-binds the cached table and column fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces an XmlSchema object by writing this set's schema to memory and parsing it back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding to the start is required. Without it the reader would begin at the end of the
        ' stream, where there is no schema to read.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' The parameterless overload re-binds both the table reference and the table's own column
    ''' fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' With initTable false, only the table reference is refreshed. CType yields Nothing when no
    ''' "M" table exists and throws if a table named "M" is not an MDataTable.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM = CType(MyBase.Tables("M"),MDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM) Is Nothing) Then
                Me.tableM.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the fixed set-level settings and adds a fresh, fully built MDataTable. It is called
    ''' from the public constructor and from InitializeDerivedDataSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ValroRixVTDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ValroRixVTDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM = New MDataTable()
        MyBase.Tables.Add(Me.tableM)
    End Sub
    
    ''' <summary>
    ''' Returning false keeps the designer from writing out the contents of the M property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' This is the schema provider named in the class's XmlSchemaProviderAttribute. It builds a
    ''' temporary instance, adds that instance's full schema to the set, and returns a type whose
    ''' content is a single wildcard element from the dataset's namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ValroRixVTDataSet = New ValroRixVTDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events that MDataTable raises.
    ''' </summary>
    Public Delegate Sub MRowChangeEventHandler(ByVal sender As Object, ByVal e As MRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields are set by InitClass for a newly built table, or by InitVars for a
        ''' table built by deserialization or cloning. Every typed accessor on MRow reads columns
        ''' through these fields.
        ''' </summary>
        Private columnNumber As Global.System.Data.DataColumn
        
        Private columnCalendar As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnTime As Global.System.Data.DataColumn
        
        Private columnTheme As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnRemindWay As Global.System.Data.DataColumn
        
        Private columnDisable As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name "M" must match the name that ValroRixVTDataSet.InitVars looks up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two culture objects with the same name
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the payload, and InitVars then binds
            ' the column fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalendarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalendar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThemeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTheme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemindWayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemindWay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisable
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted until changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at that position to MRow. An index outside 0 to Count-1 throws from the
        ''' Rows indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MRow
            Get
                Return CType(Me.Rows(index),MRow)
            End Get
        End Property
        
        Public Event MRowChanging As MRowChangeEventHandler
        
        Public Event MRowChanged As MRowChangeEventHandler
        
        Public Event MRowDeleting As MRowChangeEventHandler
        
        Public Event MRowDeleted As MRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMRow(ByVal row As MRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values are placed by position, so their order must match the column order in
        ''' InitClass: Number, Calendar, Date, Time, Theme, Description, RemindWay, Disable. A
        ''' second row with Number 1 fails the Number constraint, and a string longer than its
        ''' column's MaxLength is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMRow(ByVal Number As Integer, ByVal Calendar As String, ByVal _Date As String, ByVal Time As String, ByVal Theme As String, ByVal Description As String, ByVal RemindWay As String, ByVal Disable As Boolean) As MRow
            Dim rowMRow As MRow = CType(Me.NewRow,MRow)
            Dim columnValuesArray() As Object = New Object() {Number, Calendar, _Date, Time, Theme, Description, RemindWay, Disable}
            rowMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMRow)
            Return rowMRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works because Constraint1 makes Number the primary key. It returns Nothing
        ''' when no row has that Number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNumber(ByVal Number As Integer) As MRow
            Return CType(Me.Rows.Find(New Object() {Number}),MRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly, so each item is an MRow, including rows in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base clone copies the columns, but the clone's column fields are still unset.
        ''' InitVars binds them to the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MDataTable = CType(MyBase.Clone,MDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy use this to create an MDataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each field by column name. A name that is missing leaves that field Nothing, and
        ''' the MRow accessor that uses it then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNumber = MyBase.Columns("Number")
            Me.columnCalendar = MyBase.Columns("Calendar")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnTime = MyBase.Columns("Time")
            Me.columnTheme = MyBase.Columns("Theme")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnRemindWay = MyBase.Columns("RemindWay")
            Me.columnDisable = MyBase.Columns("Disable")
        End Sub
        
        ''' <summary>
        ''' The order in which columns are added here fixes the ItemArray positions that AddMRow
        ''' relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNumber = New Global.System.Data.DataColumn("Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber)
            Me.columnCalendar = New Global.System.Data.DataColumn("Calendar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalendar)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties record that the Date column's row property is named _Date,
            ' since Date is a keyword in Visual Basic.
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Date")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnTime = New Global.System.Data.DataColumn("Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTime)
            Me.columnTheme = New Global.System.Data.DataColumn("Theme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTheme)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnRemindWay = New Global.System.Data.DataColumn("RemindWay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemindWay)
            Me.columnDisable = New Global.System.Data.DataColumn("Disable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisable)
            ' The final true makes Constraint1 the table's primary key on Number, which
            ' FindByNumber depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumber}, true))
            ' Number is required and unique. The remaining columns allow DBNull, which is why MRow
            ' has Is...Null and Set...Null helpers for each of them.
            Me.columnNumber.AllowDBNull = false
            Me.columnNumber.Unique = true
            ' These limits are in characters. For example, an 11-character Calendar value exceeds
            ' its limit of 10 and is rejected when assigned.
            Me.columnCalendar.MaxLength = 10
            Me.columnDate.MaxLength = 20
            Me.columnTime.MaxLength = 20
            Me.columnTheme.MaxLength = 20
            Me.columnDescription.MaxLength = 100
            Me.columnRemindWay.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has this table's columns. It joins Rows only once it is
        ''' passed to AddMRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMRow() As MRow
            Return CType(Me.NewRow,MRow)
        End Function
        
        ''' <summary>
        ''' This override is what makes NewRow produce MRow instances. Without it, the casts in
        ''' NewMRow, Item and the event overrides would fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first so the untyped RowChanged event still fires. The typed event is
        ''' raised only when a handler is attached, with the row cast to MRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MRowChangedEvent) Is Nothing) Then
                RaiseEvent MRowChanged(Me, New MRowChangeEvent(CType(e.Row,MRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowChanging. The typed event fires before the change is committed,
        ''' after the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MRowChangingEvent) Is Nothing) Then
                RaiseEvent MRowChanging(Me, New MRowChangeEvent(CType(e.Row,MRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowDeleted, raised after the base notification.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MRowDeletedEvent) Is Nothing) Then
                RaiseEvent MRowDeleted(Me, New MRowChangeEvent(CType(e.Row,MRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowDeleting, giving typed handlers a look at the row before it is
        ''' deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MRowDeletingEvent) Is Nothing) Then
                RaiseEvent MRowDeleting(Me, New MRowChangeEvent(CType(e.Row,MRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMRow(ByVal row As MRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' This is the schema provider for the table alone. Its content is any number of lax XML
        ''' Schema elements (an inline schema) followed by one diffgram element. Fixed attributes
        ''' carry the dataset's namespace and the typed table's name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ValroRixVTDataSet = New ValroRixVTDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the object model expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor. Every typed property resolves its column through this
        ''' table's cached fields.
        ''' </summary>
        Private tableM As MDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM = CType(Me.Table,MDataTable)
        End Sub
        
        ''' <summary>
        ''' There is no DBNull handling because the column disallows nulls. However, a new row whose
        ''' Number was never set still holds DBNull, and reading it throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number() As Integer
            Get
                Return CType(Me(Me.tableM.NumberColumn),Integer)
            End Get
            Set
                Me(Me.tableM.NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calendar() As String
            Get
                ' A DBNull value fails the cast to String. That failure is rethrown as
                ' StrongTypingException with the original exception as its inner exception. Call
                ' IsCalendarNull first to avoid it.
                Try 
                    Return CType(Me(Me.tableM.CalendarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""M""中列""Calendar""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableM.CalendarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                ' The backing column is named Date, but the property is _Date. The same
                ' DBNull-to-StrongTypingException conversion applies, and Is_DateNull guards it.
                Try 
                    Return CType(Me(Me.tableM.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""M""中列""Date""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableM.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time() As String
            Get
                ' Reading a DBNull Time raises StrongTypingException. Check IsTimeNull first.
                Try 
                    Return CType(Me(Me.tableM.TimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""M""中列""Time""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableM.TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Theme() As String
            Get
                ' Same DBNull handling as the other string columns, guarded by IsThemeNull.
                Try 
                    Return CType(Me(Me.tableM.ThemeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""M""中列""Theme""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableM.ThemeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                ' Same DBNull handling, guarded by IsDescriptionNull. Values set here are limited
                ' to 100 characters.
                Try 
                    Return CType(Me(Me.tableM.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""M""中列""Description""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableM.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RemindWay() As String
            Get
                ' Same DBNull handling, guarded by IsRemindWayNull.
                Try 
                    Return CType(Me(Me.tableM.RemindWayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""M""中列""RemindWay""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableM.RemindWayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Disable() As Boolean
            Get
                ' Disable allows DBNull even though it is Boolean. Reading an unset value raises
                ' StrongTypingException rather than returning False.
                Try 
                    Return CType(Me(Me.tableM.DisableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""M""中列""Disable""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableM.DisableColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null and Set...Null pair tests for, or stores, DBNull in one nullable column.
        ''' This is the way to clear a value without the typed setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalendarNull() As Boolean
            Return Me.IsNull(Me.tableM.CalendarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalendarNull()
            Me(Me.tableM.CalendarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableM.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableM.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeNull() As Boolean
            Return Me.IsNull(Me.tableM.TimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeNull()
            Me(Me.tableM.TimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThemeNull() As Boolean
            Return Me.IsNull(Me.tableM.ThemeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThemeNull()
            Me(Me.tableM.ThemeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableM.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableM.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemindWayNull() As Boolean
            Return Me.IsNull(Me.tableM.RemindWayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemindWayNull()
            Me(Me.tableM.RemindWayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisableNull() As Boolean
            Return Me.IsNull(Me.tableM.DisableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisableNull()
            Me(Me.tableM.DisableColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row that the event concerns, already cast to the typed row class by MDataTable's
        ''' On... overrides.
        ''' </summary>
        Private eventRow As MRow
        
        ''' <summary>
        ''' The DataRowAction passed through from the underlying DataTable event, such as Add,
        ''' Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
