' Members of ProspectDataSet that its Designer files call or raise, in the generated style: the
' DataSet's InitClass with its tables and relations, the row-change delegates and events, and the
' rest of view_Prospect, tblProspectFollowUpItem, tblProspectClient and tblProspectAssignment with
' their rows.
Partial Public Class ProspectDataSet

    ''' <summary>
    ''' InitClass builds the prospect DataSet's twelve tables, then ten relations: eight hang child
    ''' tables off tblProspectClient by ProspectID and two hang line items and discounts off
    ''' tblOnlinePurchase by PurchaseID. The tables must exist first, because each relation reads
    ''' its columns through the table fields. The follow-up item and assignment tables create typed
    ''' rows that cache their owning table and override the row-change hooks, calling the base first
    ''' and then raising a typed event. SchemaChanged reacts to removals, and the two schema
    ''' functions describe the set and its tables for XML serialisation, adding the set's schema to
    ''' the caller's set only once.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName and Namespace name the root element and target namespace when the set is
        ' written as XML; both schema functions below read Namespace from a new instance.
        Me.DataSetName = "ProspectDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ProspectDataSet.xsd"
        ' With constraints enforced, unique constraints such as the follow-up items' ProspectID
        ' plus LineRefNo key are checked as rows are added or changed.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialised copies carry the whole schema with the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is stored in its field and added to Tables before any relation is built,
        ' because the relations read ProspectIDColumn and PurchaseIDColumn through those fields.
        Me.tableview_Prospect = New view_ProspectDataTable()
        MyBase.Tables.Add(Me.tableview_Prospect)
        Me.tabletblProspectFollowUpItem = New tblProspectFollowUpItemDataTable()
        MyBase.Tables.Add(Me.tabletblProspectFollowUpItem)
        Me.tabletblProspectClient = New tblProspectClientDataTable()
        MyBase.Tables.Add(Me.tabletblProspectClient)
        Me.tabletblProspectAssignment = New tblProspectAssignmentDataTable()
        MyBase.Tables.Add(Me.tabletblProspectAssignment)
        Me.tabletblProspectBookTour = New tblProspectBookTourDataTable()
        MyBase.Tables.Add(Me.tabletblProspectBookTour)
        Me.tabletblEnquiryToProspect = New tblEnquiryToProspectDataTable()
        MyBase.Tables.Add(Me.tabletblEnquiryToProspect)
        Me.tabletblProspectPaymentDetails = New tblProspectPaymentDetailsDataTable()
        MyBase.Tables.Add(Me.tabletblProspectPaymentDetails)
        Me.tabletblOnlinePurchase = New tblOnlinePurchaseDataTable()
        MyBase.Tables.Add(Me.tabletblOnlinePurchase)
        Me.tabletblPurchaseLineItem = New tblPurchaseLineItemDataTable()
        MyBase.Tables.Add(Me.tabletblPurchaseLineItem)
        Me.tabletblPurchaseDiscount = New tblPurchaseDiscountDataTable()
        MyBase.Tables.Add(Me.tabletblPurchaseDiscount)
        Me.tabletblProspectClientEnquirySource = New tblProspectClientEnquirySourceDataTable()
        MyBase.Tables.Add(Me.tabletblProspectClientEnquirySource)
        Me.tabletblProspectLease = New tblProspectLeaseDataTable()
        MyBase.Tables.Add(Me.tabletblProspectLease)
        ' Every relation passes False for createConstraints, so no foreign-key constraint is
        ' added: a child row whose ProspectID has no client row is still accepted, and deleting a
        ' client row leaves its children in place. A client row can still reach its children
        ' through GetChildRows with the relation.
        Me.relationFK_tblProspectClient_tblProspectFollowUpItem = New Global.System.Data.DataRelation("FK_tblProspectClient_tblProspectFollowUpItem", New Global.System.Data.DataColumn() {Me.tabletblProspectClient.ProspectIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblProspectFollowUpItem.ProspectIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblProspectClient_tblProspectFollowUpItem)
        ' This name has no FK_ prefix, unlike the others, so code that reads relations by name
        ' must use it exactly as written.
        Me.relationtblProspectClient_tblProspectAssignment = New Global.System.Data.DataRelation("tblProspectClient_tblProspectAssignment", New Global.System.Data.DataColumn() {Me.tabletblProspectClient.ProspectIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblProspectAssignment.ProspectIDColumn}, false)
        Me.Relations.Add(Me.relationtblProspectClient_tblProspectAssignment)
        Me.relationFK_tblProspectClient_tblProspectBookTour = New Global.System.Data.DataRelation("FK_tblProspectClient_tblProspectBookTour", New Global.System.Data.DataColumn() {Me.tabletblProspectClient.ProspectIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblProspectBookTour.ProspectIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblProspectClient_tblProspectBookTour)
        ' Lookups by name must use this relation name exactly as spelled here, which differs from
        ' the child table's name.
        Me.relationFK_tblProspectClient_tblEnquryToProspect = New Global.System.Data.DataRelation("FK_tblProspectClient_tblEnquryToProspect", New Global.System.Data.DataColumn() {Me.tabletblProspectClient.ProspectIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblEnquiryToProspect.ProspectIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblProspectClient_tblEnquryToProspect)
        Me.relationFK_tblProspectClient_tblProspectPaymentDetails = New Global.System.Data.DataRelation("FK_tblProspectClient_tblProspectPaymentDetails", New Global.System.Data.DataColumn() {Me.tabletblProspectClient.ProspectIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblProspectPaymentDetails.ProspectIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblProspectClient_tblProspectPaymentDetails)
        Me.relationFK_tblProspectClient_tblOnlinePurchase = New Global.System.Data.DataRelation("FK_tblProspectClient_tblOnlinePurchase", New Global.System.Data.DataColumn() {Me.tabletblProspectClient.ProspectIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblOnlinePurchase.ProspectIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblProspectClient_tblOnlinePurchase)
        ' Purchase details are two hops from a client: client to purchase by ProspectID, then
        ' purchase to line items or discounts by PurchaseID.
        Me.relationFK_tblOnlinePurchase_tblPurchaseLineItem = New Global.System.Data.DataRelation("FK_tblOnlinePurchase_tblPurchaseLineItem", New Global.System.Data.DataColumn() {Me.tabletblOnlinePurchase.PurchaseIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPurchaseLineItem.PurchaseIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblOnlinePurchase_tblPurchaseLineItem)
        Me.relationFK_tblOnlinePurchase_tblPurchaseDiscount = New Global.System.Data.DataRelation("FK_tblOnlinePurchase_tblPurchaseDiscount", New Global.System.Data.DataColumn() {Me.tabletblOnlinePurchase.PurchaseIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPurchaseDiscount.PurchaseIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblOnlinePurchase_tblPurchaseDiscount)
        Me.relationFK_tblProspectClient_tblProspectClientEnquirySource = New Global.System.Data.DataRelation("FK_tblProspectClient_tblProspectClientEnquirySource", New Global.System.Data.DataColumn() {Me.tabletblProspectClient.ProspectIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblProspectClientEnquirySource.ProspectIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblProspectClient_tblProspectClientEnquirySource)
        ' Leases, like enquiry sources, hang off the client by ProspectID, which makes the eighth
        ' client relation.
        Me.relationFK_tblProspectClient_tblProspectLease = New Global.System.Data.DataRelation("FK_tblProspectClient_tblProspectLease", New Global.System.Data.DataColumn() {Me.tabletblProspectClient.ProspectIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblProspectLease.ProspectIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblProspectClient_tblProspectLease)
    End Sub

    ''' <summary>
    ''' Only Remove actions lead to InitVars; Add and Refresh actions are ignored.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Describes the whole set to the XML serialiser as a sequence holding one wildcard element in
    ''' the set's namespace, and puts the set's full schema into xs.
    ''' </summary>
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ProspectDataSet = New ProspectDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        ' Any element from the set's namespace fits this sequence, so the detailed layout comes
        ' from the schema added to xs, not from this type.
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The schema is added only when no schema with that target namespace is already in xs, so
        ' repeated calls, including those from each table's schema function, do not add it twice.
        If Not xs.Contains(dsSchema.TargetNamespace) Then xs.Add(dsSchema)
        Return type
    End Function

    ' The schema type that each table's GetTypedTableSchema returns (its XmlSchemaProvider).
    Private Shared Function TypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet, ByVal tableTypeName As String) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Returns a complex type whose sequence allows any number of XML Schema elements followed
        ' by one diffgram element, both checked laxly, with fixed namespace and tableTypeName
        ' attributes that identify the set and the table class.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' A fresh instance supplies the namespace and the schema added to xs; nothing else of it
        ' is kept.
        Dim ds As ProspectDataSet = New ProspectDataSet()
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = "http://www.w3.org/2001/XMLSchema"
        ' MinOccurs 0 and MaxOccurs Decimal.MaxValue let inline schema elements appear any number
        ' of times, including none; the diffgram element keeps the default MaxOccurs of 1 with
        ' MinOccurs 1, so exactly one is expected.
        any1.MinOccurs = New Decimal(0)
        any1.MaxOccurs = Decimal.MaxValue
        ' Lax processing validates wildcard content only where a matching schema is known and lets
        ' the rest through.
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
        ' tableTypeName is the string each caller passes, for example
        ' "tblProspectAssignmentDataTable" from the assignment table.
        attribute2.FixedValue = tableTypeName
        type.Attributes.Add(attribute2)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If Not xs.Contains(dsSchema.TargetNamespace) Then xs.Add(dsSchema)
        Return type
    End Function

    Partial Public Class view_ProspectDataTable
        ''' <summary>
        ''' Names the table view_Prospect and builds its columns with InitClass between BeginInit
        ''' and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "view_Prospect"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies only table-level settings from another table, with no columns or rows.
        ''' CaseSensitive, Locale and Namespace are taken only where the source differs from its own
        ''' DataSet, so matching values stay inherited from whatever set this table joins. The
        ''' source must belong to a DataSet, because table.DataSet is read without a check.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            ' Locales are compared by culture name through ToString, so two cultures with the same
            ' name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public Event view_ProspectRowChanging As view_ProspectRowChangeEventHandler
        Public Event view_ProspectRowChanged As view_ProspectRowChangeEventHandler
    End Class

    Partial Public Class view_ProspectRow
        Inherits Global.System.Data.DataRow
        Private tableview_Prospect As view_ProspectDataTable
        ''' <summary>
        ''' The table makes rows through a DataRowBuilder; the constructor caches the owning table
        ''' cast to view_ProspectDataTable, and the cast fails if the builder comes from a table of
        ''' another class.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_Prospect = CType(Me.Table,view_ProspectDataTable)
        End Sub
    End Class

    Partial Public Class tblProspectFollowUpItemDataTable
        ''' <summary>
        ''' Adds nine columns in a fixed order and keeps each column object in its field; the set's
        ''' InitClass later reads ProspectID through this table for the relation from the client
        ''' table.
        ''' </summary>
        Private Sub InitClass()
            Me.columnProspectID = New Global.System.Data.DataColumn("ProspectID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProspectID)
            Me.columnLineRefNo = New Global.System.Data.DataColumn("LineRefNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineRefNo)
            Me.columnActionDate = New Global.System.Data.DataColumn("ActionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionDate)
            Me.columnFollowUpItem = New Global.System.Data.DataColumn("FollowUpItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFollowUpItem)
            Me.columnCompleted = New Global.System.Data.DataColumn("Completed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompleted)
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnCreatedBy = New Global.System.Data.DataColumn("CreatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedBy)
            Me.columnUpdatedBy = New Global.System.Data.DataColumn("UpdatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedBy)
            Me.columnLastUpdated = New Global.System.Data.DataColumn("LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdated)
            ' ProspectID with LineRefNo is the primary key: one prospect may have many lines, but
            ' a line number cannot repeat within it. For example, rows (12, 1) and (12, 2) can
            ' coexist, while a second (12, 1) is rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnProspectID, Me.columnLineRefNo}, true))
            ' Every column except FollowUpItem is non-null, so a new row needs its dates, its
            ' Completed flag and its CreatedBy and UpdatedBy values set before it is added.
            Me.columnProspectID.AllowDBNull = false
            Me.columnLineRefNo.AllowDBNull = false
            Me.columnActionDate.AllowDBNull = false
            Me.columnCompleted.AllowDBNull = false
            Me.columnDateCreated.AllowDBNull = false
            Me.columnCreatedBy.AllowDBNull = false
            Me.columnUpdatedBy.AllowDBNull = false
            Me.columnLastUpdated.AllowDBNull = false
        End Sub
        ''' <summary>
        ''' The base table calls this whenever it creates a row, so NewRow and loads produce
        ''' tblProspectFollowUpItemRow objects; GetRowType below names the same class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblProspectFollowUpItemRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblProspectFollowUpItemRow)
        End Function
        ''' <summary>
        ''' The base call runs first and raises the untyped RowChanged event, then the typed event
        ''' follows with the row cast to the typed class and the same DataRowAction.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' For example, adding a new row raises RowChanging then RowChanged, each with action
            ' Add, and the typed events keep the same order.
            RaiseEvent tblProspectFollowUpItemRowChanged(Me, New tblProspectFollowUpItemRowChangeEvent(CType(e.Row,tblProspectFollowUpItemRow), e.Action))
        End Sub
        ''' <summary>
        ''' Changing runs before the change is applied, and an exception from a handler of either
        ''' event stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblProspectFollowUpItemRowChanging(Me, New tblProspectFollowUpItemRowChangeEvent(CType(e.Row,tblProspectFollowUpItemRow), e.Action))
        End Sub
        ''' <summary>
        ''' Deleted and Deleting follow the same base-then-typed order, and their typed args report
        ''' the action as Delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblProspectFollowUpItemRowDeleted(Me, New tblProspectFollowUpItemRowChangeEvent(CType(e.Row,tblProspectFollowUpItemRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblProspectFollowUpItemRowDeleting(Me, New tblProspectFollowUpItemRowChangeEvent(CType(e.Row,tblProspectFollowUpItemRow), e.Action))
        End Sub
        ''' <summary>
        ''' Passes this class's name as the fixed tableTypeName attribute; the schema work itself is
        ''' shared in TypedTableSchema.
        ''' </summary>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Return TypedTableSchema(xs, "tblProspectFollowUpItemDataTable")
        End Function
    End Class

    Partial Public Class tblProspectFollowUpItemRow
        ''' <summary>
        ''' Caches the owning table cast to its typed class, as the other typed rows do.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProspectFollowUpItem = CType(Me.Table,tblProspectFollowUpItemDataTable)
        End Sub
    End Class

    Partial Public Class tblProspectClientDataTable
        ''' <summary>
        ''' Names the table tblProspectClient and builds its columns between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "tblProspectClient"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Takes the same table-level settings from a source table as the view's copying
        ''' constructor does, with the same requirement that the source belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' ProspectIDColumn is the parent column of all eight relations rooted in this table, from
        ''' follow-up items through leases.
        ''' </summary>
        Public ReadOnly Property ProspectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProspectID
            End Get
        End Property
        ''' <summary>
        ''' Each of these properties hands back the column object held in its field, without a
        ''' lookup by name.
        ''' </summary>
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        Public ReadOnly Property AltCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltCompanyName
            End Get
        End Property
        Public ReadOnly Property IndustryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndustryID
            End Get
        End Property
        Public ReadOnly Property SalutationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalutation
            End Get
        End Property
        Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        Public ReadOnly Property AltFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltFirstName
            End Get
        End Property
        Public ReadOnly Property LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property
        Public ReadOnly Property AltLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltLastName
            End Get
        End Property
        Public ReadOnly Property AddressLine1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddressLine1
            End Get
        End Property
        Public ReadOnly Property AltAddressLine1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltAddressLine1
            End Get
        End Property
        Public ReadOnly Property AddressLine2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddressLine2
            End Get
        End Property
        Public ReadOnly Property AltAddressLine2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltAddressLine2
            End Get
        End Property
        Public ReadOnly Property AddressLine3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddressLine3
            End Get
        End Property
        Public ReadOnly Property AltAddressLine3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltAddressLine3
            End Get
        End Property
        Public ReadOnly Property PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        Public ReadOnly Property MobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobile
            End Get
        End Property
        Public ReadOnly Property UsernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsername
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property LanguageIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLanguageID
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property ExtensionNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtensionNo
            End Get
        End Property
        Public ReadOnly Property RowGuidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowGuid
            End Get
        End Property
        Public ReadOnly Property KanaCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanaCompanyName
            End Get
        End Property
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        Public ReadOnly Property AgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgentCode
            End Get
        End Property
        Public ReadOnly Property ClientTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientTypeID
            End Get
        End Property
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        Public ReadOnly Property AddressLine4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddressLine4
            End Get
        End Property
        Public ReadOnly Property AltAddressLine4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltAddressLine4
            End Get
        End Property
        ''' <summary>
        ''' Handlers of these events receive a tblProspectClientRowChangeEvent carrying the typed
        ''' row and its action.
        ''' </summary>
        Public Event tblProspectClientRowChanging As tblProspectClientRowChangeEventHandler
        Public Event tblProspectClientRowChanged As tblProspectClientRowChangeEventHandler
        Public Event tblProspectClientRowDeleting As tblProspectClientRowChangeEventHandler
        Public Event tblProspectClientRowDeleted As tblProspectClientRowChangeEventHandler
        ''' <summary>
        ''' Adds a row already created for this table; Rows.Add throws if the row already belongs to
        ''' a table, or if it breaks a constraint while constraints are enforced.
        ''' </summary>
        Public Overloads Sub AddtblProspectClientRow(ByVal row As tblProspectClientRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class tblProspectAssignmentDataTable
        ''' <summary>
        ''' For Each over the table yields each row from Rows typed as Object, so callers cast to
        ''' tblProspectAssignmentRow.
        ''' </summary>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' The base clone builds the copy through CreateInstance, then InitVars rebinds this
        ''' class's column fields to the copy's columns by name, so the copy's typed members reach
        ''' its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblProspectAssignmentDataTable = CType(MyBase.Clone,tblProspectAssignmentDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblProspectAssignmentDataTable()
        End Function
        ''' <summary>
        ''' Looks each column up by name; a missing name leaves its field Nothing instead of
        ''' throwing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnProspectID = MyBase.Columns("ProspectID")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnAssignTo = MyBase.Columns("AssignTo")
        End Sub
        ''' <summary>
        ''' Only ProspectID is required, and no unique constraint is added here, so a prospect can
        ''' have any number of assignment rows, even identical ones.
        ''' </summary>
        Private Sub InitClass()
            Me.columnProspectID = New Global.System.Data.DataColumn("ProspectID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProspectID)
            Me.columnCreatedBy = New Global.System.Data.DataColumn("CreatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedBy)
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnAssignTo = New Global.System.Data.DataColumn("AssignTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssignTo)
            Me.columnProspectID.AllowDBNull = false
        End Sub
        ''' <summary>
        ''' Makes the base table build tblProspectAssignmentRow objects, matching GetRowType.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblProspectAssignmentRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            ' GetRowType must agree with NewRowFromBuilder, because the base table uses it when it
            ' needs the row class, for example when building row arrays.
            Return GetType(tblProspectAssignmentRow)
        End Function
        ''' <summary>
        ''' Each hook calls the base first, then raises the typed event with the cast row and the
        ''' same action, as on the follow-up item table.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblProspectAssignmentRowChanged(Me, New tblProspectAssignmentRowChangeEvent(CType(e.Row,tblProspectAssignmentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblProspectAssignmentRowChanging(Me, New tblProspectAssignmentRowChangeEvent(CType(e.Row,tblProspectAssignmentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblProspectAssignmentRowDeleted(Me, New tblProspectAssignmentRowChangeEvent(CType(e.Row,tblProspectAssignmentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblProspectAssignmentRowDeleting(Me, New tblProspectAssignmentRowChangeEvent(CType(e.Row,tblProspectAssignmentRow), e.Action))
        End Sub
        ''' <summary>
        ''' Supplies this class's name to the shared table schema builder.
        ''' </summary>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Return TypedTableSchema(xs, "tblProspectAssignmentDataTable")
        End Function
    End Class

    Partial Public Class tblProspectAssignmentRow
        Inherits Global.System.Data.DataRow
        Private tabletblProspectAssignment As tblProspectAssignmentDataTable
        ''' <summary>
        ''' Caches the owning table cast to tblProspectAssignmentDataTable; the cast fails for a
        ''' builder from any other table class.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProspectAssignment = CType(Me.Table,tblProspectAssignmentDataTable)
        End Sub
    End Class

    ''' <summary>
    ''' The delegate and args class give view_Prospect handlers the typed row directly; the args are
    ''' read-only and hold exactly the row and action given to the constructor.
    ''' </summary>
    Public Delegate Sub view_ProspectRowChangeEventHandler(ByVal sender As Object, ByVal e As view_ProspectRowChangeEvent)
    Public Class view_ProspectRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_ProspectRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Action says which change fired, for example Add when the row joins the table, Change on
        ''' an edit and Delete on deletion.
        ''' </summary>
        Public Sub New(ByVal row As view_ProspectRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_ProspectRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Follow-up item rows use the same shape; these args are what the follow-up table's four hooks
    ''' pass to their events.
    ''' </summary>
    Public Delegate Sub tblProspectFollowUpItemRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProspectFollowUpItemRowChangeEvent)
    Public Class tblProspectFollowUpItemRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProspectFollowUpItemRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblProspectFollowUpItemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProspectFollowUpItemRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Client rows use the same shape, for the client table's four row events.
    ''' </summary>
    Public Delegate Sub tblProspectClientRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProspectClientRowChangeEvent)
    Public Class tblProspectClientRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProspectClientRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblProspectClientRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProspectClientRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Assignment rows use the same shape, and the assignment table's four hooks raise it.
    ''' </summary>
    Public Delegate Sub tblProspectAssignmentRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProspectAssignmentRowChangeEvent)
    Public Class tblProspectAssignmentRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblProspectAssignmentRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblProspectAssignmentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblProspectAssignmentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
