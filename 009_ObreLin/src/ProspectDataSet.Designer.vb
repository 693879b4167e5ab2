'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ProspectDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ProspectDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableview_Prospect As view_ProspectDataTable
    
    Private tabletblProspectFollowUpItem As tblProspectFollowUpItemDataTable
    
    Private tabletblProspectClient As tblProspectClientDataTable
    
    Private tabletblProspectAssignment As tblProspectAssignmentDataTable
    
    Private tabletblProspectBookTour As tblProspectBookTourDataTable
    
    Private tabletblEnquiryToProspect As tblEnquiryToProspectDataTable
    
    Private tabletblProspectPaymentDetails As tblProspectPaymentDetailsDataTable
    
    Private tabletblOnlinePurchase As tblOnlinePurchaseDataTable
    
    Private tabletblPurchaseLineItem As tblPurchaseLineItemDataTable
    
    Private tabletblPurchaseDiscount As tblPurchaseDiscountDataTable
    
    Private tabletblProspectClientEnquirySource As tblProspectClientEnquirySourceDataTable
    
    Private tabletblProspectLease As tblProspectLeaseDataTable
    
    Private relationFK_tblProspectClient_tblProspectFollowUpItem As Global.System.Data.DataRelation
    
    Private relationtblProspectClient_tblProspectAssignment As Global.System.Data.DataRelation
    
    Private relationFK_tblProspectClient_tblProspectBookTour As Global.System.Data.DataRelation
    
    Private relationFK_tblProspectClient_tblEnquryToProspect As Global.System.Data.DataRelation
    
    Private relationFK_tblProspectClient_tblProspectPaymentDetails As Global.System.Data.DataRelation
    
    Private relationFK_tblProspectClient_tblOnlinePurchase As Global.System.Data.DataRelation
    
    Private relationFK_tblOnlinePurchase_tblPurchaseLineItem As Global.System.Data.DataRelation
    
    Private relationFK_tblOnlinePurchase_tblPurchaseDiscount As Global.System.Data.DataRelation
    
    Private relationFK_tblProspectClient_tblProspectClientEnquirySource As Global.System.Data.DataRelation
    
    Private relationFK_tblProspectClient_tblProspectLease As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("view_Prospect")) Is Nothing) Then
                MyBase.Tables.Add(New view_ProspectDataTable(ds.Tables("view_Prospect")))
            End If
            If (Not (ds.Tables("tblProspectFollowUpItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblProspectFollowUpItemDataTable(ds.Tables("tblProspectFollowUpItem")))
            End If
            If (Not (ds.Tables("tblProspectClient")) Is Nothing) Then
                MyBase.Tables.Add(New tblProspectClientDataTable(ds.Tables("tblProspectClient")))
            End If
            If (Not (ds.Tables("tblProspectAssignment")) Is Nothing) Then
                MyBase.Tables.Add(New tblProspectAssignmentDataTable(ds.Tables("tblProspectAssignment")))
            End If
            If (Not (ds.Tables("tblProspectBookTour")) Is Nothing) Then
                MyBase.Tables.Add(New tblProspectBookTourDataTable(ds.Tables("tblProspectBookTour")))
            End If
            If (Not (ds.Tables("tblEnquiryToProspect")) Is Nothing) Then
                MyBase.Tables.Add(New tblEnquiryToProspectDataTable(ds.Tables("tblEnquiryToProspect")))
            End If
            If (Not (ds.Tables("tblProspectPaymentDetails")) Is Nothing) Then
                MyBase.Tables.Add(New tblProspectPaymentDetailsDataTable(ds.Tables("tblProspectPaymentDetails")))
            End If
            If (Not (ds.Tables("tblOnlinePurchase")) Is Nothing) Then
                MyBase.Tables.Add(New tblOnlinePurchaseDataTable(ds.Tables("tblOnlinePurchase")))
            End If
            If (Not (ds.Tables("tblPurchaseLineItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblPurchaseLineItemDataTable(ds.Tables("tblPurchaseLineItem")))
            End If
            If (Not (ds.Tables("tblPurchaseDiscount")) Is Nothing) Then
                MyBase.Tables.Add(New tblPurchaseDiscountDataTable(ds.Tables("tblPurchaseDiscount")))
            End If
            If (Not (ds.Tables("tblProspectClientEnquirySource")) Is Nothing) Then
                MyBase.Tables.Add(New tblProspectClientEnquirySourceDataTable(ds.Tables("tblProspectClientEnquirySource")))
            End If
            If (Not (ds.Tables("tblProspectLease")) Is Nothing) Then
                MyBase.Tables.Add(New tblProspectLeaseDataTable(ds.Tables("tblProspectLease")))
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
    Public ReadOnly Property view_Prospect() As view_ProspectDataTable
        Get
            Return Me.tableview_Prospect
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProspectFollowUpItem() As tblProspectFollowUpItemDataTable
        Get
            Return Me.tabletblProspectFollowUpItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProspectClient() As tblProspectClientDataTable
        Get
            Return Me.tabletblProspectClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProspectAssignment() As tblProspectAssignmentDataTable
        Get
            Return Me.tabletblProspectAssignment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProspectBookTour() As tblProspectBookTourDataTable
        Get
            Return Me.tabletblProspectBookTour
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblEnquiryToProspect() As tblEnquiryToProspectDataTable
        Get
            Return Me.tabletblEnquiryToProspect
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProspectPaymentDetails() As tblProspectPaymentDetailsDataTable
        Get
            Return Me.tabletblProspectPaymentDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblOnlinePurchase() As tblOnlinePurchaseDataTable
        Get
            Return Me.tabletblOnlinePurchase
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPurchaseLineItem() As tblPurchaseLineItemDataTable
        Get
            Return Me.tabletblPurchaseLineItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPurchaseDiscount() As tblPurchaseDiscountDataTable
        Get
            Return Me.tabletblPurchaseDiscount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProspectClientEnquirySource() As tblProspectClientEnquirySourceDataTable
        Get
            Return Me.tabletblProspectClientEnquirySource
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProspectLease() As tblProspectLeaseDataTable
        Get
            Return Me.tabletblProspectLease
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
        Dim cln As ProspectDataSet = CType(MyBase.Clone,ProspectDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("view_Prospect")) Is Nothing) Then
                MyBase.Tables.Add(New view_ProspectDataTable(ds.Tables("view_Prospect")))
            End If
            If (Not (ds.Tables("tblProspectFollowUpItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblProspectFollowUpItemDataTable(ds.Tables("tblProspectFollowUpItem")))
            End If
            If (Not (ds.Tables("tblProspectClient")) Is Nothing) Then
                MyBase.Tables.Add(New tblProspectClientDataTable(ds.Tables("tblProspectClient")))
            End If
            If (Not (ds.Tables("tblProspectAssignment")) Is Nothing) Then
                MyBase.Tables.Add(New tblProspectAssignmentDataTable(ds.Tables("tblProspectAssignment")))
            End If
            If (Not (ds.Tables("tblProspectBookTour")) Is Nothing) Then
                MyBase.Tables.Add(New tblProspectBookTourDataTable(ds.Tables("tblProspectBookTour")))
            End If
            If (Not (ds.Tables("tblEnquiryToProspect")) Is Nothing) Then
                MyBase.Tables.Add(New tblEnquiryToProspectDataTable(ds.Tables("tblEnquiryToProspect")))
            End If
            If (Not (ds.Tables("tblProspectPaymentDetails")) Is Nothing) Then
                MyBase.Tables.Add(New tblProspectPaymentDetailsDataTable(ds.Tables("tblProspectPaymentDetails")))
            End If
            If (Not (ds.Tables("tblOnlinePurchase")) Is Nothing) Then
                MyBase.Tables.Add(New tblOnlinePurchaseDataTable(ds.Tables("tblOnlinePurchase")))
            End If
            If (Not (ds.Tables("tblPurchaseLineItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblPurchaseLineItemDataTable(ds.Tables("tblPurchaseLineItem")))
            End If
            If (Not (ds.Tables("tblPurchaseDiscount")) Is Nothing) Then
                MyBase.Tables.Add(New tblPurchaseDiscountDataTable(ds.Tables("tblPurchaseDiscount")))
            End If
            If (Not (ds.Tables("tblProspectClientEnquirySource")) Is Nothing) Then
                MyBase.Tables.Add(New tblProspectClientEnquirySourceDataTable(ds.Tables("tblProspectClientEnquirySource")))
            End If
            If (Not (ds.Tables("tblProspectLease")) Is Nothing) Then
                MyBase.Tables.Add(New tblProspectLeaseDataTable(ds.Tables("tblProspectLease")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableview_Prospect = CType(MyBase.Tables("view_Prospect"),view_ProspectDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_Prospect) Is Nothing) Then
                Me.tableview_Prospect.InitVars
            End If
        End If
        Me.tabletblProspectFollowUpItem = CType(MyBase.Tables("tblProspectFollowUpItem"),tblProspectFollowUpItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProspectFollowUpItem) Is Nothing) Then
                Me.tabletblProspectFollowUpItem.InitVars
            End If
        End If
        Me.tabletblProspectClient = CType(MyBase.Tables("tblProspectClient"),tblProspectClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProspectClient) Is Nothing) Then
                Me.tabletblProspectClient.InitVars
            End If
        End If
        Me.tabletblProspectAssignment = CType(MyBase.Tables("tblProspectAssignment"),tblProspectAssignmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProspectAssignment) Is Nothing) Then
                Me.tabletblProspectAssignment.InitVars
            End If
        End If
        Me.tabletblProspectBookTour = CType(MyBase.Tables("tblProspectBookTour"),tblProspectBookTourDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProspectBookTour) Is Nothing) Then
                Me.tabletblProspectBookTour.InitVars
            End If
        End If
        Me.tabletblEnquiryToProspect = CType(MyBase.Tables("tblEnquiryToProspect"),tblEnquiryToProspectDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEnquiryToProspect) Is Nothing) Then
                Me.tabletblEnquiryToProspect.InitVars
            End If
        End If
        Me.tabletblProspectPaymentDetails = CType(MyBase.Tables("tblProspectPaymentDetails"),tblProspectPaymentDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProspectPaymentDetails) Is Nothing) Then
                Me.tabletblProspectPaymentDetails.InitVars
            End If
        End If
        Me.tabletblOnlinePurchase = CType(MyBase.Tables("tblOnlinePurchase"),tblOnlinePurchaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOnlinePurchase) Is Nothing) Then
                Me.tabletblOnlinePurchase.InitVars
            End If
        End If
        Me.tabletblPurchaseLineItem = CType(MyBase.Tables("tblPurchaseLineItem"),tblPurchaseLineItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPurchaseLineItem) Is Nothing) Then
                Me.tabletblPurchaseLineItem.InitVars
            End If
        End If
        Me.tabletblPurchaseDiscount = CType(MyBase.Tables("tblPurchaseDiscount"),tblPurchaseDiscountDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPurchaseDiscount) Is Nothing) Then
                Me.tabletblPurchaseDiscount.InitVars
            End If
        End If
        Me.tabletblProspectClientEnquirySource = CType(MyBase.Tables("tblProspectClientEnquirySource"),tblProspectClientEnquirySourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProspectClientEnquirySource) Is Nothing) Then
                Me.tabletblProspectClientEnquirySource.InitVars
            End If
        End If
        Me.tabletblProspectLease = CType(MyBase.Tables("tblProspectLease"),tblProspectLeaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProspectLease) Is Nothing) Then
                Me.tabletblProspectLease.InitVars
            End If
        End If
        Me.relationFK_tblProspectClient_tblProspectFollowUpItem = Me.Relations("FK_tblProspectClient_tblProspectFollowUpItem")
        Me.relationtblProspectClient_tblProspectAssignment = Me.Relations("tblProspectClient_tblProspectAssignment")
        Me.relationFK_tblProspectClient_tblProspectBookTour = Me.Relations("FK_tblProspectClient_tblProspectBookTour")
        Me.relationFK_tblProspectClient_tblEnquryToProspect = Me.Relations("FK_tblProspectClient_tblEnquryToProspect")
        Me.relationFK_tblProspectClient_tblProspectPaymentDetails = Me.Relations("FK_tblProspectClient_tblProspectPaymentDetails")
        Me.relationFK_tblProspectClient_tblOnlinePurchase = Me.Relations("FK_tblProspectClient_tblOnlinePurchase")
        Me.relationFK_tblOnlinePurchase_tblPurchaseLineItem = Me.Relations("FK_tblOnlinePurchase_tblPurchaseLineItem")
        Me.relationFK_tblOnlinePurchase_tblPurchaseDiscount = Me.Relations("FK_tblOnlinePurchase_tblPurchaseDiscount")
        Me.relationFK_tblProspectClient_tblProspectClientEnquirySource = Me.Relations("FK_tblProspectClient_tblProspectClientEnquirySource")
        Me.relationFK_tblProspectClient_tblProspectLease = Me.Relations("FK_tblProspectClient_tblProspectLease")
    End Sub
    
End Class
