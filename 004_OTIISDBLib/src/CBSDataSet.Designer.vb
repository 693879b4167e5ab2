Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblAccountPeriod")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccountPeriodDataTable(ds.Tables("tblAccountPeriod")))
            End If
            If (Not (ds.Tables("tblActivityGroup")) Is Nothing) Then
                MyBase.Tables.Add(New tblActivityGroupDataTable(ds.Tables("tblActivityGroup")))
            End If
            If (Not (ds.Tables("tblCallBillingTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New tblCallBillingTransactionDataTable(ds.Tables("tblCallBillingTransaction")))
            End If
            If (Not (ds.Tables("tblCBSBillCode")) Is Nothing) Then
                MyBase.Tables.Add(New tblCBSBillCodeDataTable(ds.Tables("tblCBSBillCode")))
            End If
            If (Not (ds.Tables("tblCBSClient")) Is Nothing) Then
                MyBase.Tables.Add(New tblCBSClientDataTable(ds.Tables("tblCBSClient")))
            End If
            If (Not (ds.Tables("tblCBSTeamAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblCBSTeamAllocationDataTable(ds.Tables("tblCBSTeamAllocation")))
            End If
            If (Not (ds.Tables("tblCBSTeamMaster")) Is Nothing) Then
                MyBase.Tables.Add(New tblCBSTeamMasterDataTable(ds.Tables("tblCBSTeamMaster")))
            End If
            If (Not (ds.Tables("tblCBSVariationData")) Is Nothing) Then
                MyBase.Tables.Add(New tblCBSVariationDataDataTable(ds.Tables("tblCBSVariationData")))
            End If
            If (Not (ds.Tables("tblCity")) Is Nothing) Then
                MyBase.Tables.Add(New tblCityDataTable(ds.Tables("tblCity")))
            End If
            If (Not (ds.Tables("tblClient")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientDataTable(ds.Tables("tblClient")))
            End If
            If (Not (ds.Tables("tblClientDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientDepartmentDataTable(ds.Tables("tblClientDepartment")))
            End If
            If (Not (ds.Tables("tblCompany")) Is Nothing) Then
                MyBase.Tables.Add(New tblCompanyDataTable(ds.Tables("tblCompany")))
            End If
            If (Not (ds.Tables("tblContact")) Is Nothing) Then
                MyBase.Tables.Add(New tblContactDataTable(ds.Tables("tblContact")))
            End If
            If (Not (ds.Tables("tblCountry")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryDataTable(ds.Tables("tblCountry")))
            End If
            If (Not (ds.Tables("tblDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New tblDepartmentDataTable(ds.Tables("tblDepartment")))
            End If
            If (Not (ds.Tables("tblExtension")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionDataTable(ds.Tables("tblExtension")))
            End If
            If (Not (ds.Tables("tblExtensionAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionAllocationDataTable(ds.Tables("tblExtensionAllocation")))
            End If
            If (Not (ds.Tables("tblExtensionDivert")) Is Nothing) Then
                MyBase.Tables.Add(New tblExtensionDivertDataTable(ds.Tables("tblExtensionDivert")))
            End If
            If (Not (ds.Tables("tblItemMaster")) Is Nothing) Then
                MyBase.Tables.Add(New tblItemMasterDataTable(ds.Tables("tblItemMaster")))
            End If
            If (Not (ds.Tables("tblLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationDataTable(ds.Tables("tblLocation")))
            End If
            If (Not (ds.Tables("tblSite")) Is Nothing) Then
                MyBase.Tables.Add(New tblSiteDataTable(ds.Tables("tblSite")))
            End If
            If (Not (ds.Tables("tblTax")) Is Nothing) Then
                MyBase.Tables.Add(New tblTaxDataTable(ds.Tables("tblTax")))
            End If
            If (Not (ds.Tables("tblTaxRate")) Is Nothing) Then
                MyBase.Tables.Add(New tblTaxRateDataTable(ds.Tables("tblTaxRate")))
            End If
            If (Not (ds.Tables("tblInvoiceGroup")) Is Nothing) Then
                MyBase.Tables.Add(New tblInvoiceGroupDataTable(ds.Tables("tblInvoiceGroup")))
            End If
            If (Not (ds.Tables("tblCreditNote")) Is Nothing) Then
                MyBase.Tables.Add(New tblCreditNoteDataTable(ds.Tables("tblCreditNote")))
            End If
            If (Not (ds.Tables("tblCreditNoteAllocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblCreditNoteAllocationDataTable(ds.Tables("tblCreditNoteAllocation")))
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
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblAccountPeriod = CType(MyBase.Tables("tblAccountPeriod"),tblAccountPeriodDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAccountPeriod) Is Nothing) Then
                Me.tabletblAccountPeriod.InitVars
            End If
        End If
        Me.tabletblActivityGroup = CType(MyBase.Tables("tblActivityGroup"),tblActivityGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblActivityGroup) Is Nothing) Then
                Me.tabletblActivityGroup.InitVars
            End If
        End If
        Me.tabletblCallBillingTransaction = CType(MyBase.Tables("tblCallBillingTransaction"),tblCallBillingTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCallBillingTransaction) Is Nothing) Then
                Me.tabletblCallBillingTransaction.InitVars
            End If
        End If
        Me.tabletblCBSBillCode = CType(MyBase.Tables("tblCBSBillCode"),tblCBSBillCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCBSBillCode) Is Nothing) Then
                Me.tabletblCBSBillCode.InitVars
            End If
        End If
        Me.tabletblCBSClient = CType(MyBase.Tables("tblCBSClient"),tblCBSClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCBSClient) Is Nothing) Then
                Me.tabletblCBSClient.InitVars
            End If
        End If
        Me.tabletblCBSTeamAllocation = CType(MyBase.Tables("tblCBSTeamAllocation"),tblCBSTeamAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCBSTeamAllocation) Is Nothing) Then
                Me.tabletblCBSTeamAllocation.InitVars
            End If
        End If
        Me.tabletblCBSTeamMaster = CType(MyBase.Tables("tblCBSTeamMaster"),tblCBSTeamMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCBSTeamMaster) Is Nothing) Then
                Me.tabletblCBSTeamMaster.InitVars
            End If
        End If
        Me.tabletblCBSVariationData = CType(MyBase.Tables("tblCBSVariationData"),tblCBSVariationDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCBSVariationData) Is Nothing) Then
                Me.tabletblCBSVariationData.InitVars
            End If
        End If
        Me.tabletblCity = CType(MyBase.Tables("tblCity"),tblCityDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCity) Is Nothing) Then
                Me.tabletblCity.InitVars
            End If
        End If
        Me.tabletblClient = CType(MyBase.Tables("tblClient"),tblClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClient) Is Nothing) Then
                Me.tabletblClient.InitVars
            End If
        End If
        Me.tabletblClientDepartment = CType(MyBase.Tables("tblClientDepartment"),tblClientDepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClientDepartment) Is Nothing) Then
                Me.tabletblClientDepartment.InitVars
            End If
        End If
        Me.tabletblCompany = CType(MyBase.Tables("tblCompany"),tblCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCompany) Is Nothing) Then
                Me.tabletblCompany.InitVars
            End If
        End If
        Me.tabletblContact = CType(MyBase.Tables("tblContact"),tblContactDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblContact) Is Nothing) Then
                Me.tabletblContact.InitVars
            End If
        End If
        Me.tabletblCountry = CType(MyBase.Tables("tblCountry"),tblCountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCountry) Is Nothing) Then
                Me.tabletblCountry.InitVars
            End If
        End If
        Me.tabletblDepartment = CType(MyBase.Tables("tblDepartment"),tblDepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDepartment) Is Nothing) Then
                Me.tabletblDepartment.InitVars
            End If
        End If
        Me.tabletblExtension = CType(MyBase.Tables("tblExtension"),tblExtensionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtension) Is Nothing) Then
                Me.tabletblExtension.InitVars
            End If
        End If
        Me.tabletblExtensionAllocation = CType(MyBase.Tables("tblExtensionAllocation"),tblExtensionAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionAllocation) Is Nothing) Then
                Me.tabletblExtensionAllocation.InitVars
            End If
        End If
        Me.tabletblExtensionDivert = CType(MyBase.Tables("tblExtensionDivert"),tblExtensionDivertDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblExtensionDivert) Is Nothing) Then
                Me.tabletblExtensionDivert.InitVars
            End If
        End If
        Me.tabletblItemMaster = CType(MyBase.Tables("tblItemMaster"),tblItemMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblItemMaster) Is Nothing) Then
                Me.tabletblItemMaster.InitVars
            End If
        End If
        Me.tabletblLocation = CType(MyBase.Tables("tblLocation"),tblLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocation) Is Nothing) Then
                Me.tabletblLocation.InitVars
            End If
        End If
        Me.tabletblSite = CType(MyBase.Tables("tblSite"),tblSiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSite) Is Nothing) Then
                Me.tabletblSite.InitVars
            End If
        End If
        Me.tabletblTax = CType(MyBase.Tables("tblTax"),tblTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTax) Is Nothing) Then
                Me.tabletblTax.InitVars
            End If
        End If
        Me.tabletblTaxRate = CType(MyBase.Tables("tblTaxRate"),tblTaxRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTaxRate) Is Nothing) Then
                Me.tabletblTaxRate.InitVars
            End If
        End If
        Me.tabletblInvoiceGroup = CType(MyBase.Tables("tblInvoiceGroup"),tblInvoiceGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblInvoiceGroup) Is Nothing) Then
                Me.tabletblInvoiceGroup.InitVars
            End If
        End If
        Me.tabletblCreditNote = CType(MyBase.Tables("tblCreditNote"),tblCreditNoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCreditNote) Is Nothing) Then
                Me.tabletblCreditNote.InitVars
            End If
        End If
        Me.tabletblCreditNoteAllocation = CType(MyBase.Tables("tblCreditNoteAllocation"),tblCreditNoteAllocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCreditNoteAllocation) Is Nothing) Then
                Me.tabletblCreditNoteAllocation.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CBSDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CBSDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblAccountPeriod = New tblAccountPeriodDataTable()
        MyBase.Tables.Add(Me.tabletblAccountPeriod)
        Me.tabletblActivityGroup = New tblActivityGroupDataTable()
        MyBase.Tables.Add(Me.tabletblActivityGroup)
        Me.tabletblCallBillingTransaction = New tblCallBillingTransactionDataTable()
        MyBase.Tables.Add(Me.tabletblCallBillingTransaction)
        Me.tabletblCBSBillCode = New tblCBSBillCodeDataTable()
        MyBase.Tables.Add(Me.tabletblCBSBillCode)
        Me.tabletblCBSClient = New tblCBSClientDataTable()
        MyBase.Tables.Add(Me.tabletblCBSClient)
        Me.tabletblCBSTeamAllocation = New tblCBSTeamAllocationDataTable()
        MyBase.Tables.Add(Me.tabletblCBSTeamAllocation)
        Me.tabletblCBSTeamMaster = New tblCBSTeamMasterDataTable()
        MyBase.Tables.Add(Me.tabletblCBSTeamMaster)
        Me.tabletblCBSVariationData = New tblCBSVariationDataDataTable()
        MyBase.Tables.Add(Me.tabletblCBSVariationData)
        Me.tabletblCity = New tblCityDataTable()
        MyBase.Tables.Add(Me.tabletblCity)
        Me.tabletblClient = New tblClientDataTable()
        MyBase.Tables.Add(Me.tabletblClient)
        Me.tabletblClientDepartment = New tblClientDepartmentDataTable()
        MyBase.Tables.Add(Me.tabletblClientDepartment)
        Me.tabletblCompany = New tblCompanyDataTable()
        MyBase.Tables.Add(Me.tabletblCompany)
        Me.tabletblContact = New tblContactDataTable()
        MyBase.Tables.Add(Me.tabletblContact)
        Me.tabletblCountry = New tblCountryDataTable()
        MyBase.Tables.Add(Me.tabletblCountry)
        Me.tabletblDepartment = New tblDepartmentDataTable()
        MyBase.Tables.Add(Me.tabletblDepartment)
        Me.tabletblExtension = New tblExtensionDataTable()
        MyBase.Tables.Add(Me.tabletblExtension)
        Me.tabletblExtensionAllocation = New tblExtensionAllocationDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionAllocation)
        Me.tabletblExtensionDivert = New tblExtensionDivertDataTable()
        MyBase.Tables.Add(Me.tabletblExtensionDivert)
        Me.tabletblItemMaster = New tblItemMasterDataTable()
        MyBase.Tables.Add(Me.tabletblItemMaster)
        Me.tabletblLocation = New tblLocationDataTable()
        MyBase.Tables.Add(Me.tabletblLocation)
        Me.tabletblSite = New tblSiteDataTable()
        MyBase.Tables.Add(Me.tabletblSite)
        Me.tabletblTax = New tblTaxDataTable()
        MyBase.Tables.Add(Me.tabletblTax)
        Me.tabletblTaxRate = New tblTaxRateDataTable()
        MyBase.Tables.Add(Me.tabletblTaxRate)
        Me.tabletblInvoiceGroup = New tblInvoiceGroupDataTable()
        MyBase.Tables.Add(Me.tabletblInvoiceGroup)
        Me.tabletblCreditNote = New tblCreditNoteDataTable()
        MyBase.Tables.Add(Me.tabletblCreditNote)
        Me.tabletblCreditNoteAllocation = New tblCreditNoteAllocationDataTable()
        MyBase.Tables.Add(Me.tabletblCreditNoteAllocation)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblAccountPeriod() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblActivityGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCallBillingTransaction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCBSBillCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCBSClient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCBSTeamAllocation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCBSTeamMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCBSVariationData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblClient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblClientDepartment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblContact() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCountry() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblDepartment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblExtension() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblExtensionAllocation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblExtensionDivert() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblItemMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblLocation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblSite() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblTax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblTaxRate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblInvoiceGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCreditNote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCreditNoteAllocation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CBSDataSet = New CBSDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblAccountPeriodDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPeriodCode As Global.System.Data.DataColumn
        
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnEndDate As Global.System.Data.DataColumn
        
        Private columnTransStartDate As Global.System.Data.DataColumn
        
        Private columnTransCloseDate As Global.System.Data.DataColumn
        
        Private columnRecStartDate As Global.System.Data.DataColumn
        
        Private columnRecEndDate As Global.System.Data.DataColumn
        
        Private columnPeriodStatus As Global.System.Data.DataColumn
        
        Private columnTaxCalculateDay As Global.System.Data.DataColumn
        
        Private columnProcessed As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblAccountPeriod"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PeriodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDate
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAccountPeriodRowChanging As tblAccountPeriodRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAccountPeriodRowChanged As tblAccountPeriodRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAccountPeriodRowDeleting As tblAccountPeriodRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAccountPeriodRowDeleted As tblAccountPeriodRowChangeEventHandler
        
    End Class
    
End Class
