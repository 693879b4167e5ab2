' Defines two strongly typed DataTable classes inside OTIISDataSet: one holds security groups
' keyed by an auto-incremented GroupID with a name, description and report access level, and the
' other holds GroupID and menu list index pairs. Each table keeps its columns in cached DataColumn
' fields, which InitClass creates for a new table and InitVars looks up again by name after
' cloning or deserialization. Those fields must be set before the column properties or the typed
' row helpers are used. Row changes come from the DataTable base through the overridden On hooks,
' which run the base behavior and then raise typed events carrying the cast row.
' GetTypedTableSchema describes a table to XML serialization and adds the dataset schema to the
' caller's set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml




Partial Public Class OTIISDataSet
    Inherits DataSet
    
    Partial Public Class tblSecurityGroupDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' These are typed versions of the DataTable row events. Each is raised from its matching
        ''' On override below, and only when at least one handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSecurityGroupRowChanging As tblSecurityGroupRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSecurityGroupRowChanged As tblSecurityGroupRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSecurityGroupRowDeleting As tblSecurityGroupRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSecurityGroupRowDeleted As tblSecurityGroupRowChangeEventHandler
        
        ''' <summary>
        ''' Returns the cached field, which stays Nothing until InitClass or InitVars has assigned
        ''' it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportAccessLevelColumn() As DataColumn
            Get
                Return Me.columnReportAccessLevel
            End Get
        End Property
        
        ''' <summary>
        ''' This is the same value as Rows.Count. Browsable(False) keeps it out of designer property
        ''' grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts the result. An index outside 0 to Count-1 throws from
        ''' the Rows collection. The cast holds because NewRowFromBuilder makes every row of this
        ''' table a tblSecurityGroupRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSecurityGroupRow
            Get
                Return CType(Me.Rows(index),tblSecurityGroupRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row should come from NewtblSecurityGroupRow on this table. Rows.Add rejects a row
        ''' that already belongs to a table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblSecurityGroupRow(ByVal row As tblSecurityGroupRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblSecurityGroupRow(ByVal GroupName As String, ByVal Description As String, ByVal ReportAccessLevel As Integer) As tblSecurityGroupRow
            Dim rowtblSecurityGroupRow As tblSecurityGroupRow = CType(Me.NewRow,tblSecurityGroupRow)
            ' The array order must match the column order built in InitClass. Nothing in the first
            ' slot leaves GroupID at its auto-increment default instead of overwriting it. For
            ' example, ("Admins", "Full", 3) after two earlier rows gets GroupID 2 with the
            ' default seed and step.
            Dim columnValuesArray() As Object = New Object() {Nothing, GroupName, Description, ReportAccessLevel}
            rowtblSecurityGroupRow.ItemArray = columnValuesArray
            ' Add enforces the GroupID unique constraint and the non-null rules from InitClass.
            ' Passing Nothing as GroupName leaves that column DBNull, so Add throws here.
            Me.Rows.Add(rowtblSecurityGroupRow)
            Return rowtblSecurityGroupRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByGroupID(ByVal GroupID As Integer) As tblSecurityGroupRow
            ' Find searches by primary key, which exists only because InitClass passes True as the
            ' primary-key flag of Constraint1. It returns Nothing when no row has that GroupID.
            Return CType(Me.Rows.Find(New Object() {GroupID}),tblSecurityGroupRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields plain DataRow objects, so callers of For Each must cast to
            ' tblSecurityGroupRow themselves.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into an instance made by CreateInstance, but the
            ' copy's column fields are still Nothing. InitVars must run before the clone's column
            ' properties are usable.
            Dim cln As tblSecurityGroupDataTable = CType(MyBase.Clone,tblSecurityGroupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Base cloning and copying call this so the new table has this typed class rather than
            ' a plain DataTable.
            Return New tblSecurityGroupDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGroupID = MyBase.Columns("GroupID")
            Me.columnGroupName = MyBase.Columns("GroupName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnReportAccessLevel = MyBase.Columns("ReportAccessLevel")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here fixes the ItemArray positions used by
            ' AddtblSecurityGroupRow.
            Me.columnGroupID = New DataColumn("GroupID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupID)
            Me.columnGroupName = New DataColumn("GroupName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupName)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnReportAccessLevel = New DataColumn("ReportAccessLevel", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportAccessLevel)
            ' True makes GroupID the table's primary key, and FindByGroupID depends on that.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnGroupID}, true))
            ' With the default seed 0 and step 1, the first row gets GroupID 0 and the next gets
            ' 1. ReadOnly stops code from changing a GroupID once the row is in the table.
            Me.columnGroupID.AutoIncrement = true
            Me.columnGroupID.AllowDBNull = false
            Me.columnGroupID.ReadOnly = true
            Me.columnGroupID.Unique = true
            Me.columnGroupName.AllowDBNull = false
            Me.columnReportAccessLevel.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblSecurityGroupRow() As tblSecurityGroupRow
            ' The row is detached until passed to AddtblSecurityGroupRow, so it counts toward
            ' neither Count nor Find.
            Return CType(Me.NewRow,tblSecurityGroupRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this, which is what makes every cast to tblSecurityGroupRow in this
            ' class succeed.
            Return New tblSecurityGroupRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' The base table uses this type when it builds row arrays, for example in Select.
            Return GetType(tblSecurityGroupRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first so the standard RowChanged event fires before the typed
            ' one. The hidden event field is Nothing when no handler is attached, so the typed
            ' args object is then never built.
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSecurityGroupRowChangedEvent) Is Nothing) Then
                RaiseEvent tblSecurityGroupRowChanged(Me, New tblSecurityGroupRowChangeEvent(CType(e.Row,tblSecurityGroupRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is committed, so an exception from a handler can stop the
            ' change.
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSecurityGroupRowChangingEvent) Is Nothing) Then
                RaiseEvent tblSecurityGroupRowChanging(Me, New tblSecurityGroupRowChangeEvent(CType(e.Row,tblSecurityGroupRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By this point the row is already marked deleted, so handlers reading its current
            ' values may get an exception.
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSecurityGroupRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSecurityGroupRowDeleted(Me, New tblSecurityGroupRowChangeEvent(CType(e.Row,tblSecurityGroupRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Handlers here still see the row's values before the deletion.
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSecurityGroupRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSecurityGroupRowDeleting(Me, New tblSecurityGroupRowChangeEvent(CType(e.Row,tblSecurityGroupRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblSecurityGroupRow(ByVal row As tblSecurityGroupRow)
            ' Remove drops the row from the collection outright instead of marking it deleted, so
            ' no deletion is left for a later database update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type with any number of XML Schema elements followed by one
            ' diffgram element. Two fixed attributes name the dataset namespace and this table's
            ' type name.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As OTIISDataSet = New OTIISDataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' A MaxOccurs of Decimal.MaxValue is how the schema object model writes an unbounded
            ' count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The diffgram element carries the serialized row data, so it is required with
            ' MinOccurs 1.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblSecurityGroupDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema for the whole dataset is used, not just this table.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Byte comparison is done only when the set already holds schemas for the same target
            ' namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once, and each candidate is then written to s2
                    ' for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Resetting the length clears the previous candidate's bytes, so a shorter
                        ' schema cannot inherit leftovers.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Checking length first skips the byte loop for schemas that cannot match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte at a time while their bytes agree. For
                            ' two 500-byte schemas that differ at the 11th byte, the loop stops at
                            ' position 11 and that candidate is skipped.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the same schema
                            ' is already present and must not be added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Runs when the namespace is absent or no candidate matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblSecurityMatrix1DataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references that the column properties return.
        ''' </summary>
        Private columnGroupID As DataColumn
        
        Private columnMenuList1Index As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass so the table defers its initialization work
            ' until the whole schema is in place.
            MyBase.New
            Me.TableName = "tblSecurityMatrix1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' The source table must belong to a DataSet, because each comparison below reads
            ' table.DataSet.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' dataset's. Otherwise the typed table keeps its own defaults. Locales are compared by
            ' their string form.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever their values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores columns and rows from the serialized data. InitVars
            ' then looks up the cached column fields again by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GroupIDColumn() As DataColumn
            Get
                Return Me.columnGroupID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MenuList1IndexColumn() As DataColumn
            Get
                Return Me.columnMenuList1Index
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts to tblSecurityMatrix1Row. An index outside 0 to
        ''' Count-1 throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSecurityMatrix1Row
            Get
                Return CType(Me.Rows(index),tblSecurityMatrix1Row)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events mirror the first table's events for rows of this table.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSecurityMatrix1RowChanging As tblSecurityMatrix1RowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSecurityMatrix1RowChanged As tblSecurityMatrix1RowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSecurityMatrix1RowDeleting As tblSecurityMatrix1RowChangeEventHandler
        
    End Class
    
End Class
