Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ProposedTenancyDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ProposedTenancyDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblProposedTenancy As tblProposedTenancyDataTable
    
    Private tabletblProposedTenancyCommercialReference As tblProposedTenancyCommercialReferenceDataTable
    
    Private tabletblProposedTenancyGuarantor As tblProposedTenancyGuarantorDataTable
    
    Private tabletblProposedTenancyInvoice As tblProposedTenancyInvoiceDataTable
    
    Private tabletblProposedTenancyInvoiceItem As tblProposedTenancyInvoiceItemDataTable
    
    Private tabletblProposedTenancySuite As tblProposedTenancySuiteDataTable
    
    Private tabletblProposedTenancySuiteAllocation As tblProposedTenancySuiteAllocationDataTable
    
    Private tableview_ProposedTenancyDefaultItem As view_ProposedTenancyDefaultItemDataTable
    
    Private tabletblProposedTenancyHOAddress As tblProposedTenancyHOAddressDataTable
    
    Private tableview_ProspectOnlineProposal As view_ProspectOnlineProposalDataTable
    
    Private tabletblProposedTenancyDefaultItem As tblProposedTenancyDefaultItemDataTable
    
    Private tableview_ProposedTenancy As view_ProposedTenancyDataTable
    
    Private tabletblProposedTenancyDeal As tblProposedTenancyDealDataTable
    
    Private tabletblProposedTenancyBankDetail As tblProposedTenancyBankDetailDataTable
    
    Private relationFK_tblProposedTenancy_tblProposedTenancyCommercialReference As Global.System.Data.DataRelation
    
    Private relationtblProposedTenancy_tblProposedTenancyGuarantor As Global.System.Data.DataRelation
    
    Private relationFK_tblProposedTenancy_tblProposedTenancyInvoice As Global.System.Data.DataRelation
    
    Private relationtblProposedTenancyInvoice_tblProposedTenancyInvoiceItem As Global.System.Data.DataRelation
    
    Private relationFK_tblProposedTenancy_tblProposedTenancySuite As Global.System.Data.DataRelation
    
    Private relationFK_tblProposedTenancySuite_tblProposedTenancySuiteAllocation As Global.System.Data.DataRelation
    
    Private relationFK_tblProposedTenancy_tblProposedTenancyHOAddress As Global.System.Data.DataRelation
    
    Private relationFK_tblProposedTenancy_tblProposedTenancyDeal As Global.System.Data.DataRelation
    
    Private relationFK_tblProposedTenancy_tblProposedTenancyBankDetail As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblProposedTenancy")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyDataTable(ds.Tables("tblProposedTenancy")))
            End If
            If (Not (ds.Tables("tblProposedTenancyCommercialReference")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyCommercialReferenceDataTable(ds.Tables("tblProposedTenancyCommercialReference")))
            End If
            If (Not (ds.Tables("tblProposedTenancyGuarantor")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyGuarantorDataTable(ds.Tables("tblProposedTenancyGuarantor")))
            End If
            If (Not (ds.Tables("tblProposedTenancyInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyInvoiceDataTable(ds.Tables("tblProposedTenancyInvoice")))
            End If
            If (Not (ds.Tables("tblProposedTenancyInvoiceItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyInvoiceItemDataTable(ds.Tables("tblProposedTenancyInvoiceItem")))
            End If
            If (Not (ds.Tables("tblProposedTenancySuite")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancySuiteDataTable(ds.Tables("tblProposedTenancySuite")))
            End If
            If (Not (ds.Tables("tblProposedTenancySuiteAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancySuiteAllocationDataTable(ds.Tables("tblProposedTenancySuiteAllocation")))
            End If
            If (Not (ds.Tables("view_ProposedTenancyDefaultItem")) Is Nothing) Then
                MyBase.Tables.Add(New view_ProposedTenancyDefaultItemDataTable(ds.Tables("view_ProposedTenancyDefaultItem")))
            End If
            If (Not (ds.Tables("tblProposedTenancyHOAddress")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyHOAddressDataTable(ds.Tables("tblProposedTenancyHOAddress")))
            End If
            If (Not (ds.Tables("view_ProspectOnlineProposal")) Is Nothing) Then
                MyBase.Tables.Add(New view_ProspectOnlineProposalDataTable(ds.Tables("view_ProspectOnlineProposal")))
            End If
            If (Not (ds.Tables("tblProposedTenancyDefaultItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyDefaultItemDataTable(ds.Tables("tblProposedTenancyDefaultItem")))
            End If
            If (Not (ds.Tables("view_ProposedTenancy")) Is Nothing) Then
                MyBase.Tables.Add(New view_ProposedTenancyDataTable(ds.Tables("view_ProposedTenancy")))
            End If
            If (Not (ds.Tables("tblProposedTenancyDeal")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyDealDataTable(ds.Tables("tblProposedTenancyDeal")))
            End If
            If (Not (ds.Tables("tblProposedTenancyBankDetail")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyBankDetailDataTable(ds.Tables("tblProposedTenancyBankDetail")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProposedTenancy() As tblProposedTenancyDataTable
        Get
            Return Me.tabletblProposedTenancy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProposedTenancyCommercialReference() As tblProposedTenancyCommercialReferenceDataTable
        Get
            Return Me.tabletblProposedTenancyCommercialReference
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProposedTenancyGuarantor() As tblProposedTenancyGuarantorDataTable
        Get
            Return Me.tabletblProposedTenancyGuarantor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProposedTenancyInvoice() As tblProposedTenancyInvoiceDataTable
        Get
            Return Me.tabletblProposedTenancyInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProposedTenancyInvoiceItem() As tblProposedTenancyInvoiceItemDataTable
        Get
            Return Me.tabletblProposedTenancyInvoiceItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProposedTenancySuite() As tblProposedTenancySuiteDataTable
        Get
            Return Me.tabletblProposedTenancySuite
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProposedTenancySuiteAllocation() As tblProposedTenancySuiteAllocationDataTable
        Get
            Return Me.tabletblProposedTenancySuiteAllocation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_ProposedTenancyDefaultItem() As view_ProposedTenancyDefaultItemDataTable
        Get
            Return Me.tableview_ProposedTenancyDefaultItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProposedTenancyHOAddress() As tblProposedTenancyHOAddressDataTable
        Get
            Return Me.tabletblProposedTenancyHOAddress
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_ProspectOnlineProposal() As view_ProspectOnlineProposalDataTable
        Get
            Return Me.tableview_ProspectOnlineProposal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProposedTenancyDefaultItem() As tblProposedTenancyDefaultItemDataTable
        Get
            Return Me.tabletblProposedTenancyDefaultItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_ProposedTenancy() As view_ProposedTenancyDataTable
        Get
            Return Me.tableview_ProposedTenancy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProposedTenancyDeal() As tblProposedTenancyDealDataTable
        Get
            Return Me.tabletblProposedTenancyDeal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProposedTenancyBankDetail() As tblProposedTenancyBankDetailDataTable
        Get
            Return Me.tabletblProposedTenancyBankDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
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
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ProposedTenancyDataSet = CType(MyBase.Clone,ProposedTenancyDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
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
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblProposedTenancy")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyDataTable(ds.Tables("tblProposedTenancy")))
            End If
            If (Not (ds.Tables("tblProposedTenancyCommercialReference")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyCommercialReferenceDataTable(ds.Tables("tblProposedTenancyCommercialReference")))
            End If
            If (Not (ds.Tables("tblProposedTenancyGuarantor")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyGuarantorDataTable(ds.Tables("tblProposedTenancyGuarantor")))
            End If
            If (Not (ds.Tables("tblProposedTenancyInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyInvoiceDataTable(ds.Tables("tblProposedTenancyInvoice")))
            End If
            If (Not (ds.Tables("tblProposedTenancyInvoiceItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyInvoiceItemDataTable(ds.Tables("tblProposedTenancyInvoiceItem")))
            End If
            If (Not (ds.Tables("tblProposedTenancySuite")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancySuiteDataTable(ds.Tables("tblProposedTenancySuite")))
            End If
            If (Not (ds.Tables("tblProposedTenancySuiteAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancySuiteAllocationDataTable(ds.Tables("tblProposedTenancySuiteAllocation")))
            End If
            If (Not (ds.Tables("view_ProposedTenancyDefaultItem")) Is Nothing) Then
                MyBase.Tables.Add(New view_ProposedTenancyDefaultItemDataTable(ds.Tables("view_ProposedTenancyDefaultItem")))
            End If
            If (Not (ds.Tables("tblProposedTenancyHOAddress")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyHOAddressDataTable(ds.Tables("tblProposedTenancyHOAddress")))
            End If
            If (Not (ds.Tables("view_ProspectOnlineProposal")) Is Nothing) Then
                MyBase.Tables.Add(New view_ProspectOnlineProposalDataTable(ds.Tables("view_ProspectOnlineProposal")))
            End If
            If (Not (ds.Tables("tblProposedTenancyDefaultItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyDefaultItemDataTable(ds.Tables("tblProposedTenancyDefaultItem")))
            End If
            If (Not (ds.Tables("view_ProposedTenancy")) Is Nothing) Then
                MyBase.Tables.Add(New view_ProposedTenancyDataTable(ds.Tables("view_ProposedTenancy")))
            End If
            If (Not (ds.Tables("tblProposedTenancyDeal")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyDealDataTable(ds.Tables("tblProposedTenancyDeal")))
            End If
            If (Not (ds.Tables("tblProposedTenancyBankDetail")) Is Nothing) Then
                MyBase.Tables.Add(New tblProposedTenancyBankDetailDataTable(ds.Tables("tblProposedTenancyBankDetail")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblProposedTenancy = CType(MyBase.Tables("tblProposedTenancy"),tblProposedTenancyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProposedTenancy) Is Nothing) Then
                Me.tabletblProposedTenancy.InitVars
            End If
        End If
        Me.tabletblProposedTenancyCommercialReference = CType(MyBase.Tables("tblProposedTenancyCommercialReference"),tblProposedTenancyCommercialReferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProposedTenancyCommercialReference) Is Nothing) Then
                Me.tabletblProposedTenancyCommercialReference.InitVars
            End If
        End If
        Me.tabletblProposedTenancyGuarantor = CType(MyBase.Tables("tblProposedTenancyGuarantor"),tblProposedTenancyGuarantorDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProposedTenancyGuarantor) Is Nothing) Then
                Me.tabletblProposedTenancyGuarantor.InitVars
            End If
        End If
        Me.tabletblProposedTenancyInvoice = CType(MyBase.Tables("tblProposedTenancyInvoice"),tblProposedTenancyInvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProposedTenancyInvoice) Is Nothing) Then
                Me.tabletblProposedTenancyInvoice.InitVars
            End If
        End If
        Me.tabletblProposedTenancyInvoiceItem = CType(MyBase.Tables("tblProposedTenancyInvoiceItem"),tblProposedTenancyInvoiceItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProposedTenancyInvoiceItem) Is Nothing) Then
                Me.tabletblProposedTenancyInvoiceItem.InitVars
            End If
        End If
        Me.tabletblProposedTenancySuite = CType(MyBase.Tables("tblProposedTenancySuite"),tblProposedTenancySuiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProposedTenancySuite) Is Nothing) Then
                Me.tabletblProposedTenancySuite.InitVars
            End If
        End If
        Me.tabletblProposedTenancySuiteAllocation = CType(MyBase.Tables("tblProposedTenancySuiteAllocation"),tblProposedTenancySuiteAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProposedTenancySuiteAllocation) Is Nothing) Then
                Me.tabletblProposedTenancySuiteAllocation.InitVars
            End If
        End If
        Me.tableview_ProposedTenancyDefaultItem = CType(MyBase.Tables("view_ProposedTenancyDefaultItem"),view_ProposedTenancyDefaultItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_ProposedTenancyDefaultItem) Is Nothing) Then
                Me.tableview_ProposedTenancyDefaultItem.InitVars
            End If
        End If
        Me.tabletblProposedTenancyHOAddress = CType(MyBase.Tables("tblProposedTenancyHOAddress"),tblProposedTenancyHOAddressDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProposedTenancyHOAddress) Is Nothing) Then
                Me.tabletblProposedTenancyHOAddress.InitVars
            End If
        End If
        Me.tableview_ProspectOnlineProposal = CType(MyBase.Tables("view_ProspectOnlineProposal"),view_ProspectOnlineProposalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_ProspectOnlineProposal) Is Nothing) Then
                Me.tableview_ProspectOnlineProposal.InitVars
            End If
        End If
        Me.tabletblProposedTenancyDefaultItem = CType(MyBase.Tables("tblProposedTenancyDefaultItem"),tblProposedTenancyDefaultItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProposedTenancyDefaultItem) Is Nothing) Then
                Me.tabletblProposedTenancyDefaultItem.InitVars
            End If
        End If
        Me.tableview_ProposedTenancy = CType(MyBase.Tables("view_ProposedTenancy"),view_ProposedTenancyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_ProposedTenancy) Is Nothing) Then
                Me.tableview_ProposedTenancy.InitVars
            End If
        End If
        Me.tabletblProposedTenancyDeal = CType(MyBase.Tables("tblProposedTenancyDeal"),tblProposedTenancyDealDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProposedTenancyDeal) Is Nothing) Then
                Me.tabletblProposedTenancyDeal.InitVars
            End If
        End If
        Me.tabletblProposedTenancyBankDetail = CType(MyBase.Tables("tblProposedTenancyBankDetail"),tblProposedTenancyBankDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProposedTenancyBankDetail) Is Nothing) Then
                Me.tabletblProposedTenancyBankDetail.InitVars
            End If
        End If
        Me.relationFK_tblProposedTenancy_tblProposedTenancyCommercialReference = Me.Relations("FK_tblProposedTenancy_tblProposedTenancyCommercialReference")
        Me.relationtblProposedTenancy_tblProposedTenancyGuarantor = Me.Relations("tblProposedTenancy_tblProposedTenancyGuarantor")
        Me.relationFK_tblProposedTenancy_tblProposedTenancyInvoice = Me.Relations("FK_tblProposedTenancy_tblProposedTenancyInvoice")
        Me.relationtblProposedTenancyInvoice_tblProposedTenancyInvoiceItem = Me.Relations("tblProposedTenancyInvoice_tblProposedTenancyInvoiceItem")
        Me.relationFK_tblProposedTenancy_tblProposedTenancySuite = Me.Relations("FK_tblProposedTenancy_tblProposedTenancySuite")
        Me.relationFK_tblProposedTenancySuite_tblProposedTenancySuiteAllocation = Me.Relations("FK_tblProposedTenancySuite_tblProposedTenancySuiteAllocation")
        Me.relationFK_tblProposedTenancy_tblProposedTenancyHOAddress = Me.Relations("FK_tblProposedTenancy_tblProposedTenancyHOAddress")
        Me.relationFK_tblProposedTenancy_tblProposedTenancyDeal = Me.Relations("FK_tblProposedTenancy_tblProposedTenancyDeal")
        Me.relationFK_tblProposedTenancy_tblProposedTenancyBankDetail = Me.Relations("FK_tblProposedTenancy_tblProposedTenancyBankDetail")
    End Sub
    
End Class
