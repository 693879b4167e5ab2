' Defines two typed tables nested in HottdeskUserDataSet: one for active package records keyed by
' a username and package ID pair, one for credential records. Each table keeps its DataColumn
' objects in private fields so that typed accessors can return them without looking them up by
' name. InitClass builds the columns and constraints on a fresh table, while InitVars re-links the
' fields by name after Clone or deserialization has produced columns some other way. Row creation
' runs through NewRow and NewRowFromBuilder, so every row is the typed row class. That lets the
' overridden row-event methods cast and re-raise base DataTable events as typed events, and lets
' GetTypedTableSchema describe the table for XML serialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Partial Public Class HottdeskUserDataSet
    Inherits DataSet
    
    Partial Public Class tblHottdeskClientPackageActiveDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' First column, and the first half of the primary key. In the positional Add overload it
        ''' is filled only from the parent credential row's first value.
        ''' </summary>
        Private columnHottdeskUsername As DataColumn
        
        ''' <summary>
        ''' Second half of the primary key, so a username can hold many packages but only one row
        ''' per PackageID.
        ''' </summary>
        Private columnPackageID As DataColumn
        
        Private columnClientID As DataColumn
        
        ''' <summary>
        ''' ClientID, ContactNo and SiteID are the only non-key columns besides EndDate that stay
        ''' nullable, because InitClass never sets AllowDBNull to False on them.
        ''' </summary>
        Private columnContactNo As DataColumn
        
        Private columnSiteID As DataColumn
        
        Private columnItemID As DataColumn
        
        Private columnStartDate As DataColumn
        
        Private columnLastDateBilled As DataColumn
        
        Private columnOverridePrice As DataColumn
        
        Private columnListPrice As DataColumn
        
        Private columnPrice As DataColumn
        
        Private columnDateRegistered As DataColumn
        
        Private columnAcceptMarkUp As DataColumn
        
        Private columnReverseProrata As DataColumn
        
        ''' <summary>
        ''' EndDate is nullable in the table, but the positional Add overload takes it as a
        ''' non-nullable Date, so that overload always writes a date here.
        ''' </summary>
        Private columnEndDate As DataColumn
        
        ''' <summary>
        ''' Like the other column accessors, this returns the cached field, which stays Nothing
        ''' until InitClass or InitVars has assigned it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateRegisteredColumn() As DataColumn
            Get
                Return Me.columnDateRegistered
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AcceptMarkUpColumn() As DataColumn
            Get
                Return Me.columnAcceptMarkUp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReverseProrataColumn() As DataColumn
            Get
                Return Me.columnReverseProrata
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EndDateColumn() As DataColumn
            Get
                Return Me.columnEndDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted, so this
                ' can exceed the number of live records.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblHottdeskClientPackageActiveRow
            Get
                ' The cast cannot fail for rows created by this table, because NewRowFromBuilder
                ' always builds the typed row. An index outside 0 to Count-1 throws from the Rows
                ' collection.
                Return CType(Me.Rows(index),tblHottdeskClientPackageActiveRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only from the On* overrides below, each after the
        ''' matching base DataTable event has fired.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblHottdeskClientPackageActiveRowChanging As tblHottdeskClientPackageActiveRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblHottdeskClientPackageActiveRowChanged As tblHottdeskClientPackageActiveRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblHottdeskClientPackageActiveRowDeleting As tblHottdeskClientPackageActiveRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblHottdeskClientPackageActiveRowDeleted As tblHottdeskClientPackageActiveRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblHottdeskClientPackageActiveRow(ByVal row As tblHottdeskClientPackageActiveRow)
            ' The row must come from this table's NewRow and must not already belong to a table.
            ' Adding a duplicate username and package ID pair throws a ConstraintException.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are matched to columns by position, so the order of this array must follow the
        ''' column order set up in InitClass (index 0 is HottdeskUsername, index 14 is EndDate).
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblHottdeskClientPackageActiveRow(ByVal _parenttblPersonalCredentialRowBytblPersonalCredential_tblHottdeskClientPackageActive As tblPersonalCredentialRow, ByVal PackageID As Integer, ByVal ClientID As String, ByVal ContactNo As Integer, ByVal SiteID As String, ByVal ItemID As String, ByVal StartDate As Date, ByVal LastDateBilled As Date, ByVal OverridePrice As Boolean, ByVal ListPrice As Decimal, ByVal Price As Decimal, ByVal DateRegistered As Date, ByVal AcceptMarkUp As Boolean, ByVal ReverseProrata As Boolean, ByVal EndDate As Date) As tblHottdeskClientPackageActiveRow
            Dim rowtblHottdeskClientPackageActiveRow As tblHottdeskClientPackageActiveRow = CType(Me.NewRow,tblHottdeskClientPackageActiveRow)
            ' Slot 0 is left as Nothing, and an ItemArray element that is Nothing leaves that
            ' column unchanged (DBNull on a new row). Without a parent row, HottdeskUsername
            ' therefore stays null, and because that column disallows nulls, Rows.Add throws.
            Dim columnValuesArray() As Object = New Object() {Nothing, PackageID, ClientID, ContactNo, SiteID, ItemID, StartDate, LastDateBilled, OverridePrice, ListPrice, Price, DateRegistered, AcceptMarkUp, ReverseProrata, EndDate}
            If (Not (_parenttblPersonalCredentialRowBytblPersonalCredential_tblHottdeskClientPackageActive) Is Nothing) Then
                ' Takes the parent's first column value, for example "user01", as this row's
                ' HottdeskUsername. This links the row to that credential row by value.
                columnValuesArray(0) = _parenttblPersonalCredentialRowBytblPersonalCredential_tblHottdeskClientPackageActive(0)
            End If
            rowtblHottdeskClientPackageActiveRow.ItemArray = columnValuesArray
            ' The row joins the table only at this point, so constraint and null checks run here.
            ' A failure leaves the caller with no returned row.
            Me.Rows.Add(rowtblHottdeskClientPackageActiveRow)
            Return rowtblHottdeskClientPackageActiveRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByHottdeskUsernamePackageID(ByVal HottdeskUsername As String, ByVal PackageID As Integer) As tblHottdeskClientPackageActiveRow
            ' Relies on the primary key created in InitClass. Values must be given in key order
            ' (username, then package ID), and Nothing is returned when no row matches.
            Return CType(Me.Rows.Find(New Object() {HottdeskUsername, PackageID}),tblHottdeskClientPackageActiveRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the underlying DataRow collection. Callers iterating with For Each get
            ' DataRow items that can be cast to tblHottdeskClientPackageActiveRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new instance made by CreateInstance, but
            ' that instance's private column fields are still Nothing. InitVars relinks them so
            ' the column properties work on the clone.
            Dim cln As tblHottdeskClientPackageActiveDataTable = CType(MyBase.Clone,tblHottdeskClientPackageActiveDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base Clone and Copy call this to get a new table. Returning the typed class here
            ' is what lets the cast in Clone succeed.
            Return New tblHottdeskClientPackageActiveDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks columns up by name, so renaming a column in InitClass without renaming it here
            ' leaves the field as Nothing and its property returns Nothing.
            Me.columnHottdeskUsername = MyBase.Columns("HottdeskUsername")
            Me.columnPackageID = MyBase.Columns("PackageID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnContactNo = MyBase.Columns("ContactNo")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnLastDateBilled = MyBase.Columns("LastDateBilled")
            Me.columnOverridePrice = MyBase.Columns("OverridePrice")
            Me.columnListPrice = MyBase.Columns("ListPrice")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnDateRegistered = MyBase.Columns("DateRegistered")
            Me.columnAcceptMarkUp = MyBase.Columns("AcceptMarkUp")
            Me.columnReverseProrata = MyBase.Columns("ReverseProrata")
            Me.columnEndDate = MyBase.Columns("EndDate")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in a fixed order that the positional Add overload depends on.
            ' Every column maps as an XML element.
            Me.columnHottdeskUsername = New DataColumn("HottdeskUsername", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHottdeskUsername)
            Me.columnPackageID = New DataColumn("PackageID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPackageID)
            Me.columnClientID = New DataColumn("ClientID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnContactNo = New DataColumn("ContactNo", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactNo)
            Me.columnSiteID = New DataColumn("SiteID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnItemID = New DataColumn("ItemID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnStartDate = New DataColumn("StartDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnLastDateBilled = New DataColumn("LastDateBilled", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastDateBilled)
            Me.columnOverridePrice = New DataColumn("OverridePrice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverridePrice)
            Me.columnListPrice = New DataColumn("ListPrice", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListPrice)
            Me.columnPrice = New DataColumn("Price", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnDateRegistered = New DataColumn("DateRegistered", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateRegistered)
            Me.columnAcceptMarkUp = New DataColumn("AcceptMarkUp", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcceptMarkUp)
            Me.columnReverseProrata = New DataColumn("ReverseProrata", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReverseProrata)
            Me.columnEndDate = New DataColumn("EndDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            ' The True argument makes this constraint the table's primary key, which Rows.Find
            ' needs. Adding ("user01", 5) twice raises a ConstraintException on the second add.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnHottdeskUsername, Me.columnPackageID}, true))
            ' Eleven columns reject DBNull. Setting any of them to DBNull, or adding a row that
            ' leaves one of them null, throws a NoNullAllowedException.
            Me.columnHottdeskUsername.AllowDBNull = false
            Me.columnPackageID.AllowDBNull = false
            Me.columnItemID.AllowDBNull = false
            Me.columnStartDate.AllowDBNull = false
            Me.columnLastDateBilled.AllowDBNull = false
            Me.columnOverridePrice.AllowDBNull = false
            Me.columnListPrice.AllowDBNull = false
            Me.columnPrice.AllowDBNull = false
            Me.columnDateRegistered.AllowDBNull = false
            Me.columnAcceptMarkUp.AllowDBNull = false
            Me.columnReverseProrata.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblHottdeskClientPackageActiveRow() As tblHottdeskClientPackageActiveRow
            ' Returns a detached row filled with column defaults. It is not part of the table
            ' until passed to AddtblHottdeskClientPackageActiveRow.
            Return CType(Me.NewRow,tblHottdeskClientPackageActiveRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by the base NewRow and by row loading, so every row this table creates is the
            ' typed row class.
            Return New tblHottdeskClientPackageActiveRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable which row type to use when it needs a typed array of rows.
            Return GetType(tblHottdeskClientPackageActiveRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers see the change before
            ' typed subscribers. The check against the event's backing field skips building event
            ' arguments when no one listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.tblHottdeskClientPackageActiveRowChangedEvent) Is Nothing) Then
                RaiseEvent tblHottdeskClientPackageActiveRowChanged(Me, New tblHottdeskClientPackageActiveRowChangeEvent(CType(e.Row,tblHottdeskClientPackageActiveRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing handlers run before the change is committed, so an exception thrown by a
            ' typed subscriber can cancel the proposed change.
            MyBase.OnRowChanging(e)
            If (Not (Me.tblHottdeskClientPackageActiveRowChangingEvent) Is Nothing) Then
                RaiseEvent tblHottdeskClientPackageActiveRowChanging(Me, New tblHottdeskClientPackageActiveRowChangeEvent(CType(e.Row,tblHottdeskClientPackageActiveRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state, so typed handlers cannot read its
            ' current values, only its original version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblHottdeskClientPackageActiveRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblHottdeskClientPackageActiveRowDeleted(Me, New tblHottdeskClientPackageActiveRowChangeEvent(CType(e.Row,tblHottdeskClientPackageActiveRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, so handlers here can still read the row's
            ' current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblHottdeskClientPackageActiveRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblHottdeskClientPackageActiveRowDeleting(Me, New tblHottdeskClientPackageActiveRowChangeEvent(CType(e.Row,tblHottdeskClientPackageActiveRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblHottdeskClientPackageActiveRow(ByVal row As tblHottdeskClientPackageActiveRow)
            ' Unlike calling Delete on the row, Remove takes the row out of the collection at once
            ' instead of marking it Deleted. As a result, no pending deletion remains for a data
            ' adapter to send.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type used when this table is serialized on its own. The type is a
        ''' sequence of any number of XML Schema elements followed by one diffgram element, plus two
        ''' attributes with fixed values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As HottdeskUserDataSet = New HottdeskUserDataSet()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates the wildcard content only where a matching schema is known
            ' and accepts it otherwise.
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace comes from a newly built data set, so it reflects that data set's
            ' defaults rather than any instance being serialized.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblHottdeskClientPackageActiveDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' If the set already has schemas for this target namespace, each one is compared byte
            ' by byte with this data set's schema. An identical schema ends the method without
            ' adding a copy.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Clears the buffer before each candidate is written, so bytes from an
                        ' earlier, longer schema cannot be left behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length cannot be identical, so only equal-length
                        ' candidates are compared. For example, 4000 bytes against 4012 skips
                        ' straight to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the first differing byte
                            ' or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so this schema is
                            ' already in the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return inside the loop, so both
                    ' memory streams are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from the set or no stored schema matched byte
            ' for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblObretroCredentialDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Caches the credential table's columns, so the accessor properties below can return them
        ''' without a lookup by name.
        ''' </summary>
        Private columnUsername As DataColumn
        
        Private columnOTIISUsername As DataColumn
        
        Private columnDateCreated As DataColumn
        
        Private columnCreatedby As DataColumn
        
        Private columnLastUpdated As DataColumn
        
        Private columnUpdatedby As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' Sets the table name before InitClass builds the columns. BeginInit and EndInit
            ' bracket that setup as a single initialization of the table.
            MyBase.New
            Me.TableName = "tblObretroCredential"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings from the given table, not its columns or rows. The
            ' source table must belong to a data set, because its DataSet property is read here.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its data set's value. Otherwise this table picks up the value from whichever data
            ' set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data, so
            ' InitClass is not run here. InitVars is called afterward instead.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UsernameColumn() As DataColumn
            Get
                ' Returns Nothing until the column field has been assigned.
                Return Me.columnUsername
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OTIISUsernameColumn() As DataColumn
            Get
                Return Me.columnOTIISUsername
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreatedbyColumn() As DataColumn
            Get
                Return Me.columnCreatedby
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdatedColumn() As DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        
    End Class
    
End Class
