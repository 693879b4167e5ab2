' Holds seven related tables in memory, with tblPersonalCredential as the single parent. Each of
' the other six tables is tied to it through a Username-style column by a cascading foreign key
' constraint and a matching DataRelation. InitClass builds this schema once. InitVars then
' re-reads the typed table and relation fields by name from the base collections, and every path
' that rebuilds or replaces the schema calls it: deserialization, XML reading, cloning, and
' removal events caught by SchemaChanged. The serialization members decide whether the XML schema
' travels with the data, and let XML serializers obtain that schema.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HottdeskUserDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HottdeskUserDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handles to the tables held in the base Tables collection; InitVars reassigns them by
    ''' table name, so after deserialization or Reset a field is Nothing when no table of that name
    ''' exists.
    ''' </summary>
    Private tabletblClientCredential As tblClientCredentialDataTable
    
    Private tabletblHottdeskClientPackageActive As tblHottdeskClientPackageActiveDataTable
    
    Private tabletblObretroCredential As tblObretroCredentialDataTable
    
    Private tableview_HottdeskUser As view_HottdeskUserDataTable
    
    Private tabletblPersonalCredential As tblPersonalCredentialDataTable
    
    Private tableview_PINCode As view_PINCodeDataTable
    
    Private tabletblHottdeskClientServiceActive As tblHottdeskClientServiceActiveDataTable
    
    ''' <summary>
    ''' Handles to the six relations, all with tblPersonalCredential as parent; InitVars re-fetches
    ''' them by relation name, and a missing name leaves the field Nothing.
    ''' </summary>
    Private _relationtblPersonalCredential_tblClientCredential As Global.System.Data.DataRelation
    
    Private _relationtblPersonalCredential_tblHottdeskClientPackageActive As Global.System.Data.DataRelation
    
    Private _relationtblPersonalCredential_tblObretroCredential As Global.System.Data.DataRelation
    
    Private _relationtblPersonalCredential_view_HottdeskUser As Global.System.Data.DataRelation
    
    Private _relationtblPersonalCredential_view_PINCode As Global.System.Data.DataRelation
    
    Private _relationtblPersonalCredential_tblHottdeskClientServiceActive As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Starts as IncludeSchema, so the XML schema is written alongside the rows unless a caller
    ''' switches the mode to ExcludeSchema through the overriding property.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' BeginInit and EndInit bracket InitClass so the tables, constraints and relations are
        ' built as one unit before the instance is used.
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler watches both collections, so removing either a table or a relation re-syncs
        ' the typed fields through SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false as the last argument tells the base constructor not to build the schema
        ' itself; the steps below decide how the schema is restored.
        MyBase.New(info, context, false)
        ' On the binary path the base has already restored tables and relations, so only the typed
        ' fields are rebound; InitVars(false) skips each table's own InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The serialized schema arrives as a single XML string under the key XmlSchema and is read
        ' on both the IncludeSchema and ExcludeSchema paths.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is parsed into a scratch DataSet, and each known table is
        ' rebuilt as its typed class from the scratch copy. Any remaining schema is merged in
        ' afterwards.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each table is optional; if the incoming schema lacks a name, no typed table is
            ' added, and InitVars later leaves that field Nothing.
            If (Not (ds.Tables("tblClientCredential")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientCredentialDataTable(ds.Tables("tblClientCredential")))
            End If
            If (Not (ds.Tables("tblHottdeskClientPackageActive")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskClientPackageActiveDataTable(ds.Tables("tblHottdeskClientPackageActive")))
            End If
            If (Not (ds.Tables("tblObretroCredential")) Is Nothing) Then
                MyBase.Tables.Add(New tblObretroCredentialDataTable(ds.Tables("tblObretroCredential")))
            End If
            If (Not (ds.Tables("view_HottdeskUser")) Is Nothing) Then
                MyBase.Tables.Add(New view_HottdeskUserDataTable(ds.Tables("view_HottdeskUser")))
            End If
            If (Not (ds.Tables("tblPersonalCredential")) Is Nothing) Then
                MyBase.Tables.Add(New tblPersonalCredentialDataTable(ds.Tables("tblPersonalCredential")))
            End If
            If (Not (ds.Tables("view_PINCode")) Is Nothing) Then
                MyBase.Tables.Add(New view_PINCodeDataTable(ds.Tables("view_PINCode")))
            End If
            If (Not (ds.Tables("tblHottdeskClientServiceActive")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskClientServiceActiveDataTable(ds.Tables("tblHottdeskClientServiceActive")))
            End If
            ' Dataset-level settings are copied from the parsed schema rather than from InitClass,
            ' so the deserialized instance keeps the sender's name, namespace, locale, case
            ' sensitivity and constraint enforcement.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings in whatever the typed tables did not
            ' cover, such as relations, constraints or extra tables, without dropping anything.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Runs after Merge so the relation fields can find the relations that Merge added.
            Me.InitVars
        Else
            ' With ExcludeSchema the schema string is read straight into this instance instead of
            ' going through a scratch copy.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, because rows need their columns and
        ' constraints in place.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last so the schema building above does not trigger SchemaChanged
        ' midway.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblClientCredential() As tblClientCredentialDataTable
        Get
            ' Returns the cached typed reference; it is Nothing only if the current schema has no
            ' table with this name.
            Return Me.tabletblClientCredential
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblHottdeskClientPackageActive() As tblHottdeskClientPackageActiveDataTable
        Get
            Return Me.tabletblHottdeskClientPackageActive
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblObretroCredential() As tblObretroCredentialDataTable
        Get
            Return Me.tabletblObretroCredential
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_HottdeskUser() As view_HottdeskUserDataTable
        Get
            Return Me.tableview_HottdeskUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPersonalCredential() As tblPersonalCredentialDataTable
        Get
            ' Parent table of all six relations; deleting a row here, or changing its Username,
            ' cascades to matching rows in every other table.
            Return Me.tabletblPersonalCredential
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_PINCode() As view_PINCodeDataTable
        Get
            Return Me.tableview_PINCode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblHottdeskClientServiceActive() As tblHottdeskClientServiceActiveDataTable
        Get
            Return Me.tabletblHottdeskClientServiceActive
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Reads the backing field, which InitClass sets and which Clone copies to the new
            ' instance.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' No validation is done; the value decides whether the schema is embedded in later
            ' serialization.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Returns the same collection as the base; the shadowing only hides it from designer
            ' serialization, because the typed properties expose the tables.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Rebuilds the full schema through InitClass, inside the same BeginInit/EndInit pairing as
        ' the public constructor.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the schema into a new instance of this type. InitVars then points
        ' the typed fields at the clone's own tables and relations, not at the original's.
        Dim cln As HottdeskUserDataSet = CType(MyBase.Clone,HottdeskUserDataSet)
        cln.InitVars
        ' The mode lives in a private field, so it is copied explicitly to make the clone
        ' serialize the same way as the source.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false keeps the designer from writing out the Tables collection; the schema
        ' comes from InitClass instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Chooses the read path by checking whether the incoming XML carries an embedded schema.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties the tables and relations before the rebuild; the resulting Remove
            ' events run SchemaChanged, so the typed fields briefly become Nothing.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' The scratch DataSet reads both schema and rows from the reader; the typed tables
            ' below are built from its tables by name.
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblClientCredential")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientCredentialDataTable(ds.Tables("tblClientCredential")))
            End If
            If (Not (ds.Tables("tblHottdeskClientPackageActive")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskClientPackageActiveDataTable(ds.Tables("tblHottdeskClientPackageActive")))
            End If
            If (Not (ds.Tables("tblObretroCredential")) Is Nothing) Then
                MyBase.Tables.Add(New tblObretroCredentialDataTable(ds.Tables("tblObretroCredential")))
            End If
            If (Not (ds.Tables("view_HottdeskUser")) Is Nothing) Then
                MyBase.Tables.Add(New view_HottdeskUserDataTable(ds.Tables("view_HottdeskUser")))
            End If
            If (Not (ds.Tables("tblPersonalCredential")) Is Nothing) Then
                MyBase.Tables.Add(New tblPersonalCredentialDataTable(ds.Tables("tblPersonalCredential")))
            End If
            If (Not (ds.Tables("view_PINCode")) Is Nothing) Then
                MyBase.Tables.Add(New view_PINCodeDataTable(ds.Tables("view_PINCode")))
            End If
            If (Not (ds.Tables("tblHottdeskClientServiceActive")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskClientServiceActiveDataTable(ds.Tables("tblHottdeskClientServiceActive")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merges the scratch data and any schema parts not yet present, then InitVars rebinds
            ' the fields to the final tables.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema the XML is read into the existing typed schema, and
            ' InitVars refreshes the fields afterwards.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes the current schema into memory and parses it back into an XmlSchema object for
        ' serializers that need it in that form.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream so the reader starts at the written schema instead of its end.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form also re-initializes each table's own fields, which is what every
        ' caller except the binary deserialization path needs.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A lookup by name returns Nothing when the table is absent, and the cast keeps that
        ' Nothing. A table present under this name but of another type makes the cast throw.
        Me.tabletblClientCredential = CType(MyBase.Tables("tblClientCredential"),tblClientCredentialDataTable)
        ' When initTable is False, only the dataset-level field is rebound and the table's own
        ' column fields are left as they are.
        If (initTable = true) Then
            If (Not (Me.tabletblClientCredential) Is Nothing) Then
                Me.tabletblClientCredential.InitVars
            End If
        End If
        Me.tabletblHottdeskClientPackageActive = CType(MyBase.Tables("tblHottdeskClientPackageActive"),tblHottdeskClientPackageActiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskClientPackageActive) Is Nothing) Then
                Me.tabletblHottdeskClientPackageActive.InitVars
            End If
        End If
        Me.tabletblObretroCredential = CType(MyBase.Tables("tblObretroCredential"),tblObretroCredentialDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblObretroCredential) Is Nothing) Then
                Me.tabletblObretroCredential.InitVars
            End If
        End If
        Me.tableview_HottdeskUser = CType(MyBase.Tables("view_HottdeskUser"),view_HottdeskUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_HottdeskUser) Is Nothing) Then
                Me.tableview_HottdeskUser.InitVars
            End If
        End If
        Me.tabletblPersonalCredential = CType(MyBase.Tables("tblPersonalCredential"),tblPersonalCredentialDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPersonalCredential) Is Nothing) Then
                Me.tabletblPersonalCredential.InitVars
            End If
        End If
        Me.tableview_PINCode = CType(MyBase.Tables("view_PINCode"),view_PINCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_PINCode) Is Nothing) Then
                Me.tableview_PINCode.InitVars
            End If
        End If
        Me.tabletblHottdeskClientServiceActive = CType(MyBase.Tables("tblHottdeskClientServiceActive"),tblHottdeskClientServiceActiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskClientServiceActive) Is Nothing) Then
                Me.tabletblHottdeskClientServiceActive.InitVars
            End If
        End If
        ' Relations are looked up by the names InitClass gave them; any relation missing from the
        ' current collection leaves its field Nothing.
        Me._relationtblPersonalCredential_tblClientCredential = Me.Relations("tblPersonalCredential-tblClientCredential")
        Me._relationtblPersonalCredential_tblHottdeskClientPackageActive = Me.Relations("tblPersonalCredential-tblHottdeskClientPackageActive")
        Me._relationtblPersonalCredential_tblObretroCredential = Me.Relations("tblPersonalCredential-tblObretroCredential")
        Me._relationtblPersonalCredential_view_HottdeskUser = Me.Relations("tblPersonalCredential-view_HottdeskUser")
        Me._relationtblPersonalCredential_view_PINCode = Me.Relations("tblPersonalCredential-view_PINCode")
        Me._relationtblPersonalCredential_tblHottdeskClientServiceActive = Me.Relations("tblPersonalCredential-tblHottdeskClientServiceActive")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' Builds the schema from scratch: dataset properties, then the seven tables, then the
        ' constraints and relations that reference their columns.
        Me.DataSetName = "HottdeskUserDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/HottdeskUserDataSet.xsd"
        ' The fixed culture governs string comparison and sorting inside the dataset, whatever the
        ' machine's own culture is.
        Me.Locale = New Global.System.Globalization.CultureInfo("en-AU")
        ' With enforcement on, a child row whose Username has no matching parent row is rejected
        ' while edits are made.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' All tables must be in the collection before the constraints below, because each
        ' constraint spans columns from two tables of this dataset.
        Me.tabletblClientCredential = New tblClientCredentialDataTable
        MyBase.Tables.Add(Me.tabletblClientCredential)
        Me.tabletblHottdeskClientPackageActive = New tblHottdeskClientPackageActiveDataTable
        MyBase.Tables.Add(Me.tabletblHottdeskClientPackageActive)
        Me.tabletblObretroCredential = New tblObretroCredentialDataTable
        MyBase.Tables.Add(Me.tabletblObretroCredential)
        Me.tableview_HottdeskUser = New view_HottdeskUserDataTable
        MyBase.Tables.Add(Me.tableview_HottdeskUser)
        Me.tabletblPersonalCredential = New tblPersonalCredentialDataTable
        MyBase.Tables.Add(Me.tabletblPersonalCredential)
        Me.tableview_PINCode = New view_PINCodeDataTable
        MyBase.Tables.Add(Me.tableview_PINCode)
        Me.tabletblHottdeskClientServiceActive = New tblHottdeskClientServiceActiveDataTable
        MyBase.Tables.Add(Me.tabletblHottdeskClientServiceActive)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        ' Parent column tblPersonalCredential.Username, child column tblClientCredential.Username;
        ' the constraint is stored on the child table.
        fkc = New Global.System.Data.ForeignKeyConstraint("tblPersonalCredential-tblClientCredential", New Global.System.Data.DataColumn() {Me.tabletblPersonalCredential.UsernameColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientCredential.UsernameColumn})
        Me.tabletblClientCredential.Constraints.Add(fkc)
        ' AcceptRejectRule.None means AcceptChanges or RejectChanges on a parent row is not pushed
        ' down to its child rows.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        ' Cascade rules mean that deleting a parent row deletes its children, and changing its
        ' Username from a to b rewrites every child Username a to b.
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' This child table is keyed on HottdeskUsername instead of Username, but it gets the same
        ' cascading rules.
        fkc = New Global.System.Data.ForeignKeyConstraint("tblPersonalCredential-tblHottdeskClientPackageActive", New Global.System.Data.DataColumn() {Me.tabletblPersonalCredential.UsernameColumn}, New Global.System.Data.DataColumn() {Me.tabletblHottdeskClientPackageActive.HottdeskUsernameColumn})
        Me.tabletblHottdeskClientPackageActive.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("tblPersonalCredential-tblObretroCredential", New Global.System.Data.DataColumn() {Me.tabletblPersonalCredential.UsernameColumn}, New Global.System.Data.DataColumn() {Me.tabletblObretroCredential.UsernameColumn})
        Me.tabletblObretroCredential.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The view's key column is exposed as usernameColumn in lower case; the link is otherwise
        ' the same as the others.
        fkc = New Global.System.Data.ForeignKeyConstraint("tblPersonalCredential-view_HottdeskUser", New Global.System.Data.DataColumn() {Me.tabletblPersonalCredential.UsernameColumn}, New Global.System.Data.DataColumn() {Me.tableview_HottdeskUser.usernameColumn})
        Me.tableview_HottdeskUser.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("tblPersonalCredential-view_PINCode", New Global.System.Data.DataColumn() {Me.tabletblPersonalCredential.UsernameColumn}, New Global.System.Data.DataColumn() {Me.tableview_PINCode.UsernameColumn})
        Me.tableview_PINCode.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("tblPersonalCredential-tblHottdeskClientServiceActive", New Global.System.Data.DataColumn() {Me.tabletblPersonalCredential.UsernameColumn}, New Global.System.Data.DataColumn() {Me.tabletblHottdeskClientServiceActive.UsernameColumn})
        Me.tabletblHottdeskClientServiceActive.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The last argument, False, stops the relation from creating its own constraints, because
        ' the equivalent foreign key was added above under the same name. The relation supplies
        ' parent-to-child navigation.
        Me._relationtblPersonalCredential_tblClientCredential = New Global.System.Data.DataRelation("tblPersonalCredential-tblClientCredential", New Global.System.Data.DataColumn() {Me.tabletblPersonalCredential.UsernameColumn}, New Global.System.Data.DataColumn() {Me.tabletblClientCredential.UsernameColumn}, false)
        Me.Relations.Add(Me._relationtblPersonalCredential_tblClientCredential)
        Me._relationtblPersonalCredential_tblHottdeskClientPackageActive = New Global.System.Data.DataRelation("tblPersonalCredential-tblHottdeskClientPackageActive", New Global.System.Data.DataColumn() {Me.tabletblPersonalCredential.UsernameColumn}, New Global.System.Data.DataColumn() {Me.tabletblHottdeskClientPackageActive.HottdeskUsernameColumn}, false)
        Me.Relations.Add(Me._relationtblPersonalCredential_tblHottdeskClientPackageActive)
        Me._relationtblPersonalCredential_tblObretroCredential = New Global.System.Data.DataRelation("tblPersonalCredential-tblObretroCredential", New Global.System.Data.DataColumn() {Me.tabletblPersonalCredential.UsernameColumn}, New Global.System.Data.DataColumn() {Me.tabletblObretroCredential.UsernameColumn}, false)
        Me.Relations.Add(Me._relationtblPersonalCredential_tblObretroCredential)
        Me._relationtblPersonalCredential_view_HottdeskUser = New Global.System.Data.DataRelation("tblPersonalCredential-view_HottdeskUser", New Global.System.Data.DataColumn() {Me.tabletblPersonalCredential.UsernameColumn}, New Global.System.Data.DataColumn() {Me.tableview_HottdeskUser.usernameColumn}, false)
        Me.Relations.Add(Me._relationtblPersonalCredential_view_HottdeskUser)
        Me._relationtblPersonalCredential_view_PINCode = New Global.System.Data.DataRelation("tblPersonalCredential-view_PINCode", New Global.System.Data.DataColumn() {Me.tabletblPersonalCredential.UsernameColumn}, New Global.System.Data.DataColumn() {Me.tableview_PINCode.UsernameColumn}, false)
        Me.Relations.Add(Me._relationtblPersonalCredential_view_PINCode)
        Me._relationtblPersonalCredential_tblHottdeskClientServiceActive = New Global.System.Data.DataRelation("tblPersonalCredential-tblHottdeskClientServiceActive", New Global.System.Data.DataColumn() {Me.tabletblPersonalCredential.UsernameColumn}, New Global.System.Data.DataColumn() {Me.tabletblHottdeskClientServiceActive.UsernameColumn}, false)
        Me.Relations.Add(Me._relationtblPersonalCredential_tblHottdeskClientServiceActive)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblClientCredential() As Boolean
        ' Returning false for each table property keeps the designer from persisting the tables
        ' separately from the schema InitClass builds.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblHottdeskClientPackageActive() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblObretroCredential() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeview_HottdeskUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblPersonalCredential() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeview_PINCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblHottdeskClientServiceActive() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals are handled, because a removed table or relation would leave a field
        ' pointing at an object that is no longer in the dataset; InitVars resets it to Nothing or
        ' to its replacement.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Builds a throwaway instance only to obtain this dataset's namespace and schema. The
        ' returned complex type is a sequence holding a single xs:any element in that namespace.
        Dim ds As HottdeskUserDataSet = New HottdeskUserDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If the set already has schemas for this target namespace, each one is compared byte for
        ' byte with this dataset's schema so an identical copy is not added twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' Serializes this dataset's schema once into s1; every candidate is then compared
                ' against that same buffer.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncating s2 lets one stream be reused for every candidate schema without
                    ' leftovers from the previous one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' A length mismatch already proves the schemas differ, so only equal-length
                    ' pairs go through the byte loop.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance one byte per pass. For example, with 100-byte
                        ' streams that first differ at byte 40, the loop stops with s1.Position at
                        ' 40, not 100, so the candidate is rejected.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched, so the existing schema
                        ' is reused and nothing is added to the set.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on every exit, including the early Return on a match, so both memory
                ' streams are closed.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent or no existing schema matched byte for byte; the
        ' schema is then added to the caller's set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblClientCredentialDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' One DataColumn reference per column of this table; the Username column below is the one
        ''' tied to the parent table.
        ''' </summary>
        Private columnClientID As Global.System.Data.DataColumn
        
        Private columnContactNo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Username here is the child key of the tblPersonalCredential-tblClientCredential
        ''' constraint, so while constraints are enforced each value must match a parent Username.
        ''' It also changes or disappears when that parent row changes or is deleted.
        ''' </summary>
        Private columnUsername As Global.System.Data.DataColumn
        
        Private columnDateCreated As Global.System.Data.DataColumn
        
        Private columnCreatedby As Global.System.Data.DataColumn
        
        Private columnLastUpdated As Global.System.Data.DataColumn
        
        Private columnUpdatedby As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' All four row events share the tblClientCredentialRowChangeEventHandler type, so one
        ''' handler method can be subscribed to any of them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClientCredentialRowChanging As tblClientCredentialRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClientCredentialRowChanged As tblClientCredentialRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClientCredentialRowDeleting As tblClientCredentialRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClientCredentialRowDeleted As tblClientCredentialRowChangeEventHandler
        
    End Class
    
End Class
