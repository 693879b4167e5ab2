Namespace ProposedTenancyDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblProposedTenancyTableAdapter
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
            tableMapping.DataSetTable = "tblProposedTenancy"
            tableMapping.ColumnMappings.Add("TenancyProposalNo", "TenancyProposalNo")
            tableMapping.ColumnMappings.Add("ProspectID", "ProspectID")
            tableMapping.ColumnMappings.Add("SiteID", "SiteID")
            tableMapping.ColumnMappings.Add("CompanyName", "CompanyName")
            tableMapping.ColumnMappings.Add("AddressLine1", "AddressLine1")
            tableMapping.ColumnMappings.Add("AddressLine2", "AddressLine2")
            tableMapping.ColumnMappings.Add("AddressLine3", "AddressLine3")
            tableMapping.ColumnMappings.Add("PostCode", "PostCode")
            tableMapping.ColumnMappings.Add("PhoneNo", "PhoneNo")
            tableMapping.ColumnMappings.Add("Mobile", "Mobile")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("StartDate", "StartDate")
            tableMapping.ColumnMappings.Add("MoveInDate", "MoveInDate")
            tableMapping.ColumnMappings.Add("InitialTerm", "InitialTerm")
            tableMapping.ColumnMappings.Add("NoticePeriod", "NoticePeriod")
            tableMapping.ColumnMappings.Add("Comment", "Comment")
            tableMapping.ColumnMappings.Add("NoOfPeople", "NoOfPeople")
            tableMapping.ColumnMappings.Add("ProposalNo", "ProposalNo")
            tableMapping.ColumnMappings.Add("LanguageID", "LanguageID")
            tableMapping.ColumnMappings.Add("ExecutiveDesk", "ExecutiveDesk")
            tableMapping.ColumnMappings.Add("ExecutiveChair", "ExecutiveChair")
            tableMapping.ColumnMappings.Add("VisitorsChair", "VisitorsChair")
            tableMapping.ColumnMappings.Add("Cabinet", "Cabinet")
            tableMapping.ColumnMappings.Add("BusinessRegNumber", "BusinessRegNumber")
            tableMapping.ColumnMappings.Add("WebAddress", "WebAddress")
            tableMapping.ColumnMappings.Add("NoOfExt", "NoOfExt")
            tableMapping.ColumnMappings.Add("NoOfInternet", "NoOfInternet")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblProposedTenancy] WHERE (([TenancyProposalNo] = @Original_Tenancy"& _ 
                "ProposalNo))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TenancyProposalNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TenancyProposalNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblProposedTenancy] ([ProspectID], [SiteID], [CompanyName], [Address"& _ 
                "Line1], [AddressLine2], [AddressLine3], [PostCode], [PhoneNo], [Mobile], [Email]"& _ 
                ", [StartDate], [MoveInDate], [InitialTerm], [NoticePeriod], [Comment], [NoOfPeop"& _ 
                "le], [ProposalNo], [LanguageID], [ExecutiveDesk], [ExecutiveChair], [VisitorsCha"& _ 
                "ir], [Cabinet], [BusinessRegNumber], [WebAddress], [NoOfExt], [NoOfInternet]) VA"& _ 
                "LUES (@ProspectID, @SiteID, @CompanyName, @AddressLine1, @AddressLine2, @Address"& _ 
                "Line3, @PostCode, @PhoneNo, @Mobile, @Email, @StartDate, @MoveInDate, @InitialTe"& _ 
                "rm, @NoticePeriod, @Comment, @NoOfPeople, @ProposalNo, @LanguageID, @ExecutiveDe"& _ 
                "sk, @ExecutiveChair, @VisitorsChair, @Cabinet, @BusinessRegNumber, @WebAddress, "& _ 
                "@NoOfExt, @NoOfInternet);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT TenancyP"& _ 
                "roposalNo, ProspectID, SiteID, CompanyName, AddressLine1, AddressLine2, AddressL"& _ 
                "ine3, PostCode, PhoneNo, Mobile, Email, StartDate, MoveInDate, InitialTerm, Noti"& _ 
                "cePeriod, Comment, NoOfPeople, ProposalNo, LanguageID, ExecutiveDesk, ExecutiveC"& _ 
                "hair, VisitorsChair, Cabinet, BusinessRegNumber, WebAddress, NoOfExt, NoOfIntern"& _ 
                "et FROM tblProposedTenancy WHERE (TenancyProposalNo = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProspectID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProspectID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SiteID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SiteID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AddressLine1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddressLine1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AddressLine2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddressLine2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AddressLine3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddressLine3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PostCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PhoneNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PhoneNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mobile", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mobile", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MoveInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MoveInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InitialTerm", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InitialTerm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoticePeriod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoticePeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoOfPeople", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoOfPeople", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProposalNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProposalNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LanguageID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LanguageID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExecutiveDesk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExecutiveDesk", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExecutiveChair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExecutiveChair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VisitorsChair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisitorsChair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cabinet", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cabinet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BusinessRegNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BusinessRegNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WebAddress", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WebAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoOfExt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoOfExt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoOfInternet", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoOfInternet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [tblProposedTenancy] SET [ProspectID] = @ProspectID, [SiteID] = @SiteID, ["& _ 
                "CompanyName] = @CompanyName, [AddressLine1] = @AddressLine1, [AddressLine2] = @A"& _ 
                "ddressLine2, [AddressLine3] = @AddressLine3, [PostCode] = @PostCode, [PhoneNo] ="& _ 
                " @PhoneNo, [Mobile] = @Mobile, [Email] = @Email, [StartDate] = @StartDate, [Move"& _ 
                "InDate] = @MoveInDate, [InitialTerm] = @InitialTerm, [NoticePeriod] = @NoticePeri"& _ 
                "od, [Comment] = @Comment, [NoOfPeople] = @NoOfPeople, [ProposalNo] = @ProposalNo,"& _ 
                " [LanguageID] = @LanguageID, [ExecutiveDesk] = @ExecutiveDesk, [ExecutiveChair] ="& _ 
                " @ExecutiveChair, [VisitorsChair] = @VisitorsChair, [Cabinet] = @Cabinet, [Busin"& _ 
                "essRegNumber] = @BusinessRegNumber, [WebAddress] = @WebAddress, [NoOfExt] = @NoOf"& _ 
                "Ext, [NoOfInternet] = @NoOfInternet WHERE (([TenancyProposalNo] = @Original_Tena"& _ 
                "ncyProposalNo));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT TenancyProposalNo, ProspectID,"& _ 
                " SiteID, CompanyName, AddressLine1, AddressLine2, AddressLine3, PostCode, PhoneN"& _ 
                "o, Mobile, Email, StartDate, MoveInDate, InitialTerm, NoticePeriod, Comment, NoO"& _ 
                "fPeople, ProposalNo, LanguageID, ExecutiveDesk, ExecutiveChair, VisitorsChair, Ca"& _ 
                "binet, BusinessRegNumber, WebAddress, NoOfExt, NoOfInternet FROM tblProposedTena"& _ 
                "ncy WHERE (TenancyProposalNo = @TenancyProposalNo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProspectID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProspectID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SiteID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SiteID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AddressLine1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddressLine1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AddressLine2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddressLine2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AddressLine3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddressLine3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PostCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PostCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PhoneNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PhoneNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mobile", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mobile", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MoveInDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MoveInDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InitialTerm", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InitialTerm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoticePeriod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoticePeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoOfPeople", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoOfPeople", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProposalNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProposalNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LanguageID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LanguageID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExecutiveDesk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExecutiveDesk", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExecutiveChair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExecutiveChair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VisitorsChair", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisitorsChair", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cabinet", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cabinet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BusinessRegNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BusinessRegNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WebAddress", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WebAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoOfExt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoOfExt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoOfInternet", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoOfInternet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TenancyProposalNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TenancyProposalNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TenancyProposalNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TenancyProposalNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     TenancyProposalNo, ProspectID, SiteID, CompanyName, AddressLine1, A"& _ 
                "ddressLine2, AddressLine3, PostCode, PhoneNo, Mobile, Email, StartDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "    MoveInDate, InitialTerm, NoticePeriod, Comment, NoOfPeople, ProposalNo, L"& _ 
                "anguageID, ExecutiveDesk, ExecutiveChair, VisitorsChair, Cabinet, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   BusinessRegNumber, WebAddress, NoOfExt, NoOfInternet"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         tblP"& _ 
                "roposedTenancy"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AddressLine1, AddressLine2, AddressLine3, BusinessRegNumber, Cabinet, Comm"& _ 
                "ent, CompanyName, Email, ExecutiveChair, ExecutiveDesk, InitialTerm, LanguageID,"& _ 
                " Mobile, MoveInDate, NoOfExt, NoOfInternet, NoOfPeople, NoticePeriod, PhoneNo, P"& _ 
                "ostCode, ProposalNo, ProspectID, SiteID, StartDate, TenancyProposalNo, VisitorsC"& _ 
                "hair, WebAddress FROM tblProposedTenancy WHERE (TenancyProposalNo = @TenancyProp"& _ 
                "osalNo)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TenancyProposalNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TenancyProposalNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ProposedTenancyDataSet.tblProposedTenancyDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As ProposedTenancyDataSet.tblProposedTenancyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ProposedTenancyDataSet.tblProposedTenancyDataTable = New ProposedTenancyDataSet.tblProposedTenancyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTenancyProposalNo(ByVal dataTable As ProposedTenancyDataSet.tblProposedTenancyDataTable, ByVal TenancyProposalNo As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TenancyProposalNo,Integer)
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
        Public Overloads Overridable Function GetDataByTenancyProposalNo(ByVal TenancyProposalNo As Integer) As ProposedTenancyDataSet.tblProposedTenancyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TenancyProposalNo,Integer)
            Dim dataTable As ProposedTenancyDataSet.tblProposedTenancyDataTable = New ProposedTenancyDataSet.tblProposedTenancyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ProposedTenancyDataSet.tblProposedTenancyDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ProposedTenancyDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "tblProposedTenancy")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_TenancyProposalNo As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_TenancyProposalNo,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ProspectID As Integer, ByVal SiteID As String, ByVal CompanyName As String, ByVal AddressLine1 As String, ByVal AddressLine2 As String, ByVal AddressLine3 As String, ByVal PostCode As String, ByVal PhoneNo As String, ByVal Mobile As String, ByVal Email As String, ByVal StartDate As Date, ByVal MoveInDate As Date, ByVal InitialTerm As Integer, ByVal NoticePeriod As Integer, ByVal Comment As String, ByVal NoOfPeople As Integer, ByVal ProposalNo As Global.System.Nullable(Of Integer), ByVal LanguageID As Integer, ByVal ExecutiveDesk As Integer, ByVal ExecutiveChair As Integer, ByVal VisitorsChair As Integer, ByVal Cabinet As Integer, ByVal BusinessRegNumber As String, ByVal WebAddress As String, ByVal NoOfExt As Integer, ByVal NoOfInternet As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ProspectID,Integer)
            If (SiteID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SiteID")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(SiteID,String)
            End If
            If (CompanyName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CompanyName")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CompanyName,String)
            End If
            If (AddressLine1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AddressLine1")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AddressLine1,String)
            End If
            If (AddressLine2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AddressLine2")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AddressLine2,String)
            End If
            If (AddressLine3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AddressLine3")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(AddressLine3,String)
            End If
            If (PostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PostCode")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(PostCode,String)
            End If
            If (PhoneNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PhoneNo")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PhoneNo,String)
            End If
            If (Mobile Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mobile")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Mobile,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Email,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(StartDate,Date)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(MoveInDate,Date)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(InitialTerm,Integer)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(NoticePeriod,Integer)
            If (Comment Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comment")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Comment,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(NoOfPeople,Integer)
            If (ProposalNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(ProposalNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(LanguageID,Integer)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(ExecutiveDesk,Integer)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(ExecutiveChair,Integer)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(VisitorsChair,Integer)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Cabinet,Integer)
            If (BusinessRegNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BusinessRegNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(BusinessRegNumber,String)
            End If
            If (WebAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WebAddress")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(WebAddress,String)
            End If
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(NoOfExt,Integer)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(NoOfInternet,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ProspectID As Integer, ByVal SiteID As String, ByVal CompanyName As String, ByVal AddressLine1 As String, ByVal AddressLine2 As String, ByVal AddressLine3 As String, ByVal PostCode As String, ByVal PhoneNo As String, ByVal Mobile As String, ByVal Email As String, ByVal StartDate As Date, ByVal MoveInDate As Date, ByVal InitialTerm As Integer, ByVal NoticePeriod As Integer, ByVal Comment As String, ByVal NoOfPeople As Integer, ByVal ProposalNo As Global.System.Nullable(Of Integer), ByVal LanguageID As Integer, ByVal ExecutiveDesk As Integer, ByVal ExecutiveChair As Integer, ByVal VisitorsChair As Integer, ByVal Cabinet As Integer, ByVal BusinessRegNumber As String, ByVal WebAddress As String, ByVal NoOfExt As Integer, ByVal NoOfInternet As Integer, ByVal Original_TenancyProposalNo As Integer, ByVal TenancyProposalNo As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ProspectID,Integer)
            If (SiteID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SiteID")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(SiteID,String)
            End If
            If (CompanyName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CompanyName")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CompanyName,String)
            End If
            If (AddressLine1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AddressLine1")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AddressLine1,String)
            End If
            If (AddressLine2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AddressLine2")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AddressLine2,String)
            End If
            If (AddressLine3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AddressLine3")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AddressLine3,String)
            End If
            If (PostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PostCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PostCode,String)
            End If
            If (PhoneNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PhoneNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PhoneNo,String)
            End If
            If (Mobile Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mobile")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Mobile,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Email,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(StartDate,Date)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(MoveInDate,Date)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(InitialTerm,Integer)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(NoticePeriod,Integer)
            If (Comment Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comment")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Comment,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(NoOfPeople,Integer)
            If (ProposalNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(ProposalNo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(LanguageID,Integer)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(ExecutiveDesk,Integer)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ExecutiveChair,Integer)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(VisitorsChair,Integer)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Cabinet,Integer)
            If (BusinessRegNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BusinessRegNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(BusinessRegNumber,String)
            End If
            If (WebAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("WebAddress")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(WebAddress,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(NoOfExt,Integer)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(NoOfInternet,Integer)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_TenancyProposalNo,Integer)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(TenancyProposalNo,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ProspectID As Integer, ByVal SiteID As String, ByVal CompanyName As String, ByVal AddressLine1 As String, ByVal AddressLine2 As String, ByVal AddressLine3 As String, ByVal PostCode As String, ByVal PhoneNo As String, ByVal Mobile As String, ByVal Email As String, ByVal StartDate As Date, ByVal MoveInDate As Date, ByVal InitialTerm As Integer, ByVal NoticePeriod As Integer, ByVal Comment As String, ByVal NoOfPeople As Integer, ByVal ProposalNo As Global.System.Nullable(Of Integer), ByVal LanguageID As Integer, ByVal ExecutiveDesk As Integer, ByVal ExecutiveChair As Integer, ByVal VisitorsChair As Integer, ByVal Cabinet As Integer, ByVal BusinessRegNumber As String, ByVal WebAddress As String, ByVal NoOfExt As Integer, ByVal NoOfInternet As Integer, ByVal Original_TenancyProposalNo As Integer) As Integer
            Return Me.Update(ProspectID, SiteID, CompanyName, AddressLine1, AddressLine2, AddressLine3, PostCode, PhoneNo, Mobile, Email, StartDate, MoveInDate, InitialTerm, NoticePeriod, Comment, NoOfPeople, ProposalNo, LanguageID, ExecutiveDesk, ExecutiveChair, VisitorsChair, Cabinet, BusinessRegNumber, WebAddress, NoOfExt, NoOfInternet, Original_TenancyProposalNo, Original_TenancyProposalNo)
        End Function
    End Class
    
End Namespace
