' TableAdapters that the OTIISDB component uses, for the ProposedTenancy, VOProsectClient, SignUpOnlineItem,
' VirtualPackageCount, CBS, ExtensionFreeTrialSite and FullExtension DataSets.
Imports System.Data.SqlClient

Namespace ProposedTenancyDataSetTableAdapters

    Partial Public Class tblProposedTenancyCommercialReferenceTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Private _adapter As SqlDataAdapter
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
                Me._adapter = Nothing
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Private ReadOnly Property Adapter() As SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New SqlDataAdapter()
                    Me._adapter.InsertCommand = Me.NewCommand("INSERT INTO dbo.tblProposedTenancyCommercialReference ([TenancyProposalNo], [RefNo], [ContactName], [CompanyName], [PhoneNo]) VALUES (@TenancyProposalNo, @RefNo, @ContactName, @CompanyName, @PhoneNo)", New SqlParameter("@TenancyProposalNo", SqlDbType.Int, 0, "TenancyProposalNo"), New SqlParameter("@RefNo", SqlDbType.Int, 0, "RefNo"), New SqlParameter("@ContactName", SqlDbType.VarChar, 0, "ContactName"), New SqlParameter("@CompanyName", SqlDbType.VarChar, 0, "CompanyName"), New SqlParameter("@PhoneNo", SqlDbType.VarChar, 0, "PhoneNo"))
                    Me._adapter.UpdateCommand = Me.NewCommand("UPDATE dbo.tblProposedTenancyCommercialReference SET [TenancyProposalNo] = @TenancyProposalNo, [RefNo] = @RefNo, [ContactName] = @ContactName, [CompanyName] = @CompanyName, [PhoneNo] = @PhoneNo WHERE ([TenancyProposalNo] = @Original_TenancyProposalNo) AND ([RefNo] = @Original_RefNo)", New SqlParameter("@TenancyProposalNo", SqlDbType.Int, 0, "TenancyProposalNo"), New SqlParameter("@RefNo", SqlDbType.Int, 0, "RefNo"), New SqlParameter("@ContactName", SqlDbType.VarChar, 0, "ContactName"), New SqlParameter("@CompanyName", SqlDbType.VarChar, 0, "CompanyName"), New SqlParameter("@PhoneNo", SqlDbType.VarChar, 0, "PhoneNo"), New SqlParameter("@Original_TenancyProposalNo", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "TenancyProposalNo", DataRowVersion.Original, Nothing), New SqlParameter("@Original_RefNo", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "RefNo", DataRowVersion.Original, Nothing))
                    Me._adapter.DeleteCommand = Me.NewCommand("DELETE FROM dbo.tblProposedTenancyCommercialReference WHERE ([TenancyProposalNo] = @Original_TenancyProposalNo) AND ([RefNo] = @Original_RefNo)", New SqlParameter("@Original_TenancyProposalNo", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "TenancyProposalNo", DataRowVersion.Original, Nothing), New SqlParameter("@Original_RefNo", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "RefNo", DataRowVersion.Original, Nothing))
                End If
                Return Me._adapter
            End Get
        End Property
        Public Overloads Overridable Function FillByTenancyProposalNo(ByVal dataTable As ProposedTenancyDataSet.tblProposedTenancyCommercialReferenceDataTable, ByVal TenancyProposalNo As Integer) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT TenancyProposalNo, RefNo, ContactName, CompanyName, PhoneNo FROM dbo.tblProposedTenancyCommercialReference WHERE TenancyProposalNo = @TenancyProposalNo", New SqlParameter("@TenancyProposalNo", SqlDbType.Int) With {.Value = TenancyProposalNo}))
        End Function
        Public Overloads Overridable Function Update(ByVal dataTable As ProposedTenancyDataSet.tblProposedTenancyCommercialReferenceDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        Public Overridable Function DeleteAllProposedTenancyCommercialReferenceByTenancyProposalNo(ByVal TenancyProposalNo As Integer) As Integer
            Dim cmd As SqlCommand = Me.NewCommand("DELETE FROM dbo.tblProposedTenancyCommercialReference WHERE TenancyProposalNo = @TenancyProposalNo", New SqlParameter("@TenancyProposalNo", SqlDbType.Int) With {.Value = TenancyProposalNo})
            Dim wasClosed As Boolean = (cmd.Connection.State = ConnectionState.Closed)
            If wasClosed Then cmd.Connection.Open()
            Try
                Return cmd.ExecuteNonQuery()
            Finally
                If wasClosed Then cmd.Connection.Close()
            End Try
        End Function
    End Class

    Partial Public Class tblProposedTenancyHOAddressTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Private _adapter As SqlDataAdapter
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
                Me._adapter = Nothing
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Private ReadOnly Property Adapter() As SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New SqlDataAdapter()
                    Me._adapter.InsertCommand = Me.NewCommand("INSERT INTO dbo.tblProposedTenancyHOAddress ([TenancyProposalNo], [ContactName], [AddressLine1], [AddressLine2], [AddressLine3], [PostCode], [Email], [PhoneNo], [CompanyName]) VALUES (@TenancyProposalNo, @ContactName, @AddressLine1, @AddressLine2, @AddressLine3, @PostCode, @Email, @PhoneNo, @CompanyName)", New SqlParameter("@TenancyProposalNo", SqlDbType.Int, 0, "TenancyProposalNo"), New SqlParameter("@ContactName", SqlDbType.VarChar, 0, "ContactName"), New SqlParameter("@AddressLine1", SqlDbType.VarChar, 0, "AddressLine1"), New SqlParameter("@AddressLine2", SqlDbType.VarChar, 0, "AddressLine2"), New SqlParameter("@AddressLine3", SqlDbType.VarChar, 0, "AddressLine3"), New SqlParameter("@PostCode", SqlDbType.VarChar, 0, "PostCode"), New SqlParameter("@Email", SqlDbType.VarChar, 0, "Email"), New SqlParameter("@PhoneNo", SqlDbType.VarChar, 0, "PhoneNo"), New SqlParameter("@CompanyName", SqlDbType.VarChar, 0, "CompanyName"))
                    Me._adapter.UpdateCommand = Me.NewCommand("UPDATE dbo.tblProposedTenancyHOAddress SET [TenancyProposalNo] = @TenancyProposalNo, [ContactName] = @ContactName, [AddressLine1] = @AddressLine1, [AddressLine2] = @AddressLine2, [AddressLine3] = @AddressLine3, [PostCode] = @PostCode, [Email] = @Email, [PhoneNo] = @PhoneNo, [CompanyName] = @CompanyName WHERE ([TenancyProposalNo] = @Original_TenancyProposalNo)", New SqlParameter("@TenancyProposalNo", SqlDbType.Int, 0, "TenancyProposalNo"), New SqlParameter("@ContactName", SqlDbType.VarChar, 0, "ContactName"), New SqlParameter("@AddressLine1", SqlDbType.VarChar, 0, "AddressLine1"), New SqlParameter("@AddressLine2", SqlDbType.VarChar, 0, "AddressLine2"), New SqlParameter("@AddressLine3", SqlDbType.VarChar, 0, "AddressLine3"), New SqlParameter("@PostCode", SqlDbType.VarChar, 0, "PostCode"), New SqlParameter("@Email", SqlDbType.VarChar, 0, "Email"), New SqlParameter("@PhoneNo", SqlDbType.VarChar, 0, "PhoneNo"), New SqlParameter("@CompanyName", SqlDbType.VarChar, 0, "CompanyName"), New SqlParameter("@Original_TenancyProposalNo", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "TenancyProposalNo", DataRowVersion.Original, Nothing))
                    Me._adapter.DeleteCommand = Me.NewCommand("DELETE FROM dbo.tblProposedTenancyHOAddress WHERE ([TenancyProposalNo] = @Original_TenancyProposalNo)", New SqlParameter("@Original_TenancyProposalNo", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "TenancyProposalNo", DataRowVersion.Original, Nothing))
                End If
                Return Me._adapter
            End Get
        End Property
        Public Overloads Overridable Function FillByTenancyProposalNo(ByVal dataTable As ProposedTenancyDataSet.tblProposedTenancyHOAddressDataTable, ByVal TenancyProposalNo As Integer) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT TenancyProposalNo, ContactName, AddressLine1, AddressLine2, AddressLine3, PostCode, Email, PhoneNo, CompanyName FROM dbo.tblProposedTenancyHOAddress WHERE TenancyProposalNo = @TenancyProposalNo", New SqlParameter("@TenancyProposalNo", SqlDbType.Int) With {.Value = TenancyProposalNo}))
        End Function
        Public Overloads Overridable Function Update(ByVal dataTable As ProposedTenancyDataSet.tblProposedTenancyHOAddressDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    Partial Public Class tblProposedTenancySuiteAllocationTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Private _adapter As SqlDataAdapter
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
                Me._adapter = Nothing
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Private ReadOnly Property Adapter() As SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New SqlDataAdapter()
                    Me._adapter.InsertCommand = Me.NewCommand("INSERT INTO dbo.tblProposedTenancySuiteAllocation ([TenancyProposalNo], [SuiteNo], [RefNo], [Price], [StartDate], [EndDate]) VALUES (@TenancyProposalNo, @SuiteNo, @RefNo, @Price, @StartDate, @EndDate)", New SqlParameter("@TenancyProposalNo", SqlDbType.Int, 0, "TenancyProposalNo"), New SqlParameter("@SuiteNo", SqlDbType.Int, 0, "SuiteNo"), New SqlParameter("@RefNo", SqlDbType.Int, 0, "RefNo"), New SqlParameter("@Price", SqlDbType.Money, 0, "Price"), New SqlParameter("@StartDate", SqlDbType.DateTime, 0, "StartDate"), New SqlParameter("@EndDate", SqlDbType.DateTime, 0, "EndDate"))
                    Me._adapter.UpdateCommand = Me.NewCommand("UPDATE dbo.tblProposedTenancySuiteAllocation SET [TenancyProposalNo] = @TenancyProposalNo, [SuiteNo] = @SuiteNo, [RefNo] = @RefNo, [Price] = @Price, [StartDate] = @StartDate, [EndDate] = @EndDate WHERE ([TenancyProposalNo] = @Original_TenancyProposalNo) AND ([SuiteNo] = @Original_SuiteNo) AND ([RefNo] = @Original_RefNo)", New SqlParameter("@TenancyProposalNo", SqlDbType.Int, 0, "TenancyProposalNo"), New SqlParameter("@SuiteNo", SqlDbType.Int, 0, "SuiteNo"), New SqlParameter("@RefNo", SqlDbType.Int, 0, "RefNo"), New SqlParameter("@Price", SqlDbType.Money, 0, "Price"), New SqlParameter("@StartDate", SqlDbType.DateTime, 0, "StartDate"), New SqlParameter("@EndDate", SqlDbType.DateTime, 0, "EndDate"), New SqlParameter("@Original_TenancyProposalNo", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "TenancyProposalNo", DataRowVersion.Original, Nothing), New SqlParameter("@Original_SuiteNo", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "SuiteNo", DataRowVersion.Original, Nothing), New SqlParameter("@Original_RefNo", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "RefNo", DataRowVersion.Original, Nothing))
                    Me._adapter.DeleteCommand = Me.NewCommand("DELETE FROM dbo.tblProposedTenancySuiteAllocation WHERE ([TenancyProposalNo] = @Original_TenancyProposalNo) AND ([SuiteNo] = @Original_SuiteNo) AND ([RefNo] = @Original_RefNo)", New SqlParameter("@Original_TenancyProposalNo", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "TenancyProposalNo", DataRowVersion.Original, Nothing), New SqlParameter("@Original_SuiteNo", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "SuiteNo", DataRowVersion.Original, Nothing), New SqlParameter("@Original_RefNo", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "RefNo", DataRowVersion.Original, Nothing))
                End If
                Return Me._adapter
            End Get
        End Property
        Public Overloads Overridable Function FillByTenancyProposalNo(ByVal dataTable As ProposedTenancyDataSet.tblProposedTenancySuiteAllocationDataTable, ByVal TenancyProposalNo As Integer) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT TenancyProposalNo, SuiteNo, RefNo, Price, StartDate, EndDate FROM dbo.tblProposedTenancySuiteAllocation WHERE TenancyProposalNo = @TenancyProposalNo", New SqlParameter("@TenancyProposalNo", SqlDbType.Int) With {.Value = TenancyProposalNo}))
        End Function
        Public Overloads Overridable Function Update(ByVal dataTable As ProposedTenancyDataSet.tblProposedTenancySuiteAllocationDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        Public Overridable Function DeleteAllProposedTenancySuiteAllocationByTenancyProposalNo(ByVal TenancyProposalNo As Integer) As Integer
            Dim cmd As SqlCommand = Me.NewCommand("DELETE FROM dbo.tblProposedTenancySuiteAllocation WHERE TenancyProposalNo = @TenancyProposalNo", New SqlParameter("@TenancyProposalNo", SqlDbType.Int) With {.Value = TenancyProposalNo})
            Dim wasClosed As Boolean = (cmd.Connection.State = ConnectionState.Closed)
            If wasClosed Then cmd.Connection.Open()
            Try
                Return cmd.ExecuteNonQuery()
            Finally
                If wasClosed Then cmd.Connection.Close()
            End Try
        End Function
    End Class

    Partial Public Class tblProposedTenancySuiteTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Private _adapter As SqlDataAdapter
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
                Me._adapter = Nothing
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Private ReadOnly Property Adapter() As SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New SqlDataAdapter()
                    Me._adapter.InsertCommand = Me.NewCommand("INSERT INTO dbo.tblProposedTenancySuite ([TenancyProposalNo], [SuiteNo], [ListPrice], [Outgoing]) VALUES (@TenancyProposalNo, @SuiteNo, @ListPrice, @Outgoing)", New SqlParameter("@TenancyProposalNo", SqlDbType.Int, 0, "TenancyProposalNo"), New SqlParameter("@SuiteNo", SqlDbType.Int, 0, "SuiteNo"), New SqlParameter("@ListPrice", SqlDbType.Money, 0, "ListPrice"), New SqlParameter("@Outgoing", SqlDbType.Money, 0, "Outgoing"))
                    Me._adapter.UpdateCommand = Me.NewCommand("UPDATE dbo.tblProposedTenancySuite SET [TenancyProposalNo] = @TenancyProposalNo, [SuiteNo] = @SuiteNo, [ListPrice] = @ListPrice, [Outgoing] = @Outgoing WHERE ([TenancyProposalNo] = @Original_TenancyProposalNo) AND ([SuiteNo] = @Original_SuiteNo)", New SqlParameter("@TenancyProposalNo", SqlDbType.Int, 0, "TenancyProposalNo"), New SqlParameter("@SuiteNo", SqlDbType.Int, 0, "SuiteNo"), New SqlParameter("@ListPrice", SqlDbType.Money, 0, "ListPrice"), New SqlParameter("@Outgoing", SqlDbType.Money, 0, "Outgoing"), New SqlParameter("@Original_TenancyProposalNo", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "TenancyProposalNo", DataRowVersion.Original, Nothing), New SqlParameter("@Original_SuiteNo", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "SuiteNo", DataRowVersion.Original, Nothing))
                    Me._adapter.DeleteCommand = Me.NewCommand("DELETE FROM dbo.tblProposedTenancySuite WHERE ([TenancyProposalNo] = @Original_TenancyProposalNo) AND ([SuiteNo] = @Original_SuiteNo)", New SqlParameter("@Original_TenancyProposalNo", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "TenancyProposalNo", DataRowVersion.Original, Nothing), New SqlParameter("@Original_SuiteNo", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "SuiteNo", DataRowVersion.Original, Nothing))
                End If
                Return Me._adapter
            End Get
        End Property
        Public Overloads Overridable Function FillByTenancyProposalNo(ByVal dataTable As ProposedTenancyDataSet.tblProposedTenancySuiteDataTable, ByVal TenancyProposalNo As Integer) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT TenancyProposalNo, SuiteNo, ListPrice, Outgoing FROM dbo.tblProposedTenancySuite WHERE TenancyProposalNo = @TenancyProposalNo", New SqlParameter("@TenancyProposalNo", SqlDbType.Int) With {.Value = TenancyProposalNo}))
        End Function
        Public Overloads Overridable Function Update(ByVal dataTable As ProposedTenancyDataSet.tblProposedTenancySuiteDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        Public Overridable Function DeleteAllProposedTenancySuiteByTenancyProposalNo(ByVal TenancyProposalNo As Integer) As Integer
            Dim cmd As SqlCommand = Me.NewCommand("DELETE FROM dbo.tblProposedTenancySuite WHERE TenancyProposalNo = @TenancyProposalNo", New SqlParameter("@TenancyProposalNo", SqlDbType.Int) With {.Value = TenancyProposalNo})
            Dim wasClosed As Boolean = (cmd.Connection.State = ConnectionState.Closed)
            If wasClosed Then cmd.Connection.Open()
            Try
                Return cmd.ExecuteNonQuery()
            Finally
                If wasClosed Then cmd.Connection.Close()
            End Try
        End Function
    End Class

    Partial Public Class view_ProposedTenancyDefaultItemTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function Fill(ByVal dataTable As ProposedTenancyDataSet.view_ProposedTenancyDefaultItemDataTable) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT CountryCode, SiteID, ItemID, ItemCode, ItemName, Price, ChargeType, OrderIndex, PerPerson FROM dbo.view_ProposedTenancyDefaultItem"))
        End Function
        Public Overloads Overridable Function FillBySiteID(ByVal dataTable As ProposedTenancyDataSet.view_ProposedTenancyDefaultItemDataTable, ByVal SiteID As String) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT CountryCode, SiteID, ItemID, ItemCode, ItemName, Price, ChargeType, OrderIndex, PerPerson FROM dbo.view_ProposedTenancyDefaultItem WHERE SiteID = @SiteID", New SqlParameter("@SiteID", SqlDbType.VarChar) With {.Value = SiteID}))
        End Function
    End Class

    Partial Public Class view_ProposedTenancyTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillByProspectID(ByVal dataTable As ProposedTenancyDataSet.view_ProposedTenancyDataTable, ByVal ProspectID As Integer) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT TenancyProposalNo, ProspectID, SiteID, CompanyName, Firstname, Lastname, Username, PhoneNo, Mobile, Email, DateCreated, LanguageID FROM dbo.view_ProposedTenancy WHERE ProspectID = @ProspectID", New SqlParameter("@ProspectID", SqlDbType.Int) With {.Value = ProspectID}))
        End Function
        Public Overloads Overridable Function FillBySiteAndDate(ByVal dataTable As ProposedTenancyDataSet.view_ProposedTenancyDataTable, ByVal SiteID As String, ByVal DateFrom As Date, ByVal DateTo As Date) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT TenancyProposalNo, ProspectID, SiteID, CompanyName, Firstname, Lastname, Username, PhoneNo, Mobile, Email, DateCreated, LanguageID FROM dbo.view_ProposedTenancy WHERE SiteID = @SiteID AND DateCreated >= @DateFrom AND DateCreated <= @DateTo", New SqlParameter("@SiteID", SqlDbType.VarChar) With {.Value = SiteID}, New SqlParameter("@DateFrom", SqlDbType.DateTime) With {.Value = DateFrom}, New SqlParameter("@DateTo", SqlDbType.DateTime) With {.Value = DateTo}))
        End Function
    End Class

    Partial Public Class view_ProspectOnlineProposalTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillByProspectID(ByVal dataTable As ProposedTenancyDataSet.view_ProspectOnlineProposalDataTable, ByVal ProspectID As Integer) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT ProspectID, ProposalNo, SiteName, Term, DateCreated, SuiteNo, SiteID, DiscountTerm, DiscountRate, NoOfPeople, AuthCode FROM dbo.view_ProspectOnlineProposal WHERE ProspectID = @ProspectID", New SqlParameter("@ProspectID", SqlDbType.Int) With {.Value = ProspectID}))
        End Function
    End Class

End Namespace

Namespace VOProsectClientDataSetTableAdapters

    Partial Public Class view_NewVOProspectClientTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillBySiteID(ByVal dataTable As VOProsectClientDataSet.view_NewVOProspectClientDataTable, ByVal SiteID As String, ByVal DateFrom As Date, ByVal DateTo As Date) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT ProspectID, CompanyName, AltCompanyName, IndustryID, Salutation, FirstName, AltFirstName, LastName, AltLastName, AddressLine1, AltAddressLine1, AddressLine2, AltAddressLine2, AddressLine3, AltAddressLine3, Email, Phone, Mobile, Username, SiteID, LanguageID, DateCreated, ExtensionNo, RowGuid, ClientID, PostCode, Password, Activated FROM dbo.view_NewVOProspectClient WHERE SiteID = @SiteID AND DateCreated >= @DateFrom AND DateCreated <= @DateTo", New SqlParameter("@SiteID", SqlDbType.VarChar) With {.Value = SiteID}, New SqlParameter("@DateFrom", SqlDbType.DateTime) With {.Value = DateFrom}, New SqlParameter("@DateTo", SqlDbType.DateTime) With {.Value = DateTo}))
        End Function
        Public Overloads Overridable Function FillByProspectID(ByVal dataTable As VOProsectClientDataSet.view_NewVOProspectClientDataTable, ByVal ProspectID As Integer) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT ProspectID, CompanyName, AltCompanyName, IndustryID, Salutation, FirstName, AltFirstName, LastName, AltLastName, AddressLine1, AltAddressLine1, AddressLine2, AltAddressLine2, AddressLine3, AltAddressLine3, Email, Phone, Mobile, Username, SiteID, LanguageID, DateCreated, ExtensionNo, RowGuid, ClientID, PostCode, Password, Activated FROM dbo.view_NewVOProspectClient WHERE ProspectID = @ProspectID", New SqlParameter("@ProspectID", SqlDbType.Int) With {.Value = ProspectID}))
        End Function
    End Class

    Partial Public Class view_VOProspectOnlinePurchaseTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillBySiteID(ByVal dataTable As VOProsectClientDataSet.view_VOProspectOnlinePurchaseDataTable, ByVal SiteID As String, ByVal DateFrom As Date, ByVal DateTo As Date) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT PurchaseID, ProspectID, SiteID, CurrencyCode, LanguageID, Amount, OrderNo, PaymentDate, DateCreated, LocationCode, ContactPhone, ContactFax, LocationName, Addr1, Addr2, Addr3, Deposit, SetUpFee FROM dbo.view_VOProspectOnlinePurchase WHERE SiteID = @SiteID AND DateCreated >= @DateFrom AND DateCreated <= @DateTo", New SqlParameter("@SiteID", SqlDbType.VarChar) With {.Value = SiteID}, New SqlParameter("@DateFrom", SqlDbType.DateTime) With {.Value = DateFrom}, New SqlParameter("@DateTo", SqlDbType.DateTime) With {.Value = DateTo}))
        End Function
        Public Overloads Overridable Function FillByProspectID(ByVal dataTable As VOProsectClientDataSet.view_VOProspectOnlinePurchaseDataTable, ByVal ProspectID As Integer) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT PurchaseID, ProspectID, SiteID, CurrencyCode, LanguageID, Amount, OrderNo, PaymentDate, DateCreated, LocationCode, ContactPhone, ContactFax, LocationName, Addr1, Addr2, Addr3, Deposit, SetUpFee FROM dbo.view_VOProspectOnlinePurchase WHERE ProspectID = @ProspectID", New SqlParameter("@ProspectID", SqlDbType.Int) With {.Value = ProspectID}))
        End Function
    End Class

    Partial Public Class view_VOProspectPaymentDetailsTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillBySiteID(ByVal dataTable As VOProsectClientDataSet.view_VOProspectPaymentDetailsDataTable, ByVal SiteID As String, ByVal DateFrom As Date, ByVal DateTo As Date) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT ProspectID, CardTypeID, CardNumber, CardHolder, ExpiryDate, CardVerifyNo, DateCreated FROM dbo.view_VOProspectPaymentDetails WHERE SiteID = @SiteID AND DateCreated >= @DateFrom AND DateCreated <= @DateTo", New SqlParameter("@SiteID", SqlDbType.VarChar) With {.Value = SiteID}, New SqlParameter("@DateFrom", SqlDbType.DateTime) With {.Value = DateFrom}, New SqlParameter("@DateTo", SqlDbType.DateTime) With {.Value = DateTo}))
        End Function
        Public Overloads Overridable Function FillByProspectID(ByVal dataTable As VOProsectClientDataSet.view_VOProspectPaymentDetailsDataTable, ByVal ProspectID As Integer) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT ProspectID, CardTypeID, CardNumber, CardHolder, ExpiryDate, CardVerifyNo, DateCreated FROM dbo.view_VOProspectPaymentDetails WHERE ProspectID = @ProspectID", New SqlParameter("@ProspectID", SqlDbType.Int) With {.Value = ProspectID}))
        End Function
    End Class

    Partial Public Class view_VOProspectPurchaseDiscountTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillBySiteID(ByVal dataTable As VOProsectClientDataSet.view_VOProspectPurchaseDiscountDataTable, ByVal SiteID As String, ByVal DateFrom As Date, ByVal DateTo As Date) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT PurchaseID, NoOfMonth, DiscountRate, MonthIndex, DateCreated FROM dbo.view_VOProspectPurchaseDiscount WHERE SiteID = @SiteID AND DateCreated >= @DateFrom AND DateCreated <= @DateTo", New SqlParameter("@SiteID", SqlDbType.VarChar) With {.Value = SiteID}, New SqlParameter("@DateFrom", SqlDbType.DateTime) With {.Value = DateFrom}, New SqlParameter("@DateTo", SqlDbType.DateTime) With {.Value = DateTo}))
        End Function
        Public Overloads Overridable Function FillByProspectID(ByVal dataTable As VOProsectClientDataSet.view_VOProspectPurchaseDiscountDataTable, ByVal ProspectID As Integer) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT PurchaseID, NoOfMonth, DiscountRate, MonthIndex, DateCreated FROM dbo.view_VOProspectPurchaseDiscount WHERE ProspectID = @ProspectID", New SqlParameter("@ProspectID", SqlDbType.Int) With {.Value = ProspectID}))
        End Function
    End Class

    Partial Public Class view_VOProspectPurchaseItemTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillBySiteID(ByVal dataTable As VOProsectClientDataSet.view_VOProspectPurchaseItemDataTable, ByVal SiteID As String, ByVal DateFrom As Date, ByVal DateTo As Date) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT PurchaseID, LineID, ItemID, SiteID, ListPrice, DateCreated, Description, ProductName FROM dbo.view_VOProspectPurchaseItem WHERE SiteID = @SiteID AND DateCreated >= @DateFrom AND DateCreated <= @DateTo", New SqlParameter("@SiteID", SqlDbType.VarChar) With {.Value = SiteID}, New SqlParameter("@DateFrom", SqlDbType.DateTime) With {.Value = DateFrom}, New SqlParameter("@DateTo", SqlDbType.DateTime) With {.Value = DateTo}))
        End Function
        Public Overloads Overridable Function FillByProspectID(ByVal dataTable As VOProsectClientDataSet.view_VOProspectPurchaseItemDataTable, ByVal ProspectID As Integer) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT PurchaseID, LineID, ItemID, SiteID, ListPrice, DateCreated, Description, ProductName FROM dbo.view_VOProspectPurchaseItem WHERE ProspectID = @ProspectID", New SqlParameter("@ProspectID", SqlDbType.Int) With {.Value = ProspectID}))
        End Function
    End Class

End Namespace

Namespace SignUpOnlineItemDataSetTableAdapters

    Partial Public Class stp_GetVOProductPriceByCityTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillByCityAndCurrency(ByVal dataTable As SignUpOnlineItemDataSet.stp_GetVOProductPriceByCityDataTable, ByVal cityCode As String, ByVal currencyCode As String) As Integer
            Dim cmd As SqlCommand = Me.NewCommand("stp_GetVOProductPriceByCity", New SqlParameter("@cityCode", SqlDbType.VarChar) With {.Value = cityCode}, New SqlParameter("@currencyCode", SqlDbType.VarChar) With {.Value = currencyCode})
            cmd.CommandType = CommandType.StoredProcedure
            Return Me.FillTable(dataTable, cmd)
        End Function
    End Class

    Partial Public Class view_SiteSetUpFeeTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillByCityCode(ByVal dataTable As SignUpOnlineItemDataSet.view_SiteSetUpFeeDataTable, ByVal CityCode As String) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT SiteID, ItemID, SetUpTypeID, CityCode FROM dbo.view_SiteSetUpFee WHERE CityCode = @CityCode", New SqlParameter("@CityCode", SqlDbType.VarChar) With {.Value = CityCode}))
        End Function
    End Class

End Namespace

Namespace VirtualPackageCountDataSetTableAdapters

    Partial Public Class view_PreviousVirtualPackageCountFactorTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillBySiteID(ByVal dataTable As VirtualPackageCountDataSet.view_PreviousVirtualPackageCountFactorDataTable, ByVal SiteID As String) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT SiteID, ClientID, PackagePeriod, CurrentFactor, PreviousFactor, StatusID, PeriodCode, Closed FROM dbo.view_PreviousVirtualPackageCountFactor WHERE SiteID = @SiteID", New SqlParameter("@SiteID", SqlDbType.VarChar) With {.Value = SiteID}))
        End Function
    End Class

End Namespace

Namespace CBSDataSetTableAdapters

    Partial Public Class tblActivityGroupTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillByCBS(ByVal dataTable As CBSDataSet.tblActivityGroupDataTable) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT ActivityID, Code, Description, InvoiceID FROM dbo.tblActivityGroup WHERE ActivityID IN (SELECT ActivityID FROM dbo.tblItemMaster WHERE ItemType = 8)"))
        End Function
    End Class

    Partial Public Class tblCBSBillCodeTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function Fill(ByVal dataTable As CBSDataSet.tblCBSBillCodeDataTable) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT CBSBillCode, Description FROM dbo.tblCBSBillCode"))
        End Function
    End Class

    Partial Public Class tblCBSTeamAllocationTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillByLocationCode(ByVal dataTable As CBSDataSet.tblCBSTeamAllocationDataTable, ByVal LocationCode As String) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT RefNo, LocationCode, ExtensionNo, CBSCode, SiteID, DepartmentCode, ContactName, StartDate, EndDate, ContactNo FROM dbo.tblCBSTeamAllocation WHERE LocationCode = @LocationCode", New SqlParameter("@LocationCode", SqlDbType.VarChar) With {.Value = LocationCode}))
        End Function
    End Class

    Partial Public Class tblCBSTeamMasterTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function Fill(ByVal dataTable As CBSDataSet.tblCBSTeamMasterDataTable) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT CBSTeamID, DepartmentCode, OrgName FROM dbo.tblCBSTeamMaster"))
        End Function
    End Class

    Partial Public Class tblCityTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function Fill(ByVal dataTable As CBSDataSet.tblCityDataTable) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT CityCode, Description, CountryCode, TaxRegionCode FROM dbo.tblCity"))
        End Function
    End Class

    Partial Public Class tblClientTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillByLocationCode(ByVal dataTable As CBSDataSet.tblClientDataTable, ByVal LocationCode As String) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT ClientID, ClientCode, CompanyName, AltCompanyName, RegisteredNumber, Phone, Fax, ContacMobile, Email, WebAddress, DefaultSite, CurrentSite, DefaultLanguage, ClientType, PostCode, ScratchPad, WorkSmartOrgID, ExcludeInterest, LoyaltyCredit, AffinityRate, WithholdingID, Suspend, Terminated, AcceptMarkUp, DateCreated, Createdby, LastUpdated, Updatedby, MaxChargeCap, UsageCap, DepartmentCode, ClientIndexNo, TaxExempt FROM dbo.tblClient WHERE Terminated = 0 AND (DefaultSite IN (SELECT SiteID FROM dbo.tblSite WHERE LocationCode = @LocationCode) OR CurrentSite IN (SELECT SiteID FROM dbo.tblSite WHERE LocationCode = @LocationCode))", New SqlParameter("@LocationCode", SqlDbType.VarChar) With {.Value = LocationCode}))
        End Function
    End Class

    Partial Public Class tblCompanyTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function Fill(ByVal dataTable As CBSDataSet.tblCompanyDataTable) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT CompanyID, Name, AltName, RegisteredName, RegisteredNumber, DefaultLanguage, WebPage, Email, Phone, Fax, UnitCode, CurrencyCode, AccountName, AccountNo, AddressLine1, AddressLine2, AddressLine3, AltAddressLine1, AltAddressLine2, AltAddressLine3, PostCode, AltRegisteredName FROM dbo.tblCompany"))
        End Function
    End Class

    Partial Public Class tblContactTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillByLocationCode(ByVal dataTable As CBSDataSet.tblContactDataTable, ByVal LocationCode As String) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT ContactNo, ClientID, Firstname, Lastname, AltFirstname, AltLastname, ContactPhone, ContactMobile, ContactEmail, HottdeskID, WorkSmartID, PrimaryContact, Extension, Note, UMS, Title, PositionTitle FROM dbo.tblContact WHERE ClientID IN (SELECT ClientID FROM dbo.tblClient WHERE Terminated = 0 AND (DefaultSite IN (SELECT SiteID FROM dbo.tblSite WHERE LocationCode = @LocationCode) OR CurrentSite IN (SELECT SiteID FROM dbo.tblSite WHERE LocationCode = @LocationCode)))", New SqlParameter("@LocationCode", SqlDbType.VarChar) With {.Value = LocationCode}))
        End Function
    End Class

    Partial Public Class tblDepartmentTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function Fill(ByVal dataTable As CBSDataSet.tblDepartmentDataTable) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT DepartmentCode, Description, IsDefault FROM dbo.tblDepartment"))
        End Function
    End Class

    Partial Public Class tblExtensionAllocationTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillByAllExtensions(ByVal dataTable As CBSDataSet.tblExtensionAllocationDataTable, ByVal LocationCode As String) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT Extension, LocationCode, ExtensionRefNo, ContactNo, SiteID, ClientID, ClientCode, ItemID, ListPrice, Price, StartDate, Enddate, IsIntercept, OrgID, ChargeUnit, Note, CreatedBy, DateCreated, UpdatedBy, LastUpdated, ReverseProrata, ProrataPaid, Terminated, LastDateBilled, AcceptMarkup, IsObretroConnect, IsFax FROM dbo.tblExtensionAllocation WHERE LocationCode = @LocationCode", New SqlParameter("@LocationCode", SqlDbType.VarChar) With {.Value = LocationCode}))
        End Function
    End Class

    Partial Public Class tblInvoiceGroupTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillByCBS(ByVal dataTable As CBSDataSet.tblInvoiceGroupDataTable) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT InvoiceID, InvoiceGroup, Description FROM dbo.tblInvoiceGroup WHERE InvoiceID IN (SELECT a.InvoiceID FROM dbo.tblActivityGroup a INNER JOIN dbo.tblItemMaster i ON i.ActivityID = a.ActivityID WHERE i.ItemType = 8)"))
        End Function
    End Class

    Partial Public Class tblSiteTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function Fill(ByVal dataTable As CBSDataSet.tblSiteDataTable) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT SiteID, SiteName, AltSiteName, Description, AltDescription, Phone, Fax, WebPage, Email, LocationCode, SiteType, AddressLine1, AddressLine2, AddressLine3, AltAddressLine1, AltAddressLine2, AltAddressLine3, PostCode, CompanyID, HottdeskCode, TaxOnTotal, TaxRate, AccountName, AltAccountName, BranchName, AltBranchName, BranchNumber, AccountType, AltAccountType, BSBNumber, AccountNo, SwiftCode, ObretroSpace, CommonSpace, BankName, AltBankName, CallBilling, InternetBilling, AccountSummary, CallBillingLimit, InternetBillingLimit, HottdeskVersion, MerchantID, TerminalID, InvoiceNote, AltInvoiceNote, ReportType FROM dbo.tblSite"))
        End Function
    End Class

    Partial Public Class tblTaxTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function Fill(ByVal dataTable As CBSDataSet.tblTaxDataTable) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT TaxCode, Name, Description, CountryCode, TaxLevel, RoundDown FROM dbo.tblTax"))
        End Function
    End Class

End Namespace

Namespace ExtensionFreeTrialSiteDataSetTableAdapters

    Partial Public Class view_ExtensionFreeTrialCityTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function Fill(ByVal dataTable As ExtensionFreeTrialSiteDataSet.view_ExtensionFreeTrialCityDataTable) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT CityCode, CountryCode, CountryDesc, CityDesc FROM dbo.view_ExtensionFreeTrialCity"))
        End Function
        Public Overloads Overridable Function FillBySiteID(ByVal dataTable As ExtensionFreeTrialSiteDataSet.view_ExtensionFreeTrialCityDataTable, ByVal SiteID As String) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT CityCode, CountryCode, CountryDesc, CityDesc FROM dbo.view_ExtensionFreeTrialCity WHERE CityCode IN (SELECT CityCode FROM dbo.view_ExtensionFreeTrialSite WHERE SiteID = @SiteID)", New SqlParameter("@SiteID", SqlDbType.VarChar) With {.Value = SiteID}))
        End Function
        Public Overloads Overridable Function FillByUsername(ByVal dataTable As ExtensionFreeTrialSiteDataSet.view_ExtensionFreeTrialCityDataTable, ByVal Username As String) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT CityCode, CountryCode, CountryDesc, CityDesc FROM dbo.view_ExtensionFreeTrialCity WHERE CityCode IN (SELECT s.CityCode FROM dbo.view_ExtensionFreeTrialSite s INNER JOIN dbo.tblUserOnSite u ON u.SiteID = s.SiteID WHERE u.Username = @Username)", New SqlParameter("@Username", SqlDbType.VarChar) With {.Value = Username}))
        End Function
    End Class

    Partial Public Class view_ExtensionFreeTrialSiteTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function Fill(ByVal dataTable As ExtensionFreeTrialSiteDataSet.view_ExtensionFreeTrialSiteDataTable) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT SiteID, SiteName, CityCode, Email, Phone, CallerID FROM dbo.view_ExtensionFreeTrialSite"))
        End Function
        Public Overloads Overridable Function FillBySiteID(ByVal dataTable As ExtensionFreeTrialSiteDataSet.view_ExtensionFreeTrialSiteDataTable, ByVal SiteID As String) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT SiteID, SiteName, CityCode, Email, Phone, CallerID FROM dbo.view_ExtensionFreeTrialSite WHERE SiteID = @SiteID", New SqlParameter("@SiteID", SqlDbType.VarChar) With {.Value = SiteID}))
        End Function
        Public Overloads Overridable Function FillByUsername(ByVal dataTable As ExtensionFreeTrialSiteDataSet.view_ExtensionFreeTrialSiteDataTable, ByVal Username As String) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT SiteID, SiteName, CityCode, Email, Phone, CallerID FROM dbo.view_ExtensionFreeTrialSite WHERE SiteID IN (SELECT SiteID FROM dbo.tblUserOnSite WHERE Username = @Username)", New SqlParameter("@Username", SqlDbType.VarChar) With {.Value = Username}))
        End Function
    End Class

    Partial Public Class view_CityContentTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function Fill(ByVal dataTable As ExtensionFreeTrialSiteDataSet.view_CityContentDataTable) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT CityCode, LanguageCode, CityName, CountryName FROM dbo.view_CityContent"))
        End Function
        Public Overloads Overridable Function FillByUsername(ByVal dataTable As ExtensionFreeTrialSiteDataSet.view_CityContentDataTable, ByVal Username As String) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT CityCode, LanguageCode, CityName, CountryName FROM dbo.view_CityContent WHERE CityCode IN (SELECT s.CityCode FROM dbo.view_ExtensionFreeTrialSite s INNER JOIN dbo.tblUserOnSite u ON u.SiteID = s.SiteID WHERE u.Username = @Username)", New SqlParameter("@Username", SqlDbType.VarChar) With {.Value = Username}))
        End Function
    End Class

    Partial Public Class view_SiteContentTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function Fill(ByVal dataTable As ExtensionFreeTrialSiteDataSet.view_SiteContentDataTable) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT SiteID, LanguageCode, SiteName FROM dbo.view_SiteContent"))
        End Function
        Public Overloads Overridable Function FillByUsername(ByVal dataTable As ExtensionFreeTrialSiteDataSet.view_SiteContentDataTable, ByVal Username As String) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT SiteID, LanguageCode, SiteName FROM dbo.view_SiteContent WHERE SiteID IN (SELECT SiteID FROM dbo.tblUserOnSite WHERE Username = @Username)", New SqlParameter("@Username", SqlDbType.VarChar) With {.Value = Username}))
        End Function
    End Class

    Partial Public Class tblOfficePreApprovalTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillBySiteIDAndAuthCode(ByVal dataTable As ExtensionFreeTrialSiteDataSet.tblOfficePreApprovalDataTable, ByVal AuthCode As String, ByVal SiteID As String) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT AuthCode, CountryCode, Term, DiscountRate FROM dbo.tblOfficePreApproval WHERE AuthCode = @AuthCode AND CountryCode IN (SELECT c.CountryCode FROM dbo.tblSite s INNER JOIN dbo.tblLocation l ON l.LocationCode = s.LocationCode INNER JOIN dbo.tblCity c ON c.CityCode = l.CityCode WHERE s.SiteID = @SiteID)", New SqlParameter("@AuthCode", SqlDbType.VarChar) With {.Value = AuthCode}, New SqlParameter("@SiteID", SqlDbType.VarChar) With {.Value = SiteID}))
        End Function
    End Class

    Partial Public Class view_CurrentSuiteStatusTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillBySiteID(ByVal dataTable As ExtensionFreeTrialSiteDataSet.view_CurrentSuiteStatusDataTable, ByVal SiteID As String) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT SiteID, SuiteNo, ClientID, CityCode, ListPrice, Outgoing, Capacity, Description, StartDate, ENDDATE, ExternalView, CurrencyCode, DecimalPoint FROM dbo.view_CurrentSuiteStatus WHERE SiteID = @SiteID", New SqlParameter("@SiteID", SqlDbType.VarChar) With {.Value = SiteID}))
        End Function
    End Class

End Namespace

Namespace FullExtensionDataSetTableAdapters

    Partial Public Class view_FullExtensionNumberTableAdapter
        Inherits Global.System.ComponentModel.Component
        Private _connection As SqlConnection
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then Me._connection = New SqlConnection(Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString)
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
            End Set
        End Property
        Private Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
            Dim cmd As New SqlCommand(commandText, Me.Connection)
            cmd.Parameters.AddRange(parameters)
            Return cmd
        End Function
        Private Function FillTable(ByVal dataTable As DataTable, ByVal cmd As SqlCommand) As Integer
            dataTable.Clear()
            Return New SqlDataAdapter(cmd).Fill(dataTable)
        End Function
        Public Overloads Overridable Function FillBySiteAndExtension(ByVal dataTable As FullExtensionDataSet.view_FullExtensionNumberDataTable, ByVal SiteID As String, ByVal ExtensionNo As String) As Integer
            Return Me.FillTable(dataTable, Me.NewCommand("SELECT ExtensionNo, LocationCode, SiteID, ExtensionPrefix, CountryPrefix, AreaPrefix FROM dbo.view_FullExtensionNumber WHERE SiteID = @SiteID AND ExtensionNo = @ExtensionNo", New SqlParameter("@SiteID", SqlDbType.VarChar) With {.Value = SiteID}, New SqlParameter("@ExtensionNo", SqlDbType.VarChar) With {.Value = ExtensionNo}))
        End Function
    End Class

End Namespace

