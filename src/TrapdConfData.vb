'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TrapdConfData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class TrapdConfData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Six typed tables, each with a single-column primary key. The private fields are cached for
    ''' the typed properties and are rebound by InitVars whenever the table set may have changed.
    ''' InitClass declares no relations between the tables.
    ''' </summary>
    Private tableALARM As ALARMDataTable
    
    ''' <summary>
    ''' Returned by the CATEGORY property. InitVars assigns it from Tables("CATEGORY") by name, so
    ''' it follows whichever table holds that name.
    ''' </summary>
    Private tableCATEGORY As CATEGORYDataTable
    
    ''' <summary>
    ''' Returned by the ENTERPRISE property. It is rebound by name in InitVars, the same way as the
    ''' other five table fields.
    ''' </summary>
    Private tableENTERPRISE As ENTERPRISEDataTable
    
    ''' <summary>
    ''' Returned by the VERSION property. It is Nothing when a loaded schema had no VERSION table.
    ''' </summary>
    Private tableVERSION As VERSIONDataTable
    
    ''' <summary>
    ''' Returned by the ACTION property. It is cast from Tables("ACTION") in InitVars, so a plain
    ''' DataTable under that name there throws.
    ''' </summary>
    Private tableACTION As ACTIONDataTable
    
    ''' <summary>
    ''' Exposed through the property _EVENT rather than EVENT. It is still looked up under the table
    ''' name "EVENT".
    ''' </summary>
    Private tableEVENT As EVENTDataTable
    
    ''' <summary>
    ''' The initializer runs before any constructor body, and the deserializing constructor never
    ''' assigns this field. A deserialized instance therefore reports IncludeSchema until a caller
    ''' changes it.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' BeginInit/EndInit bracket the schema build. The schema handlers are attached only
    ''' afterwards, so building the six tables does not reach SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' MyBase.New leaves an empty DataSet. No typed table exists until InitClass below creates
        ' and adds all six.
        MyBase.New
        ' BeginInit holds back the base class's initialization work until EndInit, so the tables
        ' and constraints added by InitClass are completed together.
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' The same delegate is attached to both collections. SchemaChanged therefore hears table
        ' and relation changes alike, and it acts only on removals.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit closes the bracket opened by BeginInit, after both handlers are attached.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds the dataset from runtime serialization. The base call passes False, so the base
    ''' class does not lay out the schema itself. This constructor restores the schema in one of
    ''' three ways and then reads the row data.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary format takes this path. Only the dataset-level table fields are bound here,
        ' through InitVars(False), which leaves each table's column fields untouched. This path
        ' returns before GetSerializationData.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            ' This early-return path needs its own AddHandler calls, because the ones at the end
            ' of the constructor are never reached from here. Without them, removing a table would
            ' leave its typed field pointing at the removed table.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema arrives as an XSD string under the "XmlSchema" key. It is parsed into a plain
        ' DataSet first so that each table can be rewrapped as a typed table below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' The mode is read from what the serializing side stored, not from this new instance's
        ' field. A dataset serialized with ExcludeSchema therefore takes the Else branch, even
        ' though the field here defaults to IncludeSchema.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A staging copy only. Once its tables, settings and rows have been merged into this
            ' instance, nothing refers to it.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' A malformed schema string throws here, before this instance has any tables of its
            ' own.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each known table is added as an empty typed shell: the Friend constructor copies
            ' names and settings but creates no columns. A table missing from the stream is
            ' skipped, and its typed field becomes Nothing after InitVars. A table under any other
            ' name is not wrapped here; the Merge below adds it as a plain DataTable.
            If (Not (ds.Tables("ALARM")) Is Nothing) Then
                ' The staged table is passed only for its name and settings. Its columns and rows
                ' stay in ds until the Merge moves them into this shell.
                MyBase.Tables.Add(New ALARMDataTable(ds.Tables("ALARM")))
            End If
            If (Not (ds.Tables("CATEGORY")) Is Nothing) Then
                ' Shells are added in the same order as in InitClass. A stream holding all six
                ' tables therefore gives the same Tables order as a freshly built instance.
                MyBase.Tables.Add(New CATEGORYDataTable(ds.Tables("CATEGORY")))
            End If
            If (Not (ds.Tables("ENTERPRISE")) Is Nothing) Then
                ' ENTERPRISE is case-sensitive when built by InitClass. On this path, that setting
                ' reaches the shell only through the comparison in its Friend constructor.
                MyBase.Tables.Add(New ENTERPRISEDataTable(ds.Tables("ENTERPRISE")))
            End If
            If (Not (ds.Tables("VERSION")) Is Nothing) Then
                MyBase.Tables.Add(New VERSIONDataTable(ds.Tables("VERSION")))
            End If
            If (Not (ds.Tables("ACTION")) Is Nothing) Then
                MyBase.Tables.Add(New ACTIONDataTable(ds.Tables("ACTION")))
            End If
            If (Not (ds.Tables("EVENT")) Is Nothing) Then
                ' EVENT is the last shell added. It is reached afterwards through _EVENT once
                ' InitVars has run.
                MyBase.Tables.Add(New EVENTDataTable(ds.Tables("EVENT")))
            End If
            ' This constructor never calls InitClass. The dataset name, prefix, namespace, locale
            ' and flags therefore come from the staged copy of the stream rather than from fixed
            ' values.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' Because this flag is copied from the stream too, the stream decides whether keys and
            ' non-null columns are enforced once loading ends.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge must come after the shells are added. It matches tables by name, so columns,
            ' constraints and rows land in the typed instances rather than in new plain tables.
            ' MissingSchemaAction.Add is what gives the empty shells their columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Columns exist only once the Merge has run, so this is the first point where the
            ' column fields can be bound.
            Me.InitVars
        Else
            ' ExcludeSchema takes this path: the schema string is read straight into this
            ' instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is read last, after the schema it must fit is in place.
        Me.GetSerializationData(info, context)
        ' The handlers are attached only after loading. Tables added while loading therefore never
        ' reach SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the field set by InitClass or InitVars. It is Nothing if the loaded schema had no
    ''' ALARM table or the table was removed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ALARM() As ALARMDataTable
        Get
            ' The field is read directly with no lookup. A stale value is possible only between a
            ' change to Tables and the next InitVars.
            Return Me.tableALARM
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached CATEGORY field. As with ALARM, it is Nothing when the loaded schema
    ''' lacked that table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CATEGORY() As CATEGORYDataTable
        Get
            Return Me.tableCATEGORY
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached ENTERPRISE field, which InitVars keeps in step with Tables("ENTERPRISE").
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ENTERPRISE() As ENTERPRISEDataTable
        Get
            Return Me.tableENTERPRISE
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached VERSION field, which InitVars keeps in step with Tables("VERSION").
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VERSION() As VERSIONDataTable
        Get
            Return Me.tableVERSION
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached ACTION field, which InitVars keeps in step with Tables("ACTION").
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACTION() As ACTIONDataTable
        Get
            Return Me.tableACTION
        End Get
    End Property
    
    ''' <summary>
    ''' Event is a reserved word in Visual Basic, so the property carries a leading underscore. The
    ''' table itself is still named "EVENT".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _EVENT() As EVENTDataTable
        Get
            ' Reads the same tableEVENT field that InitVars rebinds from Tables("EVENT").
            Return Me.tableEVENT
        End Get
    End Property
    
    ''' <summary>
    ''' Kept in a field of this class and set to IncludeSchema by default; Clone copies it
    ''' explicitly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Returns this class's own field. Nothing stored by the base class for this mode is
            ' read by this getter.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Any SchemaSerializationMode value is stored as given, without a check.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from designer serialization, together with ShouldSerializeTables returning False.
    ''' This keeps the designer from writing code for tables that InitClass already builds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Returns the base collection itself. Additions and removals made through it still
            ' raise the CollectionChanged event that SchemaChanged listens to.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' The same collection as MyBase.Relations. InitClass adds no relations, so it stays
            ' empty unless code adds some.
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' The base class uses this override to lay out the schema of a derived dataset. It builds the
    ''' same six tables as the public constructor, inside the same BeginInit/EndInit bracket.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Unlike the public constructor, this override attaches no SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' MyBase.Clone copies the schema without rows. InitVars then points the clone's typed fields
    ''' at its own tables. SchemaSerializationMode lives in a field of this class, so it is copied
    ''' by hand.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' MyBase.Clone creates an instance of the runtime type, so the result can be cast back to
        ' TrapdConfData.
        Dim cln As TrapdConfData = CType(MyBase.Clone,TrapdConfData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Together with the Hidden attribute on Tables, this keeps table definitions out of
    ''' designer-written code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' No relations are declared in InitClass. Returning False keeps the designer from writing
        ' Relations code in any case.
        Return false
    End Function
    
    ''' <summary>
    ''' XmlSerializer calls this when reading the dataset. The schema mode is detected from the
    ''' reader, not from this instance's SchemaSerializationMode, so an inline schema in the stream
    ''' always takes the first branch.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops every table and relation. The typed fields are only set again by the
            ' InitVars call at the end of this branch.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The whole document, schema and data, goes into a plain DataSet first. That lets the
            ' typed shells be put in place before Merge fills them.
            ds.ReadXml(reader)
            ' As in the serialization constructor, a table absent from the document is skipped,
            ' and its typed field becomes Nothing after InitVars. The Reset above has already
            ' removed the earlier instance of the table.
            If (Not (ds.Tables("ALARM")) Is Nothing) Then
                MyBase.Tables.Add(New ALARMDataTable(ds.Tables("ALARM")))
            End If
            If (Not (ds.Tables("CATEGORY")) Is Nothing) Then
                MyBase.Tables.Add(New CATEGORYDataTable(ds.Tables("CATEGORY")))
            End If
            If (Not (ds.Tables("ENTERPRISE")) Is Nothing) Then
                MyBase.Tables.Add(New ENTERPRISEDataTable(ds.Tables("ENTERPRISE")))
            End If
            If (Not (ds.Tables("VERSION")) Is Nothing) Then
                MyBase.Tables.Add(New VERSIONDataTable(ds.Tables("VERSION")))
            End If
            If (Not (ds.Tables("ACTION")) Is Nothing) Then
                MyBase.Tables.Add(New ACTIONDataTable(ds.Tables("ACTION")))
            End If
            If (Not (ds.Tables("EVENT")) Is Nothing) Then
                MyBase.Tables.Add(New EVENTDataTable(ds.Tables("EVENT")))
            End If
            ' The document's dataset name, prefix, namespace, locale and case setting replace this
            ' instance's values before the Merge runs.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' Copied from the document, so the document decides whether keys and non-null columns
            ' are enforced after loading.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' As in the serialization constructor, Merge fills the typed shells by table name and
            ' adds their columns. The order must stay: shells first, then Merge, then InitVars.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read into this instance as it stands. InitVars
            ' then rebinds every field in case the table set changed.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Round-trips the schema through memory. WriteXmlSchema produces the XSD text, and
    ''' XmlSchema.Read parses it back into an object model.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' A Nothing encoding makes XmlTextWriter write UTF-8. XmlSchema.Read below detects that
        ' encoding from the bytes.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream positioned at its end. Without rewinding, the reader would
        ' find no content.
        stream.Position = 0
        ' With Nothing as the validation handler, XmlSchema.Read throws on a schema error instead
        ' of reporting it.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' The parameterless form also rebinds each table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' Passing True makes each table that is present rebind its own column fields as well. The
        ' binary path of the serialization constructor calls the other overload with False.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Rebinds each typed field to the table of the same name in Tables. A missing table leaves the
    ''' field Nothing. A table of that name that is a plain DataTable makes the CType throw
    ''' InvalidCastException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType of Nothing gives Nothing. A missing ALARM table therefore clears the field without
        ' an exception.
        Me.tableALARM = CType(MyBase.Tables("ALARM"),ALARMDataTable)
        ' With initTable False, the tables' own column fields are left as they are.
        If (initTable = true) Then
            ' This check lets a dataset without ALARM still rebind the other five tables.
            If (Not (Me.tableALARM) Is Nothing) Then
                Me.tableALARM.InitVars
            End If
        End If
        ' CATEGORY follows the same steps as ALARM: look up by name, cast, and rebind the columns
        ' when initTable is True.
        Me.tableCATEGORY = CType(MyBase.Tables("CATEGORY"),CATEGORYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCATEGORY) Is Nothing) Then
                Me.tableCATEGORY.InitVars
            End If
        End If
        ' ENTERPRISE: same lookup, cast and optional column rebind as the tables above.
        Me.tableENTERPRISE = CType(MyBase.Tables("ENTERPRISE"),ENTERPRISEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableENTERPRISE) Is Nothing) Then
                Me.tableENTERPRISE.InitVars
            End If
        End If
        ' VERSION: same lookup, cast and optional column rebind.
        Me.tableVERSION = CType(MyBase.Tables("VERSION"),VERSIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVERSION) Is Nothing) Then
                Me.tableVERSION.InitVars
            End If
        End If
        ' ACTION: same lookup, cast and optional column rebind.
        Me.tableACTION = CType(MyBase.Tables("ACTION"),ACTIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACTION) Is Nothing) Then
                Me.tableACTION.InitVars
            End If
        End If
        ' EVENT is handled last. If an earlier cast throws, this field and any others after the
        ' failing one keep their old values.
        Me.tableEVENT = CType(MyBase.Tables("EVENT"),EVENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEVENT) Is Nothing) Then
                Me.tableEVENT.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the fixed schema. The table names set in the table constructors ("ALARM", "CATEGORY",
    ''' "ENTERPRISE", "VERSION", "ACTION", "EVENT") must match the strings that InitVars and the
    ''' loading code look up.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' When the dataset is written as XML, this name is its root element. It matches the
        ' XmlRootAttribute on the class.
        Me.DataSetName = "TrapdConfData"
        ' With an empty prefix, elements are written in the dataset namespace without a prefix.
        Me.Prefix = ""
        ' This is the element namespace written to and expected from the XML files. Elements in
        ' any other namespace do not match these tables.
        Me.Namespace = "http://tempuri.org/trapdconf.xsd"
        ' With constraints enforced, every add or change is checked at once against the keys and
        ' non-null columns. For example, a second ALARM row with an existing ALARM_NAME throws
        ' ConstraintException.
        Me.EnforceConstraints = true
        ' IncludeSchema makes the schema travel with the data. That is what lets the deserializing
        ' constructor rebuild typed tables.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each field is assigned before Tables.Add, so the typed field and the collection entry
        ' are the same object from the start. The add order fixes each table's index in Tables.
        Me.tableALARM = New ALARMDataTable()
        MyBase.Tables.Add(Me.tableALARM)
        ' CATEGORY is the second table in Tables.
        Me.tableCATEGORY = New CATEGORYDataTable()
        MyBase.Tables.Add(Me.tableCATEGORY)
        ' ENTERPRISE is the third table in Tables.
        Me.tableENTERPRISE = New ENTERPRISEDataTable()
        MyBase.Tables.Add(Me.tableENTERPRISE)
        ' VERSION is the fourth table in Tables.
        Me.tableVERSION = New VERSIONDataTable()
        MyBase.Tables.Add(Me.tableVERSION)
        ' ACTION is the fifth table in Tables.
        Me.tableACTION = New ACTIONDataTable()
        MyBase.Tables.Add(Me.tableACTION)
        ' EVENT is the sixth and last table in Tables. Its typed property is _EVENT.
        Me.tableEVENT = New EVENTDataTable()
        MyBase.Tables.Add(Me.tableEVENT)
    End Sub
    
    ''' <summary>
    ''' The designer looks these up by the name ShouldSerialize plus the property name. Returning
    ''' False keeps each table's contents out of designer-written code. The name must follow the
    ''' property, which is why the EVENT one is ShouldSerialize_EVENT.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeALARM() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same rule as ShouldSerializeALARM, applied to the CATEGORY property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCATEGORY() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same rule, applied to the ENTERPRISE property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeENTERPRISE() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same rule, applied to the VERSION property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVERSION() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same rule, applied to the ACTION property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeACTION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_EVENT() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only a removal rebinds the typed fields, so that a removed table is not still reachable
    ''' through its property. An Add does not call InitVars here. A table added later under one of
    ''' the six names is picked up by the typed properties only when InitVars next runs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Add and Refresh actions fall through without any effect. After an add under one of the
        ' six names, the typed property keeps returning the older table, or Nothing, until
        ' InitVars runs.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' Rebinds all six fields and their column fields. The field of the removed table
            ' becomes Nothing, because its name no longer resolves in Tables.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' The XmlSchemaProviderAttribute on the class names this method by string, so the two must
    ''' stay in step or XmlSerializer cannot handle this type. It returns a content type of "any
    ''' element in the dataset namespace" and makes sure the full dataset schema is registered in
    ''' xs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to obtain the namespace and the schema. It never holds
        ' rows.
        Dim ds As TrapdConfData = New TrapdConfData()
        ' The returned type describes the dataset's content as an element from its namespace. The
        ' element declarations themselves are in dsSchema, which is registered in xs below.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' No MinOccurs, MaxOccurs or ProcessContents are set on this wildcard, so XmlSchemaAny's
        ' defaults apply. The table providers set all three explicitly.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' Taken from the fresh instance, so it is the namespace InitClass assigned.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' Built from a fresh instance, so it reflects the fixed schema from InitClass and never
        ' any rows or later changes.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs already holds schemas for this target namespace, look for one that writes out to
        ' the same bytes. When one is found, return without adding a second copy.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 holds dsSchema, written once. s2 is refilled for each candidate schema in turn.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' Written before the loop, so the serialized form of dsSchema is produced only
                ' once however many candidates there are.
                dsSchema.Write(s1)
                ' Only schemas registered under the same target namespace are compared. Schemas
                ' under other namespaces in xs are never read.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    ' The schema set yields XmlSchema objects, so this cast matches what the
                    ' enumerator returns.
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' One buffer is reused for every candidate. Truncating it first keeps bytes
                    ' from a longer earlier candidate out of the comparison.
                    s2.SetLength(0)
                    ' The candidate is written in the same way as dsSchema, so identical schemas
                    ' produce identical bytes to compare.
                    schema.Write(s2)
                    ' Different lengths cannot match, so the byte loop runs only when the lengths
                    ' are equal.
                    If (s1.Length = s2.Length) Then
                        ' Both writes left their streams at the end. Rewinding lets the byte loop
                        ' read each stream from its first byte.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop stops at the end of s1 or just past the first differing byte.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 is taken as a match.
                        If (s1.Position = s1.Length) Then
                            ' Returns the same content type as the path that adds the schema, but
                            ' leaves xs unchanged.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The streams are closed on every exit, including the early return from inside the
                ' loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no candidate matched, or when the set had nothing under this namespace. Any
        ' differing schema under the same namespace stays in the set alongside this one.
        xs.Add(dsSchema)
        ' Both exits return the same content type. They differ only in whether dsSchema was added
        ' to xs.
        Return type
    End Function
    
    ''' <summary>
    ''' Delegates for the typed row events. The base DataTable events still fire with untyped
    ''' arguments.
    ''' </summary>
    Public Delegate Sub ALARMRowChangeEventHandler(ByVal sender As Object, ByVal e As ALARMRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for the four CATEGORY row events. e.Row is already typed as CATEGORYRow.
    ''' </summary>
    Public Delegate Sub CATEGORYRowChangeEventHandler(ByVal sender As Object, ByVal e As CATEGORYRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for the four ENTERPRISE row events. e.Row is typed as ENTERPRISERow.
    ''' </summary>
    Public Delegate Sub ENTERPRISERowChangeEventHandler(ByVal sender As Object, ByVal e As ENTERPRISERowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for the four VERSION row events. e.Row is typed as VERSIONRow.
    ''' </summary>
    Public Delegate Sub VERSIONRowChangeEventHandler(ByVal sender As Object, ByVal e As VERSIONRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for the four ACTION row events. e.Row is typed as ACTIONRow.
    ''' </summary>
    Public Delegate Sub ACTIONRowChangeEventHandler(ByVal sender As Object, ByVal e As ACTIONRowChangeEvent)
    
    ''' <summary>
    ''' Handler shape for the four EVENT row events. e.Row is typed as EVENTRow.
    ''' </summary>
    Public Delegate Sub EVENTRowChangeEventHandler(ByVal sender As Object, ByVal e As EVENTRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ALARMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' ALARM table, keyed by ALARM_NAME. InitClass binds the cached column fields on normal
        ''' construction, and InitVars binds them after Clone or deserialization.
        ''' </summary>
        Private columnALARM_NAME As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Bound to the required String column ALARM_DESCRIPTION.
        ''' </summary>
        Private columnALARM_DESCRIPTION As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Bound to the Integer column ALARM_ID, which may hold DBNull.
        ''' </summary>
        Private columnALARM_ID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the name that TrapdConfData looks up, then builds the columns inside
        ''' BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' The base constructor leaves an unnamed table with no columns. The three lines below
            ' give it its name and schema.
            MyBase.New
            ' TrapdConfData.InitVars and the loading code find this table under this name, so it
            ' has to match the string they use.
            Me.TableName = "ALARM"
            ' BeginInit holds back the table's own initialization until EndInit, so the columns
            ' and key constraint from InitClass are completed together.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty shell around the settings of a table read from a schema. No columns are
        ''' created here; they come from the later Merge. The table must belong to a DataSet,
        ''' because its settings are compared with that dataset's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The name is copied so that the later Merge matches the staged table to this shell by
            ' name.
            Me.TableName = table.TableName
            ' Settings are copied only where they differ from the source dataset's. A table that
            ' merely inherited a value therefore keeps inheriting it from TrapdConfData.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' For example, a staged table with CaseSensitive True under a dataset with False
                ' gets True here. When both are False, nothing is set, and this table follows the
                ' dataset it is added to.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, for example "en-US" against "en-GB".
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                ' A namespace equal to the staged dataset's is not copied, so this table inherits
                ' the namespace of TrapdConfData instead.
                Me.Namespace = table.Namespace
            End If
            ' Prefix is copied unconditionally, even when it is empty.
            Me.Prefix = table.Prefix
            ' MinimumCapacity, the number of rows the table reserves room for at the start, is
            ' copied unconditionally.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base class restores columns and rows; InitVars binds the column fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base class restores the schema and rows stored in info. The column fields stay
            ' Nothing until InitVars runs on the next line.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALARM_NAMEColumn() As Global.System.Data.DataColumn
            Get
                ' Nothing until InitClass or InitVars has run on a table that has an ALARM_NAME
                ' column.
                Return Me.columnALARM_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALARM_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                ' Nothing if the table has no ALARM_DESCRIPTION column when InitVars runs.
                Return Me.columnALARM_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALARM_IDColumn() As Global.System.Data.DataColumn
            Get
                ' Nothing if the table has no ALARM_ID column when InitVars runs.
                Return Me.columnALARM_ID
            End Get
        End Property
        
        ''' <summary>
        ''' The same value as Rows.Count, hidden from property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' A typed view of Rows(index); an index out of range throws as Rows does. The cast holds
        ''' because NewRowFromBuilder makes every row an ALARMRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ALARMRow
            Get
                Return CType(Me.Rows(index),ALARMRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events, raised after the matching base events.
        ''' </summary>
        Public Event ALARMRowChanging As ALARMRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowChanged after the base RowChanged event, only when it has at least one
        ''' handler.
        ''' </summary>
        Public Event ALARMRowChanged As ALARMRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleting before the row is marked deleted, so its values can still be
        ''' read.
        ''' </summary>
        Public Event ALARMRowDeleting As ALARMRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleted after the row is marked deleted.
        ''' </summary>
        Public Event ALARMRowDeleted As ALARMRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from NewALARMRow of this table. A row already in another table is
        ''' rejected by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddALARMRow(ByVal row As ALARMRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are assigned to columns by position, so the array order must stay name,
        ''' description, id as in InitClass. A duplicate ALARM_NAME throws ConstraintException at
        ''' Rows.Add. This overload always stores an id, so a row without one needs NewALARMRow and
        ''' SetALARM_IDNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddALARMRow(ByVal ALARM_NAME As String, ByVal ALARM_DESCRIPTION As String, ByVal ALARM_ID As Integer) As ALARMRow
            ' NewRow builds the row through NewRowFromBuilder, so the cast to ALARMRow holds. The
            ' row is detached until Rows.Add.
            Dim rowALARMRow As ALARMRow = CType(Me.NewRow,ALARMRow)
            ' ALARM_ID is boxed as an Integer, matching the column's type, so no conversion is
            ' needed when the array is assigned.
            Dim columnValuesArray() As Object = New Object() {ALARM_NAME, ALARM_DESCRIPTION, ALARM_ID}
            ' A Nothing element in the array leaves its column as DBNull. With constraints
            ' enforced, Nothing for ALARM_NAME or ALARM_DESCRIPTION is then rejected by Rows.Add.
            rowALARMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowALARMRow)
            Return rowALARMRow
        End Function
        
        ''' <summary>
        ''' ALARM_NAME is the primary key, and this returns Nothing when no row matches. Matching
        ''' follows the dataset's CaseSensitive, which is False unless changed, so "Disk" finds a
        ''' row named "DISK".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByALARM_NAME(ByVal ALARM_NAME As String) As ALARMRow
            ' The key array has one element, matching the single-column primary key set in
            ' InitClass. Rows.Find throws if the table has no primary key.
            Return CType(Me.Rows.Find(New Object() {ALARM_NAME}),ALARMRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so For Each can take each item as an ALARMRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars binds the clone's column fields to the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Base Clone gets its new table from CreateInstance, so the result is an
            ' ALARMDataTable and the cast holds.
            Dim cln As ALARMDataTable = CType(MyBase.Clone,ALARMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base Clone and Copy produce an ALARMDataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ALARMDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds by column name. A missing column leaves its field Nothing, and the matching row
        ''' property then throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Looked up by name, so a column rename in the schema leaves this field Nothing.
            Me.columnALARM_NAME = MyBase.Columns("ALARM_NAME")
            Me.columnALARM_DESCRIPTION = MyBase.Columns("ALARM_DESCRIPTION")
            Me.columnALARM_ID = MyBase.Columns("ALARM_ID")
        End Sub
        
        ''' <summary>
        ''' The column order here fixes the order that AddALARMRow's array relies on. ALARM_NAME is
        ''' a unique, non-null key, ALARM_DESCRIPTION is required, and ALARM_ID may be DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' A Nothing expression makes this a stored column, not a computed one.
            ' MappingType.Element writes it as a child element rather than as an attribute.
            Me.columnALARM_NAME = New Global.System.Data.DataColumn("ALARM_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALARM_NAME)
            ' The second column. Its position must stay second for the ItemArray in AddALARMRow.
            Me.columnALARM_DESCRIPTION = New Global.System.Data.DataColumn("ALARM_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALARM_DESCRIPTION)
            ' The third column, typed Integer. It is left with the default AllowDBNull of True.
            Me.columnALARM_ID = New Global.System.Data.DataColumn("ALARM_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALARM_ID)
            ' The third argument, True, makes this constraint the primary key, which
            ' FindByALARM_NAME relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnALARM_NAME}, true))
            ' A null key is rejected as soon as a row is added or changed.
            Me.columnALARM_NAME.AllowDBNull = false
            ' The primary-key constraint above already covers this single column, and this line
            ' states the same uniqueness rule on the column itself.
            Me.columnALARM_NAME.Unique = true
            ' 2147483647 is Int32.MaxValue, so there is no practical limit on string length.
            Me.columnALARM_NAME.MaxLength = 2147483647
            ' Required, like ALARM_NAME. Unlike ALARM_NAME, it is not unique.
            Me.columnALARM_DESCRIPTION.AllowDBNull = false
            Me.columnALARM_DESCRIPTION.MaxLength = 2147483647
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose columns are all DBNull. It must be filled and then passed
        ''' to AddALARMRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewALARMRow() As ALARMRow
            Return CType(Me.NewRow,ALARMRow)
        End Function
        
        ''' <summary>
        ''' Every row this table creates is an ALARMRow; the casts in Item and in the events depend
        ''' on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ALARMRow(builder)
        End Function
        
        ''' <summary>
        ''' Lets the base class allocate arrays of ALARMRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ALARMRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first. The typed event is raised, and its argument built, only when it
        ''' has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' ALARMRowChangedEvent is the delegate field Visual Basic creates behind the
            ' ALARMRowChanged event. It is Nothing when no handler is attached.
            If (Not (Me.ALARMRowChangedEvent) Is Nothing) Then
                RaiseEvent ALARMRowChanged(Me, New ALARMRowChangeEvent(CType(e.Row,ALARMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is applied. An exception thrown by a handler propagates out
            ' of the add or edit that caused it.
            MyBase.OnRowChanging(e)
            If (Not (Me.ALARMRowChangingEvent) Is Nothing) Then
                RaiseEvent ALARMRowChanging(Me, New ALARMRowChangeEvent(CType(e.Row,ALARMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' At this point the row is in the Deleted state. Reading its current values through
            ' e.Row throws, and only the Original version can be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ALARMRowDeletedEvent) Is Nothing) Then
                RaiseEvent ALARMRowDeleted(Me, New ALARMRowChangeEvent(CType(e.Row,ALARMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row has not been marked deleted yet, so handlers can still read its current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ALARMRowDeletingEvent) Is Nothing) Then
                RaiseEvent ALARMRowDeleting(Me, New ALARMRowChangeEvent(CType(e.Row,ALARMRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out entirely instead of marking it Deleted, so no Deleted row
        ''' is left behind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveALARMRow(ByVal row As ALARMRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table type, named by the XmlSchemaProviderAttribute on the
        ''' class. The content type accepts any number of XML Schema elements followed by at least
        ''' one diffgram element, both processed laxly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is built on every call, only to obtain the namespace and schema. It
            ' never holds rows.
            Dim ds As TrapdConfData = New TrapdConfData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits elements from the XML Schema namespace, so an inline
            ' schema may precede the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded MaxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard admits elements from the diffgram namespace. MaxOccurs is left
            ' at its default of 1, so exactly one such element is allowed.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes carry the dataset namespace and the table class name, so the
            ' content can be tied to this typed table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This value must match the name of this class.
            attribute2.FixedValue = "ALARMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema of the whole dataset, with all six tables, is what is registered in xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same duplicate check as in TrapdConfData.GetTypedDataSetSchema. It registers the
            ' whole dataset schema, not just this table.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' As in the dataset provider, s2 is truncated before each candidate is
                        ' written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A full match returns without adding a second copy of the dataset
                            ' schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            ' The same content type is returned whether or not dsSchema was added.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class CATEGORYDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' CATEGORY table, keyed by the Long CATEGORY_ID. CATEGORY_TITLE1 is required and
        ''' CATEGORY_TITLE2 is optional.
        ''' </summary>
        Private columnCATEGORY_ID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Bound to the required String column CATEGORY_TITLE1.
        ''' </summary>
        Private columnCATEGORY_TITLE1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Bound to the String column CATEGORY_TITLE2, which may hold DBNull.
        ''' </summary>
        Private columnCATEGORY_TITLE2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' TrapdConfData looks this table up under this name.
            Me.TableName = "CATEGORY"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' An empty shell like ALARMDataTable's; its columns come from the later Merge.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' For example, a staged CATEGORY table with CaseSensitive True under a dataset with
            ' False gets True here. Otherwise the table follows its dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, as in the other shells.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base class restores the columns and rows. InitVars then binds the three column
            ' fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CATEGORY_IDColumn() As Global.System.Data.DataColumn
            Get
                ' The Long key column. It is Nothing until InitClass or InitVars has run.
                Return Me.columnCATEGORY_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CATEGORY_TITLE1Column() As Global.System.Data.DataColumn
            Get
                ' Nothing if the table has no CATEGORY_TITLE1 column when InitVars runs.
                Return Me.columnCATEGORY_TITLE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CATEGORY_TITLE2Column() As Global.System.Data.DataColumn
            Get
                ' Nothing if the table has no CATEGORY_TITLE2 column when InitVars runs.
                Return Me.columnCATEGORY_TITLE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CATEGORYRow
            Get
                ' The cast holds because NewRowFromBuilder makes every row of this table a
                ' CATEGORYRow.
                Return CType(Me.Rows(index),CATEGORYRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by OnRowChanging after the base event, before the change takes effect.
        ''' </summary>
        Public Event CATEGORYRowChanging As CATEGORYRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowChanged after the base event.
        ''' </summary>
        Public Event CATEGORYRowChanged As CATEGORYRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleting while the row is still readable.
        ''' </summary>
        Public Event CATEGORYRowDeleting As CATEGORYRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleted once the row is in the Deleted state.
        ''' </summary>
        Public Event CATEGORYRowDeleted As CATEGORYRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCATEGORYRow(ByVal row As CATEGORYRow)
            ' The row must come from NewCATEGORYRow of this table. The key and non-null rules are
            ' checked here.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The array order CATEGORY_ID, CATEGORY_TITLE1, CATEGORY_TITLE2 must match InitClass. A
        ''' repeated id throws ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCATEGORYRow(
                    ByVal CATEGORY_ID As Long,
                    ByVal CATEGORY_TITLE1 As String,
                    ByVal CATEGORY_TITLE2 As String) As CATEGORYRow
            ' NewRow builds the row through NewRowFromBuilder, so it is a detached CATEGORYRow.
            Dim rowCATEGORYRow As CATEGORYRow = CType(Me.NewRow,CATEGORYRow)
            ' CATEGORY_ID is boxed as a Long to match its column type. Passing Nothing for
            ' CATEGORY_TITLE2 leaves it DBNull, which that column allows.
            Dim columnValuesArray() As Object = New Object() {CATEGORY_ID, CATEGORY_TITLE1, CATEGORY_TITLE2}
            rowCATEGORYRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCATEGORYRow)
            Return rowCATEGORYRow
        End Function
        
        ''' <summary>
        ''' The key is a Long; an Integer id is widened on the call. Returns Nothing when absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCATEGORY_ID(ByVal CATEGORY_ID As Long) As CATEGORYRow
            ' The Long is boxed into the key array, matching the Long key column.
            Return CType(Me.Rows.Find(New Object() {CATEGORY_ID}),CATEGORYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' CreateInstance makes base Clone produce a CATEGORYDataTable, so the cast holds.
            ' InitVars then binds the clone's own columns.
            Dim cln As CATEGORYDataTable = CType(MyBase.Clone,CATEGORYDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base Clone and Copy produce a CATEGORYDataTable instead of a plain DataTable.
            Return New CATEGORYDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' A missing column leaves its field Nothing, and the matching CATEGORYRow property
            ' then throws.
            Me.columnCATEGORY_ID = MyBase.Columns("CATEGORY_ID")
            Me.columnCATEGORY_TITLE1 = MyBase.Columns("CATEGORY_TITLE1")
            Me.columnCATEGORY_TITLE2 = MyBase.Columns("CATEGORY_TITLE2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The key column is typed Long, so stored values are 64-bit integers.
            Me.columnCATEGORY_ID = New Global.System.Data.DataColumn("CATEGORY_ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORY_ID)
            Me.columnCATEGORY_TITLE1 = New Global.System.Data.DataColumn("CATEGORY_TITLE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORY_TITLE1)
            Me.columnCATEGORY_TITLE2 = New Global.System.Data.DataColumn("CATEGORY_TITLE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORY_TITLE2)
            ' The third argument, True, makes this constraint the primary key that
            ' FindByCATEGORY_ID uses.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCATEGORY_ID}, true))
            ' MaxLength is set only on the string columns; CATEGORY_ID is a Long.
            Me.columnCATEGORY_ID.AllowDBNull = false
            Me.columnCATEGORY_ID.Unique = true
            ' TITLE1 is required. A row without it is rejected when added.
            Me.columnCATEGORY_TITLE1.AllowDBNull = false
            Me.columnCATEGORY_TITLE1.MaxLength = 2147483647
            ' TITLE2 keeps the default AllowDBNull of True, so it may be DBNull.
            Me.columnCATEGORY_TITLE2.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCATEGORYRow() As CATEGORYRow
            ' Returns a detached row with all columns DBNull. It must be filled and passed to
            ' AddCATEGORYRow.
            Return CType(Me.NewRow,CATEGORYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a CATEGORYRow. The casts in Item and in the events
            ' rely on it.
            Return New CATEGORYRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Lets the base class allocate arrays of CATEGORYRow.
            Return GetType(CATEGORYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' CATEGORYRowChangedEvent is the delegate field behind the event. The argument is
            ' built only when it is not Nothing.
            If (Not (Me.CATEGORYRowChangedEvent) Is Nothing) Then
                RaiseEvent CATEGORYRowChanged(Me, New CATEGORYRowChangeEvent(CType(e.Row,CATEGORYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' An exception from a CATEGORYRowChanging handler propagates out of the add or edit
            ' that caused it.
            MyBase.OnRowChanging(e)
            If (Not (Me.CATEGORYRowChangingEvent) Is Nothing) Then
                RaiseEvent CATEGORYRowChanging(Me, New CATEGORYRowChangeEvent(CType(e.Row,CATEGORYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is already Deleted here, so only its Original values can be read through
            ' e.Row.
            MyBase.OnRowDeleted(e)
            If (Not (Me.CATEGORYRowDeletedEvent) Is Nothing) Then
                RaiseEvent CATEGORYRowDeleted(Me, New CATEGORYRowChangeEvent(CType(e.Row,CATEGORYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is still readable while this event runs.
            MyBase.OnRowDeleting(e)
            If (Not (Me.CATEGORYRowDeletingEvent) Is Nothing) Then
                RaiseEvent CATEGORYRowDeleting(Me, New CATEGORYRowChangeEvent(CType(e.Row,CATEGORYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCATEGORYRow(ByVal row As CATEGORYRow)
            ' Rows.Remove takes the row out entirely, so no Deleted row remains to be accepted.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same layout as ALARMDataTable.GetTypedTableSchema, differing only in the tableTypeName
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset supplies the namespace and the full schema. It never holds rows.
            Dim ds As TrapdConfData = New TrapdConfData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            ' This value must match the name of this class.
            attribute2.FixedValue = "CATEGORYDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same byte comparison as the dataset provider. A match returns without adding to
            ' xs.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ENTERPRISEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' ENTERPRISE table, keyed by ENTERPRISE_ID, which is held as a string. Both columns are
        ''' required.
        ''' </summary>
        Private columnENTERPRISE_ID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Bound to the required String column ENTERPRISE_NAME.
        ''' </summary>
        Private columnENTERPRISE_NAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' TrapdConfData looks this table up under this name.
            Me.TableName = "ENTERPRISE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' This constructor does not call InitClass, so CaseSensitive True reaches the shell
            ' only from here. For example, a staged table with True under a dataset with False
            ' gets True, while a staged table with False leaves the shell following its dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base class restores the columns, rows and case setting. InitVars then binds the
            ' two column fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ENTERPRISE_IDColumn() As Global.System.Data.DataColumn
            Get
                ' The string key column. It is Nothing until InitClass or InitVars has run.
                Return Me.columnENTERPRISE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ENTERPRISE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                ' Nothing if the table has no ENTERPRISE_NAME column when InitVars runs.
                Return Me.columnENTERPRISE_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ENTERPRISERow
            Get
                ' The cast holds because NewRowFromBuilder makes every row an ENTERPRISERow.
                Return CType(Me.Rows(index),ENTERPRISERow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by OnRowChanging after the base event, before the change takes effect.
        ''' </summary>
        Public Event ENTERPRISERowChanging As ENTERPRISERowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowChanged after the base event.
        ''' </summary>
        Public Event ENTERPRISERowChanged As ENTERPRISERowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleting while the row is still readable.
        ''' </summary>
        Public Event ENTERPRISERowDeleting As ENTERPRISERowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleted once the row is Deleted.
        ''' </summary>
        Public Event ENTERPRISERowDeleted As ENTERPRISERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddENTERPRISERow(ByVal row As ENTERPRISERow)
            ' The row must come from NewENTERPRISERow of this table. The key and non-null rules
            ' are checked here.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The order is id, then name. A repeated id throws ConstraintException, and ids differing
        ''' only in case count as distinct.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddENTERPRISERow(ByVal ENTERPRISE_ID As String, ByVal ENTERPRISE_NAME As String) As ENTERPRISERow
            ' A detached ENTERPRISERow built through NewRowFromBuilder.
            Dim rowENTERPRISERow As ENTERPRISERow = CType(Me.NewRow,ENTERPRISERow)
            ' A Nothing element leaves its column DBNull. Both ENTERPRISE columns are required, so
            ' such a row is rejected by Rows.Add.
            Dim columnValuesArray() As Object = New Object() {ENTERPRISE_ID, ENTERPRISE_NAME}
            rowENTERPRISERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowENTERPRISERow)
            Return rowENTERPRISERow
        End Function
        
        ''' <summary>
        ''' Unlike ALARM, this table is case-sensitive, so "abc" does not find a row keyed "ABC".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByENTERPRISE_ID(ByVal ENTERPRISE_ID As String) As ENTERPRISERow
            ' The key array has one element, matching the single-column primary key.
            Return CType(Me.Rows.Find(New Object() {ENTERPRISE_ID}),ENTERPRISERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds because CreateInstance makes base Clone return an
            ' ENTERPRISEDataTable.
            Dim cln As ENTERPRISEDataTable = CType(MyBase.Clone,ENTERPRISEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base Clone and Copy produce an ENTERPRISEDataTable.
            Return New ENTERPRISEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Looked up by name. A missing column leaves its field Nothing.
            Me.columnENTERPRISE_ID = MyBase.Columns("ENTERPRISE_ID")
            Me.columnENTERPRISE_NAME = MyBase.Columns("ENTERPRISE_NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The id is stored as a String, so "007" and "7" are different keys.
            Me.columnENTERPRISE_ID = New Global.System.Data.DataColumn("ENTERPRISE_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTERPRISE_ID)
            Me.columnENTERPRISE_NAME = New Global.System.Data.DataColumn("ENTERPRISE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTERPRISE_NAME)
            ' The third argument, True, makes this the primary key used by FindByENTERPRISE_ID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnENTERPRISE_ID}, true))
            Me.columnENTERPRISE_ID.AllowDBNull = false
            Me.columnENTERPRISE_ID.Unique = true
            Me.columnENTERPRISE_ID.MaxLength = 2147483647
            ' The name is required but not unique, so two ids may share one name.
            Me.columnENTERPRISE_NAME.AllowDBNull = false
            Me.columnENTERPRISE_NAME.MaxLength = 2147483647
            ' Applies to this table's unique key and to Find, overriding the dataset's setting for
            ' this table only.
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewENTERPRISERow() As ENTERPRISERow
            ' Returns a detached row with both columns DBNull. Both must be set before
            ' AddENTERPRISERow.
            Return CType(Me.NewRow,ENTERPRISERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is an ENTERPRISERow, which the casts elsewhere rely on.
            Return New ENTERPRISERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Lets the base class allocate arrays of ENTERPRISERow.
            Return GetType(ENTERPRISERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The typed argument is built only when ENTERPRISERowChangedEvent, the event's
            ' delegate field, has a handler.
            If (Not (Me.ENTERPRISERowChangedEvent) Is Nothing) Then
                RaiseEvent ENTERPRISERowChanged(Me, New ENTERPRISERowChangeEvent(CType(e.Row,ENTERPRISERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' An exception from a handler here propagates out of the add or edit that caused it.
            If (Not (Me.ENTERPRISERowChangingEvent) Is Nothing) Then
                RaiseEvent ENTERPRISERowChanging(Me, New ENTERPRISERowChangeEvent(CType(e.Row,ENTERPRISERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The row is already Deleted, so only its Original values can be read.
            If (Not (Me.ENTERPRISERowDeletedEvent) Is Nothing) Then
                RaiseEvent ENTERPRISERowDeleted(Me, New ENTERPRISERowChangeEvent(CType(e.Row,ENTERPRISERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' The row is still readable while this event runs.
            If (Not (Me.ENTERPRISERowDeletingEvent) Is Nothing) Then
                RaiseEvent ENTERPRISERowDeleting(Me, New ENTERPRISERowChangeEvent(CType(e.Row,ENTERPRISERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveENTERPRISERow(ByVal row As ENTERPRISERow)
            ' Rows.Remove takes the row out entirely rather than marking it Deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset supplies the namespace and schema. It never holds rows.
            Dim ds As TrapdConfData = New TrapdConfData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            ' This value must match the name of this class.
            attribute2.FixedValue = "ENTERPRISEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same byte comparison as the dataset provider. A match returns without adding to
            ' xs.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class VERSIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' VERSION table. Its only column is also its key, so each version string appears at most
        ''' once.
        ''' </summary>
        Private columnVERSION_STR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' TrapdConfData looks this table up under this name.
            Me.TableName = "VERSION"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' For example, a staged VERSION table with CaseSensitive True under a dataset with
            ' False gets True. Otherwise the table follows its dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base class restores the column and rows. InitVars then binds the single column
            ' field.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VERSION_STRColumn() As Global.System.Data.DataColumn
            Get
                ' Nothing until InitClass or InitVars has run on a table with a VERSION_STR
                ' column.
                Return Me.columnVERSION_STR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As VERSIONRow
            Get
                ' The cast holds because NewRowFromBuilder makes every row a VERSIONRow.
                Return CType(Me.Rows(index),VERSIONRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by OnRowChanging after the base event, before the change takes effect.
        ''' </summary>
        Public Event VERSIONRowChanging As VERSIONRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowChanged after the base event.
        ''' </summary>
        Public Event VERSIONRowChanged As VERSIONRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleting while the row is still readable.
        ''' </summary>
        Public Event VERSIONRowDeleting As VERSIONRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleted once the row is Deleted.
        ''' </summary>
        Public Event VERSIONRowDeleted As VERSIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVERSIONRow(ByVal row As VERSIONRow)
            ' The row must come from NewVERSIONRow of this table. The unique key is checked here.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' A repeated string throws ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVERSIONRow(ByVal VERSION_STR As String) As VERSIONRow
            Dim rowVERSIONRow As VERSIONRow = CType(Me.NewRow,VERSIONRow)
            ' A single-element array, because the table has one column. Nothing leaves it DBNull,
            ' which Rows.Add rejects.
            Dim columnValuesArray() As Object = New Object() {VERSION_STR}
            rowVERSIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVERSIONRow)
            Return rowVERSIONRow
        End Function
        
        ''' <summary>
        ''' Returns Nothing when absent. Matching follows the dataset's CaseSensitive.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByVERSION_STR(ByVal VERSION_STR As String) As VERSIONRow
            Return CType(Me.Rows.Find(New Object() {VERSION_STR}),VERSIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows, so For Each can take each item as a VERSIONRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds because CreateInstance makes base Clone return a VERSIONDataTable.
            Dim cln As VERSIONDataTable = CType(MyBase.Clone,VERSIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base Clone and Copy produce a VERSIONDataTable.
            Return New VERSIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Looked up by name. A missing column leaves the field Nothing.
            Me.columnVERSION_STR = MyBase.Columns("VERSION_STR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The only column. Its value is both the data and the key.
            Me.columnVERSION_STR = New Global.System.Data.DataColumn("VERSION_STR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVERSION_STR)
            ' The third argument, True, makes this the primary key used by FindByVERSION_STR.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVERSION_STR}, true))
            ' A null version string is rejected as soon as a row is added or changed.
            Me.columnVERSION_STR.AllowDBNull = false
            Me.columnVERSION_STR.Unique = true
            Me.columnVERSION_STR.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVERSIONRow() As VERSIONRow
            ' Returns a detached row whose only column is DBNull. It must be set before
            ' AddVERSIONRow.
            Return CType(Me.NewRow,VERSIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a VERSIONRow.
            Return New VERSIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Lets the base class allocate arrays of VERSIONRow.
            Return GetType(VERSIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The argument is built only when VERSIONRowChangedEvent, the event's delegate field,
            ' has a handler.
            If (Not (Me.VERSIONRowChangedEvent) Is Nothing) Then
                RaiseEvent VERSIONRowChanged(Me, New VERSIONRowChangeEvent(CType(e.Row,VERSIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' An exception from a handler here propagates out of the add or edit that caused it.
            If (Not (Me.VERSIONRowChangingEvent) Is Nothing) Then
                RaiseEvent VERSIONRowChanging(Me, New VERSIONRowChangeEvent(CType(e.Row,VERSIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The row is already Deleted, so only its Original value can be read.
            If (Not (Me.VERSIONRowDeletedEvent) Is Nothing) Then
                RaiseEvent VERSIONRowDeleted(Me, New VERSIONRowChangeEvent(CType(e.Row,VERSIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' The row is still readable while this event runs.
            If (Not (Me.VERSIONRowDeletingEvent) Is Nothing) Then
                RaiseEvent VERSIONRowDeleting(Me, New VERSIONRowChangeEvent(CType(e.Row,VERSIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVERSIONRow(ByVal row As VERSIONRow)
            ' Rows.Remove takes the row out entirely rather than marking it Deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset supplies the namespace and schema. It never holds rows.
            Dim ds As TrapdConfData = New TrapdConfData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            ' This value must match the name of this class.
            attribute2.FixedValue = "VERSIONDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same byte comparison as the dataset provider. A match returns without adding to
            ' xs.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ACTIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' ACTION table, keyed by ACTION_TITLE. ACTION_TIMEOUT is required but stored as a string;
        ''' ACTION_COMMAND and ACTION_COMMENT are optional.
        ''' </summary>
        Private columnACTION_TITLE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Bound to the optional String column ACTION_COMMAND.
        ''' </summary>
        Private columnACTION_COMMAND As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Bound to ACTION_TIMEOUT, a required column held as a String.
        ''' </summary>
        Private columnACTION_TIMEOUT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Bound to the optional String column ACTION_COMMENT.
        ''' </summary>
        Private columnACTION_COMMENT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' TrapdConfData looks this table up under this name.
            Me.TableName = "ACTION"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' For example, a staged ACTION table with CaseSensitive True under a dataset with
            ' False gets True. Otherwise the table follows its dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base class restores the columns and rows. InitVars then binds the four column
            ' fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACTION_TITLEColumn() As Global.System.Data.DataColumn
            Get
                ' The key column. It is Nothing until InitClass or InitVars has run.
                Return Me.columnACTION_TITLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACTION_COMMANDColumn() As Global.System.Data.DataColumn
            Get
                ' Nothing if the table has no ACTION_COMMAND column when InitVars runs.
                Return Me.columnACTION_COMMAND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACTION_TIMEOUTColumn() As Global.System.Data.DataColumn
            Get
                ' Nothing if the table has no ACTION_TIMEOUT column when InitVars runs.
                Return Me.columnACTION_TIMEOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACTION_COMMENTColumn() As Global.System.Data.DataColumn
            Get
                ' Nothing if the table has no ACTION_COMMENT column when InitVars runs.
                Return Me.columnACTION_COMMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ACTIONRow
            Get
                ' The cast holds because NewRowFromBuilder makes every row an ACTIONRow.
                Return CType(Me.Rows(index),ACTIONRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by OnRowChanging after the base event, before the change takes effect.
        ''' </summary>
        Public Event ACTIONRowChanging As ACTIONRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowChanged after the base event.
        ''' </summary>
        Public Event ACTIONRowChanged As ACTIONRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleting while the row is still readable.
        ''' </summary>
        Public Event ACTIONRowDeleting As ACTIONRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleted once the row is Deleted.
        ''' </summary>
        Public Event ACTIONRowDeleted As ACTIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddACTIONRow(ByVal row As ACTIONRow)
            ' The row must come from NewACTIONRow of this table. The key and non-null rules are
            ' checked here.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The array order title, command, timeout, comment must match InitClass. The timeout is
        ''' passed as a string and is not parsed here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddACTIONRow(
                    ByVal ACTION_TITLE As String,
                    ByVal ACTION_COMMAND As String,
                    ByVal ACTION_TIMEOUT As String,
                    ByVal ACTION_COMMENT As String) As ACTIONRow
            Dim rowACTIONRow As ACTIONRow = CType(Me.NewRow,ACTIONRow)
            ' Nothing for ACTION_COMMAND or ACTION_COMMENT leaves that column DBNull, which is
            ' allowed. Nothing for ACTION_TITLE or ACTION_TIMEOUT makes Rows.Add reject the row.
            Dim columnValuesArray() As Object = New Object() {ACTION_TITLE, ACTION_COMMAND, ACTION_TIMEOUT, ACTION_COMMENT}
            rowACTIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowACTIONRow)
            Return rowACTIONRow
        End Function
        
        ''' <summary>
        ''' Returns Nothing when absent. Matching follows the dataset's CaseSensitive.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByACTION_TITLE(ByVal ACTION_TITLE As String) As ACTIONRow
            ' The title is the whole key, so the array has one element.
            Return CType(Me.Rows.Find(New Object() {ACTION_TITLE}),ACTIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows, so For Each can take each item as an ACTIONRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds because CreateInstance makes base Clone return an ACTIONDataTable.
            Dim cln As ACTIONDataTable = CType(MyBase.Clone,ACTIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base Clone and Copy produce an ACTIONDataTable.
            Return New ACTIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Looked up by name. A missing column leaves its field Nothing.
            Me.columnACTION_TITLE = MyBase.Columns("ACTION_TITLE")
            Me.columnACTION_COMMAND = MyBase.Columns("ACTION_COMMAND")
            Me.columnACTION_TIMEOUT = MyBase.Columns("ACTION_TIMEOUT")
            Me.columnACTION_COMMENT = MyBase.Columns("ACTION_COMMENT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACTION_TITLE = New Global.System.Data.DataColumn("ACTION_TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACTION_TITLE)
            Me.columnACTION_COMMAND = New Global.System.Data.DataColumn("ACTION_COMMAND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACTION_COMMAND)
            ' The timeout is a String column. Text such as "30s" is stored as given.
            Me.columnACTION_TIMEOUT = New Global.System.Data.DataColumn("ACTION_TIMEOUT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACTION_TIMEOUT)
            Me.columnACTION_COMMENT = New Global.System.Data.DataColumn("ACTION_COMMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACTION_COMMENT)
            ' The third argument, True, makes ACTION_TITLE the primary key used by
            ' FindByACTION_TITLE.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnACTION_TITLE}, true))
            Me.columnACTION_TITLE.AllowDBNull = false
            Me.columnACTION_TITLE.Unique = true
            Me.columnACTION_TITLE.MaxLength = 2147483647
            ' ACTION_COMMAND keeps the default AllowDBNull of True, so it may be DBNull.
            Me.columnACTION_COMMAND.MaxLength = 2147483647
            ' ACTION_TIMEOUT gets no MaxLength, so it keeps the default of -1, which also means no
            ' limit.
            Me.columnACTION_TIMEOUT.AllowDBNull = false
            ' ACTION_COMMENT also keeps AllowDBNull True.
            Me.columnACTION_COMMENT.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewACTIONRow() As ACTIONRow
            ' Returns a detached row with all four columns DBNull. The title and timeout must be
            ' set before AddACTIONRow.
            Return CType(Me.NewRow,ACTIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is an ACTIONRow.
            Return New ACTIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Lets the base class allocate arrays of ACTIONRow.
            Return GetType(ACTIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The argument is built only when ACTIONRowChangedEvent, the event's delegate field,
            ' has a handler.
            If (Not (Me.ACTIONRowChangedEvent) Is Nothing) Then
                RaiseEvent ACTIONRowChanged(Me, New ACTIONRowChangeEvent(CType(e.Row,ACTIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' An exception from a handler here propagates out of the add or edit that caused it.
            If (Not (Me.ACTIONRowChangingEvent) Is Nothing) Then
                RaiseEvent ACTIONRowChanging(Me, New ACTIONRowChangeEvent(CType(e.Row,ACTIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The row is already Deleted, so only its Original values can be read.
            If (Not (Me.ACTIONRowDeletedEvent) Is Nothing) Then
                RaiseEvent ACTIONRowDeleted(Me, New ACTIONRowChangeEvent(CType(e.Row,ACTIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' The row is still readable while this event runs.
            If (Not (Me.ACTIONRowDeletingEvent) Is Nothing) Then
                RaiseEvent ACTIONRowDeleting(Me, New ACTIONRowChangeEvent(CType(e.Row,ACTIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveACTIONRow(ByVal row As ACTIONRow)
            ' Rows.Remove takes the row out entirely rather than marking it Deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset supplies the namespace and schema. It never holds rows.
            Dim ds As TrapdConfData = New TrapdConfData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            ' This value must match the name of this class.
            attribute2.FixedValue = "ACTIONDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same byte comparison as the dataset provider. A match returns without adding to
            ' xs.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class EVENTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' EVENT table, keyed by EVENT_NAME. Name, OID, category and severity are required; the
        ''' other six columns are optional. InitClass declares no relation, so EVENT_CATEGORY is not
        ''' checked against the CATEGORY table.
        ''' </summary>
        Private columnEVENT_NAME As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required String column EVENT_OID.
        ''' </summary>
        Private columnEVENT_OID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required String column EVENT_CATEGORY. Any text is accepted, whether or not a CATEGORY
        ''' row matches it.
        ''' </summary>
        Private columnEVENT_CATEGORY As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required String column EVENT_SEVERITY, held as text.
        ''' </summary>
        Private columnEVENT_SEVERITY As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The first of the six optional columns. These run from EVENT_FORMAT to EVENT_NODES.
        ''' </summary>
        Private columnEVENT_FORMAT As Global.System.Data.DataColumn
        
        Private columnEVENT_FORWARD As Global.System.Data.DataColumn
        
        Private columnEVENT_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnEVENT_EXEC As Global.System.Data.DataColumn
        
        Private columnEVENT_DISPLAY As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The last optional column. It is the tenth and final position in AddEVENTRow's array.
        ''' </summary>
        Private columnEVENT_NODES As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' TrapdConfData looks this table up under this name.
            Me.TableName = "EVENT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' This constructor does not call InitClass, so EVENT's CaseSensitive True reaches the
            ' shell only from here, when the staged table differs from its dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base class restores the columns and rows. InitVars then binds the ten column
            ' fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EVENT_NAMEColumn() As Global.System.Data.DataColumn
            Get
                ' The key column. It is Nothing until InitClass or InitVars has run.
                Return Me.columnEVENT_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EVENT_OIDColumn() As Global.System.Data.DataColumn
            Get
                ' Nothing if the table has no EVENT_OID column when InitVars runs. The same holds
                ' for each column property below.
                Return Me.columnEVENT_OID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EVENT_CATEGORYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEVENT_CATEGORY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EVENT_SEVERITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEVENT_SEVERITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EVENT_FORMATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEVENT_FORMAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EVENT_FORWARDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEVENT_FORWARD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EVENT_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEVENT_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EVENT_EXECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEVENT_EXEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EVENT_DISPLAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEVENT_DISPLAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EVENT_NODESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEVENT_NODES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EVENTRow
            Get
                ' The cast holds because NewRowFromBuilder makes every row an EVENTRow.
                Return CType(Me.Rows(index),EVENTRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by OnRowChanging after the base event, before the change takes effect.
        ''' </summary>
        Public Event EVENTRowChanging As EVENTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowChanged after the base event.
        ''' </summary>
        Public Event EVENTRowChanged As EVENTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleting while the row is still readable.
        ''' </summary>
        Public Event EVENTRowDeleting As EVENTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleted once the row is Deleted.
        ''' </summary>
        Public Event EVENTRowDeleted As EVENTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEVENTRow(ByVal row As EVENTRow)
            ' The row must come from NewEVENTRow of this table. The key and non-null rules are
            ' checked here.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The ten values go to columns by position, in the order of InitClass. A repeated
        ''' EVENT_NAME throws ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEVENTRow(
                    ByVal EVENT_NAME As String,
                    ByVal EVENT_OID As String,
                    ByVal EVENT_CATEGORY As String,
                    ByVal EVENT_SEVERITY As String,
                    ByVal EVENT_FORMAT As String,
                    ByVal EVENT_FORWARD As String,
                    ByVal EVENT_DESCRIPTION As String,
                    ByVal EVENT_EXEC As String,
                    ByVal EVENT_DISPLAY As String,
                    ByVal EVENT_NODES As String) As EVENTRow
            Dim rowEVENTRow As EVENTRow = CType(Me.NewRow,EVENTRow)
            ' Nothing in any of the last six positions leaves that column DBNull, which is
            ' allowed. Nothing in any of the first four makes Rows.Add reject the row.
            Dim columnValuesArray() As Object = New Object() {EVENT_NAME, EVENT_OID, EVENT_CATEGORY, EVENT_SEVERITY, EVENT_FORMAT, EVENT_FORWARD, EVENT_DESCRIPTION, EVENT_EXEC, EVENT_DISPLAY, EVENT_NODES}
            rowEVENTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEVENTRow)
            Return rowEVENTRow
        End Function
        
        ''' <summary>
        ''' The table is case-sensitive, so a name differing only in case does not match. Returns
        ''' Nothing when absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByEVENT_NAME(ByVal EVENT_NAME As String) As EVENTRow
            Return CType(Me.Rows.Find(New Object() {EVENT_NAME}),EVENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows, so For Each can take each item as an EVENTRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds because CreateInstance makes base Clone return an EVENTDataTable.
            Dim cln As EVENTDataTable = CType(MyBase.Clone,EVENTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base Clone and Copy produce an EVENTDataTable.
            Return New EVENTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Looked up by name. Each missing column leaves its own field Nothing without
            ' affecting the others.
            Me.columnEVENT_NAME = MyBase.Columns("EVENT_NAME")
            Me.columnEVENT_OID = MyBase.Columns("EVENT_OID")
            Me.columnEVENT_CATEGORY = MyBase.Columns("EVENT_CATEGORY")
            Me.columnEVENT_SEVERITY = MyBase.Columns("EVENT_SEVERITY")
            Me.columnEVENT_FORMAT = MyBase.Columns("EVENT_FORMAT")
            Me.columnEVENT_FORWARD = MyBase.Columns("EVENT_FORWARD")
            Me.columnEVENT_DESCRIPTION = MyBase.Columns("EVENT_DESCRIPTION")
            Me.columnEVENT_EXEC = MyBase.Columns("EVENT_EXEC")
            Me.columnEVENT_DISPLAY = MyBase.Columns("EVENT_DISPLAY")
            Me.columnEVENT_NODES = MyBase.Columns("EVENT_NODES")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Columns are added in the order AddEVENTRow's array relies on, from EVENT_NAME to
            ' EVENT_NODES.
            Me.columnEVENT_NAME = New Global.System.Data.DataColumn("EVENT_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEVENT_NAME)
            Me.columnEVENT_OID = New Global.System.Data.DataColumn("EVENT_OID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEVENT_OID)
            Me.columnEVENT_CATEGORY = New Global.System.Data.DataColumn("EVENT_CATEGORY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEVENT_CATEGORY)
            Me.columnEVENT_SEVERITY = New Global.System.Data.DataColumn("EVENT_SEVERITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEVENT_SEVERITY)
            Me.columnEVENT_FORMAT = New Global.System.Data.DataColumn("EVENT_FORMAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEVENT_FORMAT)
            Me.columnEVENT_FORWARD = New Global.System.Data.DataColumn("EVENT_FORWARD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEVENT_FORWARD)
            Me.columnEVENT_DESCRIPTION = New Global.System.Data.DataColumn("EVENT_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEVENT_DESCRIPTION)
            Me.columnEVENT_EXEC = New Global.System.Data.DataColumn("EVENT_EXEC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEVENT_EXEC)
            Me.columnEVENT_DISPLAY = New Global.System.Data.DataColumn("EVENT_DISPLAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEVENT_DISPLAY)
            Me.columnEVENT_NODES = New Global.System.Data.DataColumn("EVENT_NODES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEVENT_NODES)
            ' The third argument, True, makes EVENT_NAME the primary key used by FindByEVENT_NAME.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEVENT_NAME}, true))
            Me.columnEVENT_NAME.AllowDBNull = false
            Me.columnEVENT_NAME.Unique = true
            Me.columnEVENT_NAME.MaxLength = 2147483647
            ' OID, category and severity are required, like the key. None of them is unique.
            Me.columnEVENT_OID.AllowDBNull = false
            Me.columnEVENT_OID.MaxLength = 2147483647
            Me.columnEVENT_CATEGORY.AllowDBNull = false
            Me.columnEVENT_CATEGORY.MaxLength = 2147483647
            Me.columnEVENT_SEVERITY.AllowDBNull = false
            Me.columnEVENT_SEVERITY.MaxLength = 2147483647
            ' From here on, the six columns only get MaxLength and keep the default AllowDBNull of
            ' True.
            Me.columnEVENT_FORMAT.MaxLength = 2147483647
            Me.columnEVENT_FORWARD.MaxLength = 2147483647
            Me.columnEVENT_DESCRIPTION.MaxLength = 2147483647
            Me.columnEVENT_EXEC.MaxLength = 2147483647
            Me.columnEVENT_DISPLAY.MaxLength = 2147483647
            Me.columnEVENT_NODES.MaxLength = 2147483647
            ' As with ENTERPRISE, keys that differ only in case are distinct in this table.
            Me.CaseSensitive = true
            ' ExtendedProperties travel with the schema written by WriteXmlSchema. Adding an
            ' existing key throws, which is safe here only because InitClass runs from the
            ' constructor alone.
            Me.ExtendedProperties.Add("Generator_RowClassName", "EVENTRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "EVENTRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "EVENTRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "EVENTDataTable")
            Me.ExtendedProperties.Add("Generator_TableVarName", "tableEVENT")
            Me.ExtendedProperties.Add("Generator_UserTableName", "EVENT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEVENTRow() As EVENTRow
            ' Returns a detached row with all ten columns DBNull. The four required ones must be
            ' set before AddEVENTRow.
            Return CType(Me.NewRow,EVENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is an EVENTRow.
            Return New EVENTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Lets the base class allocate arrays of EVENTRow.
            Return GetType(EVENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The argument is built only when EVENTRowChangedEvent, the event's delegate field,
            ' has a handler.
            If (Not (Me.EVENTRowChangedEvent) Is Nothing) Then
                RaiseEvent EVENTRowChanged(Me, New EVENTRowChangeEvent(CType(e.Row,EVENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' An exception from a handler here propagates out of the add or edit that caused it.
            If (Not (Me.EVENTRowChangingEvent) Is Nothing) Then
                RaiseEvent EVENTRowChanging(Me, New EVENTRowChangeEvent(CType(e.Row,EVENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The row is already Deleted, so only its Original values can be read.
            If (Not (Me.EVENTRowDeletedEvent) Is Nothing) Then
                RaiseEvent EVENTRowDeleted(Me, New EVENTRowChangeEvent(CType(e.Row,EVENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' The row is still readable while this event runs.
            If (Not (Me.EVENTRowDeletingEvent) Is Nothing) Then
                RaiseEvent EVENTRowDeleting(Me, New EVENTRowChangeEvent(CType(e.Row,EVENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEVENTRow(ByVal row As EVENTRow)
            ' Rows.Remove takes the row out entirely rather than marking it Deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset supplies the namespace and schema. It never holds rows.
            Dim ds As TrapdConfData = New TrapdConfData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            ' This value must match the name of this class.
            attribute2.FixedValue = "EVENTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same byte comparison as the dataset provider. A match returns without adding to
            ' xs.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ALARMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Row of ALARM. Reads and writes go through the column fields of its table.
        ''' </summary>
        Private tableALARM As ALARMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The builder ties the row to the table that created it, so Me.Table is already set
            ' when the next line reads it.
            MyBase.New(rb)
            ' Rows are created only through ALARMDataTable.NewRowFromBuilder, so this cast holds.
            Me.tableALARM = CType(Me.Table,ALARMDataTable)
        End Sub
        
        ''' <summary>
        ''' Required column. Reading it while DBNull, for example on a fresh NewALARMRow before it
        ''' is set, throws InvalidCastException directly, without the StrongTypingException wrapper
        ''' that the optional columns use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALARM_NAME() As String
            Get
                Return CType(Me(Me.tableALARM.ALARM_NAMEColumn),String)
            End Get
            Set
                ' On an attached row the change is checked at once. Because ALARM follows the
                ' dataset's case-insensitive default, renaming a row to "disk" when another is
                ' named "DISK" throws ConstraintException.
                Me(Me.tableALARM.ALARM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALARM_DESCRIPTION() As String
            Get
                ' Required column. Reading DBNull throws InvalidCastException without the
                ' StrongTypingException wrapper.
                Return CType(Me(Me.tableALARM.ALARM_DESCRIPTIONColumn),String)
            End Get
            Set
                ' The value is checked against the non-null rule when the row is added or the edit
                ' ends.
                Me(Me.tableALARM.ALARM_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALARM_ID() As Integer
            Get
                ' ALARM_ID may be DBNull. Casting DBNull to Integer throws, and the error is
                ' rewrapped as StrongTypingException; call IsALARM_IDNull first.
                Try 
                    Return CType(Me(Me.tableALARM.ALARM_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The inner InvalidCastException is kept as the cause. The message names the
                    ' table and the column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ALARM' にある列 'ALARM_ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The Integer is stored boxed. There is no setter path to DBNull here, which is
                ' what SetALARM_IDNull is for.
                Me(Me.tableALARM.ALARM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALARM_IDNull() As Boolean
            ' True when ALARM_ID holds DBNull, which is the case for a fresh row until the id is
            ' set.
            Return Me.IsNull(Me.tableALARM.ALARM_IDColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same value as DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALARM_IDNull()
            Me(Me.tableALARM.ALARM_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CATEGORYRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Row of CATEGORY. Reads and writes go through the column fields of its table.
        ''' </summary>
        Private tableCATEGORY As CATEGORYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Rows are created only through CATEGORYDataTable.NewRowFromBuilder, so this cast
            ' holds.
            Me.tableCATEGORY = CType(Me.Table,CATEGORYDataTable)
        End Sub
        
        ''' <summary>
        ''' The Long primary key. Changing it on an attached row is checked against the unique
        ''' constraint at once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORY_ID() As Long
            Get
                ' Required key column. Reading it as DBNull throws InvalidCastException directly.
                Return CType(Me(Me.tableCATEGORY.CATEGORY_IDColumn),Long)
            End Get
            Set
                ' With constraints enforced, setting an id already used by another attached row
                ' throws ConstraintException.
                Me(Me.tableCATEGORY.CATEGORY_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORY_TITLE1() As String
            Get
                ' Required column. Reading DBNull throws InvalidCastException without the
                ' StrongTypingException wrapper.
                Return CType(Me(Me.tableCATEGORY.CATEGORY_TITLE1Column),String)
            End Get
            Set
                Me(Me.tableCATEGORY.CATEGORY_TITLE1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional column; call IsCATEGORY_TITLE2Null before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORY_TITLE2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCATEGORY.CATEGORY_TITLE2Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The inner exception is kept as the cause. The message names the table and
                    ' the column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CATEGORY' にある列 'CATEGORY_TITLE2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCATEGORY.CATEGORY_TITLE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCATEGORY_TITLE2Null() As Boolean
            ' True when CATEGORY_TITLE2 holds DBNull. Check this before reading the property.
            Return Me.IsNull(Me.tableCATEGORY.CATEGORY_TITLE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCATEGORY_TITLE2Null()
            ' Convert.DBNull is the same value as DBNull.Value, so this clears the optional title.
            Me(Me.tableCATEGORY.CATEGORY_TITLE2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ENTERPRISERow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Row of ENTERPRISE. Reads and writes go through the column fields of its table.
        ''' </summary>
        Private tableENTERPRISE As ENTERPRISEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Rows are created only through ENTERPRISEDataTable.NewRowFromBuilder, so this cast
            ' holds.
            Me.tableENTERPRISE = CType(Me.Table,ENTERPRISEDataTable)
        End Sub
        
        ''' <summary>
        ''' The case-sensitive primary key; see ENTERPRISEDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTERPRISE_ID() As String
            Get
                Return CType(Me(Me.tableENTERPRISE.ENTERPRISE_IDColumn),String)
            End Get
            Set
                ' Because the table is case-sensitive, changing "abc" to "ABC" succeeds even when
                ' a row keyed "abc" exists elsewhere.
                Me(Me.tableENTERPRISE.ENTERPRISE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTERPRISE_NAME() As String
            Get
                ' Required column. Reading DBNull throws InvalidCastException directly.
                Return CType(Me(Me.tableENTERPRISE.ENTERPRISE_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableENTERPRISE.ENTERPRISE_NAMEColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VERSIONRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Row of VERSION. Reads and writes go through the column field of its table.
        ''' </summary>
        Private tableVERSION As VERSIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Rows are created only through VERSIONDataTable.NewRowFromBuilder, so this cast
            ' holds.
            Me.tableVERSION = CType(Me.Table,VERSIONDataTable)
        End Sub
        
        ''' <summary>
        ''' The primary key and only column of VERSION.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VERSION_STR() As String
            Get
                ' Reading DBNull, for example on a fresh row before it is set, throws
                ' InvalidCastException directly.
                Return CType(Me(Me.tableVERSION.VERSION_STRColumn),String)
            End Get
            Set
                ' On an attached row, a version string already held by another row throws
                ' ConstraintException at once.
                Me(Me.tableVERSION.VERSION_STRColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ACTIONRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Row of ACTION. Reads and writes go through the column fields of its table.
        ''' </summary>
        Private tableACTION As ACTIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Rows are created only through ACTIONDataTable.NewRowFromBuilder, so this cast holds.
            Me.tableACTION = CType(Me.Table,ACTIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACTION_TITLE() As String
            Get
                ' The key column. Reading DBNull throws InvalidCastException directly.
                Return CType(Me(Me.tableACTION.ACTION_TITLEColumn),String)
            End Get
            Set
                Me(Me.tableACTION.ACTION_TITLEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional column; call IsACTION_COMMANDNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACTION_COMMAND() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTION.ACTION_COMMANDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The inner exception is kept as the cause. The message names the table and
                    ' the column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ACTION' にある列 'ACTION_COMMAND' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableACTION.ACTION_COMMANDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required, but held as text; this property does no numeric check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACTION_TIMEOUT() As String
            Get
                ' Required column. Reading DBNull throws InvalidCastException directly, and there
                ' is no IsACTION_TIMEOUTNull to check first.
                Return CType(Me(Me.tableACTION.ACTION_TIMEOUTColumn),String)
            End Get
            Set
                Me(Me.tableACTION.ACTION_TIMEOUTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional column; call IsACTION_COMMENTNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACTION_COMMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableACTION.ACTION_COMMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The inner exception is kept as the cause. The message names the table and
                    ' the column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ACTION' にある列 'ACTION_COMMENT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableACTION.ACTION_COMMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACTION_COMMANDNull() As Boolean
            ' True when ACTION_COMMAND holds DBNull. Check this before reading the property.
            Return Me.IsNull(Me.tableACTION.ACTION_COMMANDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACTION_COMMANDNull()
            ' Convert.DBNull is the same value as DBNull.Value, so this clears the optional
            ' command.
            Me(Me.tableACTION.ACTION_COMMANDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACTION_COMMENTNull() As Boolean
            ' True when ACTION_COMMENT holds DBNull. Check this before reading the property.
            Return Me.IsNull(Me.tableACTION.ACTION_COMMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACTION_COMMENTNull()
            ' Clears the optional comment to DBNull.
            Me(Me.tableACTION.ACTION_COMMENTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EVENTRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Row of EVENT. Reads and writes go through the column fields of its table.
        ''' </summary>
        Private tableEVENT As EVENTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Rows are created only through EVENTDataTable.NewRowFromBuilder, so this cast holds.
            Me.tableEVENT = CType(Me.Table,EVENTDataTable)
        End Sub
        
        ''' <summary>
        ''' The case-sensitive primary key; renaming an attached row is checked at once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EVENT_NAME() As String
            Get
                ' Reading DBNull, for example on a fresh row, throws InvalidCastException
                ' directly.
                Return CType(Me(Me.tableEVENT.EVENT_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableEVENT.EVENT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EVENT_OID() As String
            Get
                ' Required column. Reading DBNull throws InvalidCastException without the
                ' StrongTypingException wrapper.
                Return CType(Me(Me.tableEVENT.EVENT_OIDColumn),String)
            End Get
            Set
                Me(Me.tableEVENT.EVENT_OIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EVENT_CATEGORY() As String
            Get
                ' Required column, stored as free text with no lookup in CATEGORY.
                Return CType(Me(Me.tableEVENT.EVENT_CATEGORYColumn),String)
            End Get
            Set
                Me(Me.tableEVENT.EVENT_CATEGORYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EVENT_SEVERITY() As String
            Get
                ' Required column, stored as text. Reading DBNull throws InvalidCastException
                ' directly.
                Return CType(Me(Me.tableEVENT.EVENT_SEVERITYColumn),String)
            End Get
            Set
                Me(Me.tableEVENT.EVENT_SEVERITYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The six optional EVENT columns from here on share one pattern: reading DBNull throws
        ''' StrongTypingException, so check the matching Is...Null method first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EVENT_FORMAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEVENT.EVENT_FORMATColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The inner exception is kept as the cause. The message names the table and
                    ' the column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EVENT' にある列 'EVENT_FORMAT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEVENT.EVENT_FORMATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EVENT_FORWARD() As String
            Get
                Try 
                    Return CType(Me(Me.tableEVENT.EVENT_FORWARDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EVENT' にある列 'EVENT_FORWARD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEVENT.EVENT_FORWARDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EVENT_DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableEVENT.EVENT_DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EVENT' にある列 'EVENT_DESCRIPTION' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEVENT.EVENT_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EVENT_EXEC() As String
            Get
                Try 
                    Return CType(Me(Me.tableEVENT.EVENT_EXECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EVENT' にある列 'EVENT_EXEC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEVENT.EVENT_EXECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EVENT_DISPLAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableEVENT.EVENT_DISPLAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EVENT' にある列 'EVENT_DISPLAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEVENT.EVENT_DISPLAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EVENT_NODES() As String
            Get
                Try 
                    Return CType(Me(Me.tableEVENT.EVENT_NODESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'EVENT' にある列 'EVENT_NODES' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableEVENT.EVENT_NODESColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with SetEVENT_FORMATNull; the same pairing holds for each optional column below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEVENT_FORMATNull() As Boolean
            ' True when EVENT_FORMAT holds DBNull.
            Return Me.IsNull(Me.tableEVENT.EVENT_FORMATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEVENT_FORMATNull()
            Me(Me.tableEVENT.EVENT_FORMATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEVENT_FORWARDNull() As Boolean
            ' True when EVENT_FORWARD holds DBNull. Check this before reading the property.
            Return Me.IsNull(Me.tableEVENT.EVENT_FORWARDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEVENT_FORWARDNull()
            Me(Me.tableEVENT.EVENT_FORWARDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEVENT_DESCRIPTIONNull() As Boolean
            ' True when EVENT_DESCRIPTION holds DBNull. Check this before reading the property.
            Return Me.IsNull(Me.tableEVENT.EVENT_DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEVENT_DESCRIPTIONNull()
            Me(Me.tableEVENT.EVENT_DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEVENT_EXECNull() As Boolean
            ' True when EVENT_EXEC holds DBNull. Check this before reading the property.
            Return Me.IsNull(Me.tableEVENT.EVENT_EXECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEVENT_EXECNull()
            Me(Me.tableEVENT.EVENT_EXECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEVENT_DISPLAYNull() As Boolean
            ' True when EVENT_DISPLAY holds DBNull. Check this before reading the property.
            Return Me.IsNull(Me.tableEVENT.EVENT_DISPLAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEVENT_DISPLAYNull()
            Me(Me.tableEVENT.EVENT_DISPLAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEVENT_NODESNull() As Boolean
            ' True when EVENT_NODES holds DBNull. Check this before reading the property.
            Return Me.IsNull(Me.tableEVENT.EVENT_NODESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEVENT_NODESNull()
            Me(Me.tableEVENT.EVENT_NODESColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ALARMRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries the row and the DataRowAction passed to the base event; both are fixed at
        ''' construction.
        ''' </summary>
        Private eventRow As ALARMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ALARMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The row is stored by reference, so handlers see its current state rather than a
            ' snapshot.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ALARMRow
            Get
                ' The same ALARMRow the table passed in, taken from the base event's row.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action is the base event's, for example Add, Change, Delete or Commit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CATEGORYRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The CATEGORY row the base event concerned, held by reference.
        ''' </summary>
        Private eventRow As CATEGORYRow
        
        ''' <summary>
        ''' The DataRowAction of the base event, for example Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CATEGORYRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CATEGORYRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ENTERPRISERowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The ENTERPRISE row the base event concerned, held by reference.
        ''' </summary>
        Private eventRow As ENTERPRISERow
        
        ''' <summary>
        ''' The DataRowAction of the base event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ENTERPRISERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ENTERPRISERow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VERSIONRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The VERSION row the base event concerned, held by reference.
        ''' </summary>
        Private eventRow As VERSIONRow
        
        ''' <summary>
        ''' The DataRowAction of the base event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VERSIONRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VERSIONRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ACTIONRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The ACTION row the base event concerned, held by reference.
        ''' </summary>
        Private eventRow As ACTIONRow
        
        ''' <summary>
        ''' The DataRowAction of the base event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ACTIONRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ACTIONRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EVENTRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The EVENT row the base event concerned, held by reference.
        ''' </summary>
        Private eventRow As EVENTRow
        
        ''' <summary>
        ''' The DataRowAction of the base event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EVENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EVENTRow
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
