Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblBookingItemSummaryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblBookingItemSummaryRow(ByVal row As tblBookingItemSummaryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblBookingItemSummaryRow( _
                    ByVal RefNo As Integer,  _
                    ByVal ClientID As String,  _
                    ByVal SiteID As String,  _
                    ByVal Username As String,  _
                    ByVal ResourceID As Integer,  _
                    ByVal BookingItemID As Integer,  _
                    ByVal BookingDate As Date,  _
                    ByVal StartTime As Date,  _
                    ByVal EndTime As Date,  _
                    ByVal TotalUnit As Integer,  _
                    ByVal AfterHourUnit As Integer,  _
                    ByVal NormalHourUnit As Integer,  _
                    ByVal ComplimentUnit As Integer,  _
                    ByVal WeekEnd As Boolean,  _
                    ByVal Description As String,  _
                    ByVal Createdby As String,  _
                    ByVal DateCreated As Date,  _
                    ByVal Updatedby As String,  _
                    ByVal LastUpdated As Date,  _
                    ByVal CancelDurationMin As Integer,  _
                    ByVal Canceledby As String,  _
                    ByVal FlatRate As Boolean,  _
                    ByVal UnitPrice As Decimal,  _
                    ByVal AfterHourPrice As Decimal,  _
                    ByVal FlatRatePrice As Decimal,  _
                    ByVal WeekEndPrice As Decimal,  _
                    ByVal UnitItemID As String,  _
                    ByVal AfterHourItemID As String,  _
                    ByVal FlatRateItemID As String,  _
                    ByVal WeekEndItemID As String,  _
                    ByVal CompItemID As String,  _
                    ByVal Processed As Boolean) As tblBookingItemSummaryRow
            Dim row As tblBookingItemSummaryRow = CType(Me.NewRow,tblBookingItemSummaryRow)
            Dim columnValuesArray() As Object = New Object() {RefNo, ClientID, SiteID, Username, ResourceID, BookingItemID, BookingDate, StartTime, EndTime, TotalUnit, AfterHourUnit, NormalHourUnit, ComplimentUnit, WeekEnd, Description, Createdby, DateCreated, Updatedby, LastUpdated, CancelDurationMin, Canceledby, FlatRate, UnitPrice, AfterHourPrice, FlatRatePrice, WeekEndPrice, UnitItemID, AfterHourItemID, FlatRateItemID, WeekEndItemID, CompItemID, Processed}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRefNoBookingItemID(ByVal RefNo As Integer, ByVal BookingItemID As Integer) As tblBookingItemSummaryRow
            Return CType(Me.Rows.Find(New Object() {RefNo, BookingItemID}),tblBookingItemSummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblBookingItemSummaryDataTable = CType(MyBase.Clone,tblBookingItemSummaryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBookingItemSummaryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnResourceID = MyBase.Columns("ResourceID")
            Me.columnBookingItemID = MyBase.Columns("BookingItemID")
            Me.columnBookingDate = MyBase.Columns("BookingDate")
            Me.columnStartTime = MyBase.Columns("StartTime")
            Me.columnEndTime = MyBase.Columns("EndTime")
            Me.columnTotalUnit = MyBase.Columns("TotalUnit")
            Me.columnAfterHourUnit = MyBase.Columns("AfterHourUnit")
            Me.columnNormalHourUnit = MyBase.Columns("NormalHourUnit")
            Me.columnComplimentUnit = MyBase.Columns("ComplimentUnit")
            Me.columnWeekEnd = MyBase.Columns("WeekEnd")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnUpdatedby = MyBase.Columns("Updatedby")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnCancelDurationMin = MyBase.Columns("CancelDurationMin")
            Me.columnCanceledby = MyBase.Columns("Canceledby")
            Me.columnFlatRate = MyBase.Columns("FlatRate")
            Me.columnUnitPrice = MyBase.Columns("UnitPrice")
            Me.columnAfterHourPrice = MyBase.Columns("AfterHourPrice")
            Me.columnFlatRatePrice = MyBase.Columns("FlatRatePrice")
            Me.columnWeekEndPrice = MyBase.Columns("WeekEndPrice")
            Me.columnUnitItemID = MyBase.Columns("UnitItemID")
            Me.columnAfterHourItemID = MyBase.Columns("AfterHourItemID")
            Me.columnFlatRateItemID = MyBase.Columns("FlatRateItemID")
            Me.columnWeekEndItemID = MyBase.Columns("WeekEndItemID")
            Me.columnCompItemID = MyBase.Columns("CompItemID")
            Me.columnProcessed = MyBase.Columns("Processed")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRefNo = New Global.System.Data.DataColumn("RefNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefNo)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnUsername = New Global.System.Data.DataColumn("Username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsername)
            Me.columnResourceID = New Global.System.Data.DataColumn("ResourceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResourceID)
            Me.columnBookingItemID = New Global.System.Data.DataColumn("BookingItemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookingItemID)
            Me.columnBookingDate = New Global.System.Data.DataColumn("BookingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookingDate)
            Me.columnStartTime = New Global.System.Data.DataColumn("StartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTime)
            Me.columnEndTime = New Global.System.Data.DataColumn("EndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndTime)
            Me.columnTotalUnit = New Global.System.Data.DataColumn("TotalUnit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnit)
            Me.columnAfterHourUnit = New Global.System.Data.DataColumn("AfterHourUnit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfterHourUnit)
            Me.columnNormalHourUnit = New Global.System.Data.DataColumn("NormalHourUnit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNormalHourUnit)
            Me.columnComplimentUnit = New Global.System.Data.DataColumn("ComplimentUnit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplimentUnit)
            Me.columnWeekEnd = New Global.System.Data.DataColumn("WeekEnd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekEnd)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnCreatedby = New Global.System.Data.DataColumn("Createdby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedby)
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnUpdatedby = New Global.System.Data.DataColumn("Updatedby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedby)
            Me.columnLastUpdated = New Global.System.Data.DataColumn("LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdated)
            Me.columnCancelDurationMin = New Global.System.Data.DataColumn("CancelDurationMin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelDurationMin)
            Me.columnCanceledby = New Global.System.Data.DataColumn("Canceledby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCanceledby)
            Me.columnFlatRate = New Global.System.Data.DataColumn("FlatRate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlatRate)
            Me.columnUnitPrice = New Global.System.Data.DataColumn("UnitPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice)
            Me.columnAfterHourPrice = New Global.System.Data.DataColumn("AfterHourPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfterHourPrice)
            Me.columnFlatRatePrice = New Global.System.Data.DataColumn("FlatRatePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlatRatePrice)
            Me.columnWeekEndPrice = New Global.System.Data.DataColumn("WeekEndPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekEndPrice)
            Me.columnUnitItemID = New Global.System.Data.DataColumn("UnitItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitItemID)
            Me.columnAfterHourItemID = New Global.System.Data.DataColumn("AfterHourItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfterHourItemID)
            Me.columnFlatRateItemID = New Global.System.Data.DataColumn("FlatRateItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlatRateItemID)
            Me.columnWeekEndItemID = New Global.System.Data.DataColumn("WeekEndItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekEndItemID)
            Me.columnCompItemID = New Global.System.Data.DataColumn("CompItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompItemID)
            Me.columnProcessed = New Global.System.Data.DataColumn("Processed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessed)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRefNo, Me.columnBookingItemID}, true))
            Me.columnRefNo.AllowDBNull = false
            Me.columnClientID.AllowDBNull = false
            Me.columnSiteID.AllowDBNull = false
            Me.columnUsername.AllowDBNull = false
            Me.columnResourceID.AllowDBNull = false
            Me.columnBookingItemID.AllowDBNull = false
            Me.columnBookingDate.AllowDBNull = false
            Me.columnStartTime.AllowDBNull = false
            Me.columnEndTime.AllowDBNull = false
            Me.columnTotalUnit.AllowDBNull = false
            Me.columnAfterHourUnit.AllowDBNull = false
            Me.columnNormalHourUnit.AllowDBNull = false
            Me.columnComplimentUnit.AllowDBNull = false
            Me.columnWeekEnd.AllowDBNull = false
            Me.columnDescription.AllowDBNull = false
            Me.columnCreatedby.AllowDBNull = false
            Me.columnDateCreated.AllowDBNull = false
            Me.columnUpdatedby.AllowDBNull = false
            Me.columnLastUpdated.AllowDBNull = false
            Me.columnFlatRate.AllowDBNull = false
            Me.columnFlatRateItemID.AllowDBNull = false
            Me.columnWeekEndItemID.AllowDBNull = false
            Me.columnCompItemID.AllowDBNull = false
            Me.columnProcessed.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblBookingItemSummaryRow() As tblBookingItemSummaryRow
            Return CType(Me.NewRow,tblBookingItemSummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBookingItemSummaryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBookingItemSummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblBookingItemSummaryRowChangedEvent) Is Nothing) Then
                RaiseEvent tblBookingItemSummaryRowChanged(Me, New tblBookingItemSummaryRowChangeEvent(CType(e.Row,tblBookingItemSummaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblBookingItemSummaryRowChangingEvent) Is Nothing) Then
                RaiseEvent tblBookingItemSummaryRowChanging(Me, New tblBookingItemSummaryRowChangeEvent(CType(e.Row,tblBookingItemSummaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblBookingItemSummaryRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblBookingItemSummaryRowDeleted(Me, New tblBookingItemSummaryRowChangeEvent(CType(e.Row,tblBookingItemSummaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblBookingItemSummaryRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblBookingItemSummaryRowDeleting(Me, New tblBookingItemSummaryRowChangeEvent(CType(e.Row,tblBookingItemSummaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblBookingItemSummaryRow(ByVal row As tblBookingItemSummaryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As OTIISDataSet = New OTIISDataSet()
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
            attribute2.FixedValue = "tblBookingItemSummaryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblClosedTaskRecordDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTaskRecordID As Global.System.Data.DataColumn
        
        Private columnUsername As Global.System.Data.DataColumn
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnItemCode As Global.System.Data.DataColumn
        
        Private columnActivityID As Global.System.Data.DataColumn
        
        Private columnActivityCode As Global.System.Data.DataColumn
        
        Private columnInvoiceCode As Global.System.Data.DataColumn
        
        Private columnInvoiceID As Global.System.Data.DataColumn
        
        Private columnClientID As Global.System.Data.DataColumn
        
        Private columnClientCode As Global.System.Data.DataColumn
        
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnDuration As Global.System.Data.DataColumn
        
        Private columnOriginalUnit As Global.System.Data.DataColumn
        
        Private columnUnit As Global.System.Data.DataColumn
        
        Private columnUnitCharge As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Private columnBillingAmt As Global.System.Data.DataColumn
        
        Private columnDateCreated As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnSubClientCode As Global.System.Data.DataColumn
        
        Private columnSubClientName As Global.System.Data.DataColumn
        
        Private columnClosed As Global.System.Data.DataColumn
        
        Private columnClosedTime As Global.System.Data.DataColumn
        
        Private columnClosedby As Global.System.Data.DataColumn
        
        Private columnPeriodCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClosedTaskRecord"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
