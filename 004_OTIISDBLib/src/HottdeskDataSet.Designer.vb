Partial Public Class HottdeskDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblBookingHolidayRule")) Is Nothing) Then
                MyBase.Tables.Add(New tblBookingHolidayRuleDataTable(ds.Tables("tblBookingHolidayRule")))
            End If
            If (Not (ds.Tables("tblBookingItemAvailable")) Is Nothing) Then
                MyBase.Tables.Add(New tblBookingItemAvailableDataTable(ds.Tables("tblBookingItemAvailable")))
            End If
            If (Not (ds.Tables("tblBookingItemMaster")) Is Nothing) Then
                MyBase.Tables.Add(New tblBookingItemMasterDataTable(ds.Tables("tblBookingItemMaster")))
            End If
            If (Not (ds.Tables("tblBookingWeeklyRule")) Is Nothing) Then
                MyBase.Tables.Add(New tblBookingWeeklyRuleDataTable(ds.Tables("tblBookingWeeklyRule")))
            End If
            If (Not (ds.Tables("tblCity")) Is Nothing) Then
                MyBase.Tables.Add(New tblCityDataTable(ds.Tables("tblCity")))
            End If
            If (Not (ds.Tables("tblHottdeskServiceOnPackage")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskServiceOnPackageDataTable(ds.Tables("tblHottdeskServiceOnPackage")))
            End If
            If (Not (ds.Tables("tblResourceType")) Is Nothing) Then
                MyBase.Tables.Add(New tblResourceTypeDataTable(ds.Tables("tblResourceType")))
            End If
            If (Not (ds.Tables("tblObretroTeam")) Is Nothing) Then
                MyBase.Tables.Add(New tblObretroTeamDataTable(ds.Tables("tblObretroTeam")))
            End If
            If (Not (ds.Tables("tblSite")) Is Nothing) Then
                MyBase.Tables.Add(New tblSiteDataTable(ds.Tables("tblSite")))
            End If
            If (Not (ds.Tables("tblTaskTimerGroup")) Is Nothing) Then
                MyBase.Tables.Add(New tblTaskTimerGroupDataTable(ds.Tables("tblTaskTimerGroup")))
            End If
            If (Not (ds.Tables("tblLanguage")) Is Nothing) Then
                MyBase.Tables.Add(New tblLanguageDataTable(ds.Tables("tblLanguage")))
            End If
            If (Not (ds.Tables("tblResource")) Is Nothing) Then
                MyBase.Tables.Add(New tblResourceDataTable(ds.Tables("tblResource")))
            End If
            If (Not (ds.Tables("tblHottdeskClientPackageActive")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskClientPackageActiveDataTable(ds.Tables("tblHottdeskClientPackageActive")))
            End If
            If (Not (ds.Tables("view_HottdeskPackage")) Is Nothing) Then
                MyBase.Tables.Add(New view_HottdeskPackageDataTable(ds.Tables("view_HottdeskPackage")))
            End If
            If (Not (ds.Tables("tblOfficePortal")) Is Nothing) Then
                MyBase.Tables.Add(New tblOfficePortalDataTable(ds.Tables("tblOfficePortal")))
            End If
            If (Not (ds.Tables("tblLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationDataTable(ds.Tables("tblLocation")))
            End If
            If (Not (ds.Tables("tblHottdeskPackage")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskPackageDataTable(ds.Tables("tblHottdeskPackage")))
            End If
            If (Not (ds.Tables("tblBookingActiveView")) Is Nothing) Then
                MyBase.Tables.Add(New tblBookingActiveViewDataTable(ds.Tables("tblBookingActiveView")))
            End If
            If (Not (ds.Tables("tblCountry")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryDataTable(ds.Tables("tblCountry")))
            End If
            If (Not (ds.Tables("tblHottdeskService")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskServiceDataTable(ds.Tables("tblHottdeskService")))
            End If
            If (Not (ds.Tables("tblObretroTeamMessage")) Is Nothing) Then
                MyBase.Tables.Add(New tblObretroTeamMessageDataTable(ds.Tables("tblObretroTeamMessage")))
            End If
            If (Not (ds.Tables("tblHottdeskServiceAvailability")) Is Nothing) Then
                MyBase.Tables.Add(New tblHottdeskServiceAvailabilityDataTable(ds.Tables("tblHottdeskServiceAvailability")))
            End If
            If (Not (ds.Tables("view_HottdeskService")) Is Nothing) Then
                MyBase.Tables.Add(New view_HottdeskServiceDataTable(ds.Tables("view_HottdeskService")))
            End If
            If (Not (ds.Tables("tblLocationPhoneInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationPhoneInfoDataTable(ds.Tables("tblLocationPhoneInfo")))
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
        Me.tabletblBookingHolidayRule = CType(MyBase.Tables("tblBookingHolidayRule"),tblBookingHolidayRuleDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBookingHolidayRule) Is Nothing) Then
                Me.tabletblBookingHolidayRule.InitVars
            End If
        End If
        Me.tabletblBookingItemAvailable = CType(MyBase.Tables("tblBookingItemAvailable"),tblBookingItemAvailableDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBookingItemAvailable) Is Nothing) Then
                Me.tabletblBookingItemAvailable.InitVars
            End If
        End If
        Me.tabletblBookingItemMaster = CType(MyBase.Tables("tblBookingItemMaster"),tblBookingItemMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBookingItemMaster) Is Nothing) Then
                Me.tabletblBookingItemMaster.InitVars
            End If
        End If
        Me.tabletblBookingWeeklyRule = CType(MyBase.Tables("tblBookingWeeklyRule"),tblBookingWeeklyRuleDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBookingWeeklyRule) Is Nothing) Then
                Me.tabletblBookingWeeklyRule.InitVars
            End If
        End If
        Me.tabletblCity = CType(MyBase.Tables("tblCity"),tblCityDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCity) Is Nothing) Then
                Me.tabletblCity.InitVars
            End If
        End If
        Me.tabletblHottdeskServiceOnPackage = CType(MyBase.Tables("tblHottdeskServiceOnPackage"),tblHottdeskServiceOnPackageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskServiceOnPackage) Is Nothing) Then
                Me.tabletblHottdeskServiceOnPackage.InitVars
            End If
        End If
        Me.tabletblResourceType = CType(MyBase.Tables("tblResourceType"),tblResourceTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblResourceType) Is Nothing) Then
                Me.tabletblResourceType.InitVars
            End If
        End If
        Me.tabletblObretroTeam = CType(MyBase.Tables("tblObretroTeam"),tblObretroTeamDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblObretroTeam) Is Nothing) Then
                Me.tabletblObretroTeam.InitVars
            End If
        End If
        Me.tabletblSite = CType(MyBase.Tables("tblSite"),tblSiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSite) Is Nothing) Then
                Me.tabletblSite.InitVars
            End If
        End If
        Me.tabletblTaskTimerGroup = CType(MyBase.Tables("tblTaskTimerGroup"),tblTaskTimerGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTaskTimerGroup) Is Nothing) Then
                Me.tabletblTaskTimerGroup.InitVars
            End If
        End If
        Me.tabletblLanguage = CType(MyBase.Tables("tblLanguage"),tblLanguageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLanguage) Is Nothing) Then
                Me.tabletblLanguage.InitVars
            End If
        End If
        Me.tabletblResource = CType(MyBase.Tables("tblResource"),tblResourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblResource) Is Nothing) Then
                Me.tabletblResource.InitVars
            End If
        End If
        Me.tabletblHottdeskClientPackageActive = CType(MyBase.Tables("tblHottdeskClientPackageActive"),tblHottdeskClientPackageActiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskClientPackageActive) Is Nothing) Then
                Me.tabletblHottdeskClientPackageActive.InitVars
            End If
        End If
        Me.tableview_HottdeskPackage = CType(MyBase.Tables("view_HottdeskPackage"),view_HottdeskPackageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_HottdeskPackage) Is Nothing) Then
                Me.tableview_HottdeskPackage.InitVars
            End If
        End If
        Me.tabletblOfficePortal = CType(MyBase.Tables("tblOfficePortal"),tblOfficePortalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOfficePortal) Is Nothing) Then
                Me.tabletblOfficePortal.InitVars
            End If
        End If
        Me.tabletblLocation = CType(MyBase.Tables("tblLocation"),tblLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocation) Is Nothing) Then
                Me.tabletblLocation.InitVars
            End If
        End If
        Me.tabletblHottdeskPackage = CType(MyBase.Tables("tblHottdeskPackage"),tblHottdeskPackageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskPackage) Is Nothing) Then
                Me.tabletblHottdeskPackage.InitVars
            End If
        End If
        Me.tabletblBookingActiveView = CType(MyBase.Tables("tblBookingActiveView"),tblBookingActiveViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBookingActiveView) Is Nothing) Then
                Me.tabletblBookingActiveView.InitVars
            End If
        End If
        Me.tabletblCountry = CType(MyBase.Tables("tblCountry"),tblCountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCountry) Is Nothing) Then
                Me.tabletblCountry.InitVars
            End If
        End If
        Me.tabletblHottdeskService = CType(MyBase.Tables("tblHottdeskService"),tblHottdeskServiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskService) Is Nothing) Then
                Me.tabletblHottdeskService.InitVars
            End If
        End If
        Me.tabletblObretroTeamMessage = CType(MyBase.Tables("tblObretroTeamMessage"),tblObretroTeamMessageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblObretroTeamMessage) Is Nothing) Then
                Me.tabletblObretroTeamMessage.InitVars
            End If
        End If
        Me.tabletblHottdeskServiceAvailability = CType(MyBase.Tables("tblHottdeskServiceAvailability"),tblHottdeskServiceAvailabilityDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHottdeskServiceAvailability) Is Nothing) Then
                Me.tabletblHottdeskServiceAvailability.InitVars
            End If
        End If
        Me.tableview_HottdeskService = CType(MyBase.Tables("view_HottdeskService"),view_HottdeskServiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_HottdeskService) Is Nothing) Then
                Me.tableview_HottdeskService.InitVars
            End If
        End If
        Me.tabletblLocationPhoneInfo = CType(MyBase.Tables("tblLocationPhoneInfo"),tblLocationPhoneInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationPhoneInfo) Is Nothing) Then
                Me.tabletblLocationPhoneInfo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HottdeskDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/HottdeskDataSet.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("en-AU")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblBookingHolidayRule = New tblBookingHolidayRuleDataTable()
        MyBase.Tables.Add(Me.tabletblBookingHolidayRule)
        Me.tabletblBookingItemAvailable = New tblBookingItemAvailableDataTable()
        MyBase.Tables.Add(Me.tabletblBookingItemAvailable)
        Me.tabletblBookingItemMaster = New tblBookingItemMasterDataTable()
        MyBase.Tables.Add(Me.tabletblBookingItemMaster)
        Me.tabletblBookingWeeklyRule = New tblBookingWeeklyRuleDataTable()
        MyBase.Tables.Add(Me.tabletblBookingWeeklyRule)
        Me.tabletblCity = New tblCityDataTable()
        MyBase.Tables.Add(Me.tabletblCity)
        Me.tabletblHottdeskServiceOnPackage = New tblHottdeskServiceOnPackageDataTable()
        MyBase.Tables.Add(Me.tabletblHottdeskServiceOnPackage)
        Me.tabletblResourceType = New tblResourceTypeDataTable()
        MyBase.Tables.Add(Me.tabletblResourceType)
        Me.tabletblObretroTeam = New tblObretroTeamDataTable()
        MyBase.Tables.Add(Me.tabletblObretroTeam)
        Me.tabletblSite = New tblSiteDataTable()
        MyBase.Tables.Add(Me.tabletblSite)
        Me.tabletblTaskTimerGroup = New tblTaskTimerGroupDataTable()
        MyBase.Tables.Add(Me.tabletblTaskTimerGroup)
        Me.tabletblLanguage = New tblLanguageDataTable()
        MyBase.Tables.Add(Me.tabletblLanguage)
        Me.tabletblResource = New tblResourceDataTable()
        MyBase.Tables.Add(Me.tabletblResource)
        Me.tabletblHottdeskClientPackageActive = New tblHottdeskClientPackageActiveDataTable()
        MyBase.Tables.Add(Me.tabletblHottdeskClientPackageActive)
        Me.tableview_HottdeskPackage = New view_HottdeskPackageDataTable()
        MyBase.Tables.Add(Me.tableview_HottdeskPackage)
        Me.tabletblOfficePortal = New tblOfficePortalDataTable()
        MyBase.Tables.Add(Me.tabletblOfficePortal)
        Me.tabletblLocation = New tblLocationDataTable()
        MyBase.Tables.Add(Me.tabletblLocation)
        Me.tabletblHottdeskPackage = New tblHottdeskPackageDataTable()
        MyBase.Tables.Add(Me.tabletblHottdeskPackage)
        Me.tabletblBookingActiveView = New tblBookingActiveViewDataTable()
        MyBase.Tables.Add(Me.tabletblBookingActiveView)
        Me.tabletblCountry = New tblCountryDataTable()
        MyBase.Tables.Add(Me.tabletblCountry)
        Me.tabletblHottdeskService = New tblHottdeskServiceDataTable()
        MyBase.Tables.Add(Me.tabletblHottdeskService)
        Me.tabletblObretroTeamMessage = New tblObretroTeamMessageDataTable()
        MyBase.Tables.Add(Me.tabletblObretroTeamMessage)
        Me.tabletblHottdeskServiceAvailability = New tblHottdeskServiceAvailabilityDataTable()
        MyBase.Tables.Add(Me.tabletblHottdeskServiceAvailability)
        Me.tableview_HottdeskService = New view_HottdeskServiceDataTable()
        MyBase.Tables.Add(Me.tableview_HottdeskService)
        Me.tabletblLocationPhoneInfo = New tblLocationPhoneInfoDataTable()
        MyBase.Tables.Add(Me.tabletblLocationPhoneInfo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblBookingHolidayRule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblBookingItemAvailable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblBookingItemMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblBookingWeeklyRule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblHottdeskServiceOnPackage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblResourceType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblObretroTeam() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblSite() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblTaskTimerGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblLanguage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblResource() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblHottdeskClientPackageActive() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeview_HottdeskPackage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblOfficePortal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblLocation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblHottdeskPackage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblBookingActiveView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCountry() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblHottdeskService() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblObretroTeamMessage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblHottdeskServiceAvailability() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeview_HottdeskService() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblLocationPhoneInfo() As Boolean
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
        Dim ds As HottdeskDataSet = New HottdeskDataSet()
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
    Partial Public Class tblBookingHolidayRuleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnCloseYear As Global.System.Data.DataColumn
        
        Private columnCloseMonth As Global.System.Data.DataColumn
        
        Private columnCloseDay As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnOpenHour As Global.System.Data.DataColumn
        
        Private columnOpenMinute As Global.System.Data.DataColumn
        
        Private columnCloseHour As Global.System.Data.DataColumn
        
        Private columnCloseMinute As Global.System.Data.DataColumn
        
        Private columnCloseAllDay As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBookingHolidayRule"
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
        Public ReadOnly Property SiteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CloseYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CloseMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CloseDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseDay
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblBookingHolidayRuleRowChanging As tblBookingHolidayRuleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblBookingHolidayRuleRowChanged As tblBookingHolidayRuleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblBookingHolidayRuleRowDeleting As tblBookingHolidayRuleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblBookingHolidayRuleRowDeleted As tblBookingHolidayRuleRowChangeEventHandler
        
    End Class
    
End Class
