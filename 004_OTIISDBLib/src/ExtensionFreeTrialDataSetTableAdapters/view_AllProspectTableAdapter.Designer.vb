Option Strict Off
Option Explicit On

Namespace ExtensionFreeTrialDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class view_AllProspectTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "view_AllProspect"
            tableMapping.ColumnMappings.Add("ProspectID", "ProspectID")
            tableMapping.ColumnMappings.Add("AltCompanyName", "AltCompanyName")
            tableMapping.ColumnMappings.Add("Salutation", "Salutation")
            tableMapping.ColumnMappings.Add("AltFirstName", "AltFirstName")
            tableMapping.ColumnMappings.Add("AltLastName", "AltLastName")
            tableMapping.ColumnMappings.Add("Username", "Username")
            tableMapping.ColumnMappings.Add("SiteID", "SiteID")
            tableMapping.ColumnMappings.Add("LanguageID", "LanguageID")
            tableMapping.ColumnMappings.Add("SiteName", "SiteName")
            tableMapping.ColumnMappings.Add("CityCode", "CityCode")
            tableMapping.ColumnMappings.Add("Notes", "Notes")
            tableMapping.ColumnMappings.Add("DateCreated", "DateCreated")
            tableMapping.ColumnMappings.Add("ClientID", "ClientID")
            tableMapping.ColumnMappings.Add("Address", "Address")
            tableMapping.ColumnMappings.Add("City", "City")
            tableMapping.ColumnMappings.Add("Country", "Country")
            tableMapping.ColumnMappings.Add("PostCode", "PostCode")
            tableMapping.ColumnMappings.Add("Mobile", "Mobile")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("AssignTo", "AssignTo")
            tableMapping.ColumnMappings.Add("ClientTypeID", "ClientTypeID")
            tableMapping.ColumnMappings.Add("ClientTypeDesc", "ClientTypeDesc")
            tableMapping.ColumnMappings.Add("Comments", "Comments")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("StatusDesc", "StatusDesc")
            tableMapping.ColumnMappings.Add("ExtensionNo", "ExtensionNo")
            tableMapping.ColumnMappings.Add("ExtSiteID", "ExtSiteID")
            tableMapping.ColumnMappings.Add("DateExpired", "DateExpired")
            tableMapping.ColumnMappings.Add("FreeTrialStatus", "FreeTrialStatus")
            tableMapping.ColumnMappings.Add("FreeTrialStatusDesc", "FreeTrialStatusDesc")
            tableMapping.ColumnMappings.Add("EnquirySourceID", "EnquirySourceID")
            tableMapping.ColumnMappings.Add("EnquirySourceDetailID", "EnquirySourceDetailID")
            tableMapping.ColumnMappings.Add("EnquirySourceNote", "EnquirySourceNote")
            tableMapping.ColumnMappings.Add("ExtSiteName", "ExtSiteName")
            tableMapping.ColumnMappings.Add("StartingDateID", "StartingDateID")
            tableMapping.ColumnMappings.Add("StartingDate", "StartingDate")
            tableMapping.ColumnMappings.Add("LeaseTerm", "LeaseTerm")
            tableMapping.ColumnMappings.Add("NoOfPeople", "NoOfPeople")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ProspectID, AltCompanyName, Salutation, AltFirstName, AltLastName,"& _ 
                " Username, SiteID, LanguageID, SiteName, CityCode, Notes, DateCreated, ClientID, "& _ 
                "Address, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         City, Country,"& _ 
                " PostCode, Mobile, Email, AssignTo, ClientTypeID, ClientTypeDesc, Comments, Statu"& _ 
                "s, StatusDesc, ExtensionNo, ExtSiteID, ExtSiteName, DateExpired, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                "    FreeTrialStatus, FreeTrialStatusDesc, EnquirySourceID, EnquirySourceDetailID, En"& _ 
                "quirySourceNote, NoOfPeople, StartingDateID, StartingDate, LeaseTerm"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      "& _ 
                "      view_AllProspect"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = New Global.System.Data.SqlClient.SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
            Me._commandCollection(1).CommandText = "SELECT Address, AltCompanyName, AltFirstName, AltLastName, AssignTo, City, CityCod"& _ 
                "e, ClientID, ClientTypeDesc, ClientTypeID, Comments, Country, DateCreated, DateEx"& _ 
                "pired, Email, EnquirySourceDetailID, EnquirySourceID, EnquirySourceNote, ExtSiteI"& _ 
                "D, ExtSiteName, ExtensionNo, FreeTrialStatus, FreeTrialStatusDesc, LanguageID, Le"& _ 
                "aseTerm, Mobile, NoOfPeople, Notes, PostCode, ProspectID, Salutation, SiteID, Sit"& _ 
                "eName, StartingDate, StartingDateID, Status, StatusDesc, Username FROM view_AllPr"& _ 
                "ospect WHERE (AssignTo = @AssignTo) AND (DateCreated > @DateFrom) AND (DateCreate"& _ 
                "d <= @DateTo) AND (AltCompanyName LIKE '%' + @Criteria + '%') OR (AssignTo = @Ass"& _ 
                "ignTo) AND (DateCreated > @DateFrom) AND (DateCreated <= @DateTo) AND (AltFirstNa"& _ 
                "me LIKE '%' + @Criteria + '%') OR (AssignTo = @AssignTo) AND (DateCreated > @Date"& _ 
                "From) AND (DateCreated <= @DateTo) AND (AltLastName LIKE '%' + @Criteria + '%') O"& _ 
                "R (AssignTo = @AssignTo) AND (DateCreated > @DateFrom) AND (DateCreated <= @DateT"& _ 
                "o) AND (Username LIKE '%' + @Criteria + '%')"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AssignTo", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "AssignTo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateFrom", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateCreated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateTo", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateCreated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Criteria", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "AltCompanyName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = New Global.System.Data.SqlClient.SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
            Me._commandCollection(2).CommandText = "SELECT Address, AltCompanyName, AltFirstName, AltLastName, AssignTo, City, CityCod"& _ 
                "e, ClientID, ClientTypeDesc, ClientTypeID, Comments, Country, DateCreated, DateEx"& _ 
                "pired, Email, EnquirySourceDetailID, EnquirySourceID, EnquirySourceNote, ExtSiteI"& _ 
                "D, ExtSiteName, ExtensionNo, FreeTrialStatus, FreeTrialStatusDesc, LanguageID, Le"& _ 
                "aseTerm, Mobile, NoOfPeople, Notes, PostCode, ProspectID, Salutation, SiteID, Sit"& _ 
                "eName, StartingDate, StartingDateID, Status, StatusDesc, Username FROM view_AllPr"& _ 
                "ospect WHERE (DateCreated > @DateFrom) AND (DateCreated <= @DateTo) AND (CityCode"& _ 
                " = @CityCode) AND (AltCompanyName LIKE '%' + @Criteria + '%') OR (DateCreated > @"& _ 
                "DateFrom) AND (DateCreated <= @DateTo) AND (CityCode = @CityCode) AND (AltFirstNa"& _ 
                "me LIKE '%' + @Criteria + '%') OR (DateCreated > @DateFrom) AND (DateCreated <= @"& _ 
                "DateTo) AND (CityCode = @CityCode) AND (AltLastName LIKE '%' + @Criteria + '%') O"& _ 
                "R (DateCreated > @DateFrom) AND (DateCreated <= @DateTo) AND (CityCode = @CityCod"& _ 
                "e) AND (Username LIKE '%' + @Criteria + '%')"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateFrom", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateCreated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateTo", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateCreated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CityCode", Global.System.Data.SqlDbType.VarChar, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CityCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Criteria", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "AltCompanyName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = New Global.System.Data.SqlClient.SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
            Me._commandCollection(3).CommandText = "SELECT Address, AltCompanyName, AltFirstName, AltLastName, AssignTo, City, CityCod"& _ 
                "e, ClientID, ClientTypeDesc, ClientTypeID, Comments, Country, DateCreated, DateEx"& _ 
                "pired, Email, EnquirySourceDetailID, EnquirySourceID, EnquirySourceNote, ExtSiteI"& _ 
                "D, ExtSiteName, ExtensionNo, FreeTrialStatus, FreeTrialStatusDesc, LanguageID, Le"& _ 
                "aseTerm, Mobile, NoOfPeople, Notes, PostCode, ProspectID, Salutation, SiteID, Sit"& _ 
                "eName, StartingDate, StartingDateID, Status, StatusDesc, Username FROM view_AllPr"& _ 
                "ospect WHERE (ClientID = @ClientID)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClientID", Global.System.Data.SqlDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = New Global.System.Data.SqlClient.SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
            Me._commandCollection(4).CommandText = "SELECT Address, AltCompanyName, AltFirstName, AltLastName, AssignTo, City, CityCod"& _ 
                "e, ClientID, ClientTypeDesc, ClientTypeID, Comments, Country, DateCreated, DateEx"& _ 
                "pired, Email, EnquirySourceDetailID, EnquirySourceID, EnquirySourceNote, ExtSiteI"& _ 
                "D, ExtSiteName, ExtensionNo, FreeTrialStatus, FreeTrialStatusDesc, LanguageID, Le"& _ 
                "aseTerm, Mobile, NoOfPeople, Notes, PostCode, ProspectID, Salutation, SiteID, Sit"& _ 
                "eName, StartingDate, StartingDateID, Status, StatusDesc, Username FROM view_AllPr"& _ 
                "ospect WHERE (DateCreated > @DateFrom) AND (DateCreated <= @DateTo) AND (SiteID ="& _ 
                " @SiteID) AND (AltCompanyName LIKE '%' + @Criteria + '%') OR (DateCreated > @Date"& _ 
                "From) AND (DateCreated <= @DateTo) AND (SiteID = @SiteID) AND (AltFirstName LIKE '"& _ 
                "%' + @Criteria + '%') OR (DateCreated > @DateFrom) AND (DateCreated <= @DateTo) A"& _ 
                "ND (SiteID = @SiteID) AND (AltLastName LIKE '%' + @Criteria + '%') OR (DateCreate"& _ 
                "d > @DateFrom) AND (DateCreated <= @DateTo) AND (SiteID = @SiteID) AND (Username "& _ 
                "LIKE '%' + @Criteria + '%')"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateFrom", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateCreated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateTo", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DateCreated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SiteID", Global.System.Data.SqlDbType.[Char], 5, Global.System.Data.ParameterDirection.Input, 0, 0, "SiteID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Criteria", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "AltCompanyName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ExtensionFreeTrialDataSet.view_AllProspectDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As ExtensionFreeTrialDataSet.view_AllProspectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ExtensionFreeTrialDataSet.view_AllProspectDataTable = New ExtensionFreeTrialDataSet.view_AllProspectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAssignTo(ByVal dataTable As ExtensionFreeTrialDataSet.view_AllProspectDataTable, ByVal AssignTo As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal Criteria As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (AssignTo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AssignTo,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(DateFrom,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(DateTo,Date)
            If (Criteria Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Criteria,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAssignTo(ByVal AssignTo As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal Criteria As String) As ExtensionFreeTrialDataSet.view_AllProspectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (AssignTo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AssignTo,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(DateFrom,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(DateTo,Date)
            If (Criteria Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Criteria,String)
            End If
            Dim dataTable As ExtensionFreeTrialDataSet.view_AllProspectDataTable = New ExtensionFreeTrialDataSet.view_AllProspectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCityCodeAndDateRange(ByVal dataTable As ExtensionFreeTrialDataSet.view_AllProspectDataTable, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CityCode As String, ByVal Criteria As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(DateFrom,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(DateTo,Date)
            If (CityCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CityCode")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(CityCode,String)
            End If
            If (Criteria Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Criteria,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCityCodeAndDateRange(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CityCode As String, ByVal Criteria As String) As ExtensionFreeTrialDataSet.view_AllProspectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(DateFrom,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(DateTo,Date)
            If (CityCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CityCode")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(CityCode,String)
            End If
            If (Criteria Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Criteria,String)
            End If
            Dim dataTable As ExtensionFreeTrialDataSet.view_AllProspectDataTable = New ExtensionFreeTrialDataSet.view_AllProspectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByClientID(ByVal dataTable As ExtensionFreeTrialDataSet.view_AllProspectDataTable, ByVal ClientID As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (ClientID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ClientID,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByClientID(ByVal ClientID As String) As ExtensionFreeTrialDataSet.view_AllProspectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (ClientID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ClientID,String)
            End If
            Dim dataTable As ExtensionFreeTrialDataSet.view_AllProspectDataTable = New ExtensionFreeTrialDataSet.view_AllProspectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySiteAndDateRange(ByVal dataTable As ExtensionFreeTrialDataSet.view_AllProspectDataTable, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SiteID As String, ByVal Criteria As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(DateFrom,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(DateTo,Date)
            If (SiteID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(SiteID,String)
            End If
            If (Criteria Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Criteria,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBySiteAndDateRange(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SiteID As String, ByVal Criteria As String) As ExtensionFreeTrialDataSet.view_AllProspectDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(DateFrom,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(DateTo,Date)
            If (SiteID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(SiteID,String)
            End If
            If (Criteria Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Criteria,String)
            End If
            Dim dataTable As ExtensionFreeTrialDataSet.view_AllProspectDataTable = New ExtensionFreeTrialDataSet.view_AllProspectDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
