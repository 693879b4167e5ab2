Option Strict Off
Option Explicit On

Partial Public Class ProposedTenancyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblProposedTenancyBankDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblProposedTenancyBankDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblProposedTenancyBankDetailRowDeleting(Me, New tblProposedTenancyBankDetailRowChangeEvent(CType(e.Row,tblProposedTenancyBankDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblProposedTenancyBankDetailRow(ByVal row As tblProposedTenancyBankDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ProposedTenancyDataSet = New ProposedTenancyDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblProposedTenancyBankDetailDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class tblProposedTenancyRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblProposedTenancy As tblProposedTenancyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProposedTenancy = CType(Me.Table,tblProposedTenancyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TenancyProposalNo() As Integer
            Get
                Return CType(Me(Me.tabletblProposedTenancy.TenancyProposalNoColumn),Integer)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.TenancyProposalNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProspectID() As Integer
            Get
                Return CType(Me(Me.tabletblProposedTenancy.ProspectIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.ProspectIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblProposedTenancy.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyName() As String
            Get
                Return CType(Me(Me.tabletblProposedTenancy.CompanyNameColumn),String)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddressLine1() As String
            Get
                Return CType(Me(Me.tabletblProposedTenancy.AddressLine1Column),String)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.AddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddressLine2() As String
            Get
                Return CType(Me(Me.tabletblProposedTenancy.AddressLine2Column),String)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.AddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddressLine3() As String
            Get
                Return CType(Me(Me.tabletblProposedTenancy.AddressLine3Column),String)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.AddressLine3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PostCode() As String
            Get
                Return CType(Me(Me.tabletblProposedTenancy.PostCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.PostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhoneNo() As String
            Get
                Return CType(Me(Me.tabletblProposedTenancy.PhoneNoColumn),String)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.PhoneNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mobile() As String
            Get
                Return CType(Me(Me.tabletblProposedTenancy.MobileColumn),String)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.MobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tabletblProposedTenancy.EmailColumn),String)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tabletblProposedTenancy.StartDateColumn),Date)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MoveInDate() As Date
            Get
                Return CType(Me(Me.tabletblProposedTenancy.MoveInDateColumn),Date)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.MoveInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InitialTerm() As Integer
            Get
                Return CType(Me(Me.tabletblProposedTenancy.InitialTermColumn),Integer)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.InitialTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoticePeriod() As Integer
            Get
                Return CType(Me(Me.tabletblProposedTenancy.NoticePeriodColumn),Integer)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.NoticePeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comment() As String
            Get
                Return CType(Me(Me.tabletblProposedTenancy.CommentColumn),String)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoOfPeople() As Integer
            Get
                Return CType(Me(Me.tabletblProposedTenancy.NoOfPeopleColumn),Integer)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.NoOfPeopleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProposalNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProposedTenancy.ProposalNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProposalNo' in table 'tblProposedTenancy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProposedTenancy.ProposalNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LanguageID() As Integer
            Get
                Return CType(Me(Me.tabletblProposedTenancy.LanguageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.LanguageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExecutiveDesk() As Integer
            Get
                Return CType(Me(Me.tabletblProposedTenancy.ExecutiveDeskColumn),Integer)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.ExecutiveDeskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExecutiveChair() As Integer
            Get
                Return CType(Me(Me.tabletblProposedTenancy.ExecutiveChairColumn),Integer)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.ExecutiveChairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VisitorsChair() As Integer
            Get
                Return CType(Me(Me.tabletblProposedTenancy.VisitorsChairColumn),Integer)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.VisitorsChairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cabinet() As Integer
            Get
                Return CType(Me(Me.tabletblProposedTenancy.CabinetColumn),Integer)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.CabinetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BusinessRegNumber() As String
            Get
                Return CType(Me(Me.tabletblProposedTenancy.BusinessRegNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.BusinessRegNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WebAddress() As String
            Get
                Return CType(Me(Me.tabletblProposedTenancy.WebAddressColumn),String)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.WebAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoOfExt() As Integer
            Get
                Return CType(Me(Me.tabletblProposedTenancy.NoOfExtColumn),Integer)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.NoOfExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoOfInternet() As Integer
            Get
                Return CType(Me(Me.tabletblProposedTenancy.NoOfInternetColumn),Integer)
            End Get
            Set
                Me(Me.tabletblProposedTenancy.NoOfInternetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProposalNoNull() As Boolean
            Return Me.IsNull(Me.tabletblProposedTenancy.ProposalNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProposalNoNull()
            Me(Me.tabletblProposedTenancy.ProposalNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblProposedTenancyBankDetailRows() As tblProposedTenancyBankDetailRow()
            If (Me.Table.ChildRelations("FK_tblProposedTenancy_tblProposedTenancyBankDetail") Is Nothing) Then
                Return New tblProposedTenancyBankDetailRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblProposedTenancy_tblProposedTenancyBankDetail")),tblProposedTenancyBankDetailRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblProposedTenancyDealRows() As tblProposedTenancyDealRow()
            If (Me.Table.ChildRelations("FK_tblProposedTenancy_tblProposedTenancyDeal") Is Nothing) Then
                Return New tblProposedTenancyDealRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblProposedTenancy_tblProposedTenancyDeal")),tblProposedTenancyDealRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblProposedTenancyHOAddressRows() As tblProposedTenancyHOAddressRow()
            If (Me.Table.ChildRelations("FK_tblProposedTenancy_tblProposedTenancyHOAddress") Is Nothing) Then
                Return New tblProposedTenancyHOAddressRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblProposedTenancy_tblProposedTenancyHOAddress")),tblProposedTenancyHOAddressRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblProposedTenancySuiteRows() As tblProposedTenancySuiteRow()
            If (Me.Table.ChildRelations("FK_tblProposedTenancy_tblProposedTenancySuite") Is Nothing) Then
                Return New tblProposedTenancySuiteRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblProposedTenancy_tblProposedTenancySuite")),tblProposedTenancySuiteRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblProposedTenancyInvoiceItemRows() As tblProposedTenancyInvoiceItemRow()
            If (Me.Table.ChildRelations("tblProposedTenancyInvoice_tblProposedTenancyInvoiceItem") Is Nothing) Then
                Return New tblProposedTenancyInvoiceItemRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblProposedTenancyInvoice_tblProposedTenancyInvoiceItem")),tblProposedTenancyInvoiceItemRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblProposedTenancyInvoiceRows() As tblProposedTenancyInvoiceRow()
            If (Me.Table.ChildRelations("FK_tblProposedTenancy_tblProposedTenancyInvoice") Is Nothing) Then
                Return New tblProposedTenancyInvoiceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblProposedTenancy_tblProposedTenancyInvoice")),tblProposedTenancyInvoiceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblProposedTenancyGuarantorRows() As tblProposedTenancyGuarantorRow()
            If (Me.Table.ChildRelations("tblProposedTenancy_tblProposedTenancyGuarantor") Is Nothing) Then
                Return New tblProposedTenancyGuarantorRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblProposedTenancy_tblProposedTenancyGuarantor")),tblProposedTenancyGuarantorRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblProposedTenancyCommercialReferenceRows() As tblProposedTenancyCommercialReferenceRow()
            If (Me.Table.ChildRelations("FK_tblProposedTenancy_tblProposedTenancyCommercialReference") Is Nothing) Then
                Return New tblProposedTenancyCommercialReferenceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblProposedTenancy_tblProposedTenancyCommercialReference")),tblProposedTenancyCommercialReferenceRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblProposedTenancyCommercialReferenceRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblProposedTenancyCommercialReference As tblProposedTenancyCommercialReferenceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProposedTenancyCommercialReference = CType(Me.Table,tblProposedTenancyCommercialReferenceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TenancyProposalNo() As Integer
            Get
                Return CType(Me(Me.tabletblProposedTenancyCommercialReference.TenancyProposalNoColumn),Integer)
            End Get
            Set
                Me(Me.tabletblProposedTenancyCommercialReference.TenancyProposalNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblProposedTenancyCommercialReference.RefNoColumn),Integer)
            End Get
            Set
                Me(Me.tabletblProposedTenancyCommercialReference.RefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProposedTenancyCommercialReference.ContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactName' in table 'tblProposedTenancyCommercialReferen"& _ 
                            "ce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProposedTenancyCommercialReference.ContactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProposedTenancyCommercialReference.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblProposedTenancyCommercialReferen"& _ 
                            "ce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProposedTenancyCommercialReference.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhoneNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProposedTenancyCommercialReference.PhoneNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneNo' in table 'tblProposedTenancyCommercialReference' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProposedTenancyCommercialReference.PhoneNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblProposedTenancyRow() As tblProposedTenancyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblProposedTenancy_tblProposedTenancyCommercialReference")),tblProposedTenancyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblProposedTenancy_tblProposedTenancyCommercialReference"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsContactNameNull() As Boolean
            Return Me.IsNull(Me.tabletblProposedTenancyCommercialReference.ContactNameColumn)
        End Function
        
    End Class
    
End Class
