' Reads and writes rows of the SQL Server table tblTenancy for the OTIISDataSet typed dataset
' through one SqlDataAdapter that is built on first use. The adapter, the connection and the
' single SELECT command are each created lazily by their properties. The connection is shared by
' the adapter's insert, update and delete commands and by the command collection. Fill and GetData
' load rows by pointing the adapter's SelectCommand at the stored SELECT. The table, dataset and
' row Update overloads let the adapter pick INSERT, UPDATE or DELETE from each row's state, while
' Delete, Insert and the parameter-list Update fill parameters by position and run one command,
' restoring the connection's prior open or closed state.
Imports System.Data.SqlClient

Namespace OTIISDataSetTableAdapters

''' <summary>
''' Declares no members here; all tenancy data access is in tblTenancyTableAdapter below.
''' </summary>
Public Class tblClientWorkstationPackagesEnrollment2TableAdapter
End Class

#Region "tblTenancy"
''' <summary>
''' These attributes let design tools place the adapter on a design surface and offer it as a data
''' object. The DataObjectMethod attributes on Fill, GetData, Delete, Insert and Update mark the
''' default methods those tools bind to.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
Public Class tblTenancyTableAdapter
    Inherits Global.System.ComponentModel.Component

    ''' <summary>
    ''' Holds the table mapping and the insert, update and delete commands. It stays Nothing until
    ''' the Adapter property is first read. WithEvents allows the adapter's events, such as
    ''' RowUpdated, to be handled in this class.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

    ''' <summary>
    ''' Stays Nothing until Connection is read or assigned. Every command in the adapter and the
    ''' command collection points at this one object.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection

    ''' <summary>
    ''' Holds the query commands that Fill and GetData choose from; InitCommandCollection builds
    ''' only element 0, the unfiltered SELECT.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

    ''' <summary>
    ''' When True, Fill empties the target table before loading, so repeated calls replace the
    ''' contents instead of adding to them.
    ''' </summary>
    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        ' Defaults to clearing, so by default a second Fill on the same table replaces its rows
        ' rather than piling them up.
        Me.ClearBeforeFill = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            ' Lazy creation keeps construction cheap; the SQL commands and mappings are built only
            ' when the first data operation needs them.
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter()
            End If
            Return Me._adapter
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            ' A connection built here takes its string from application settings and is not
            ' opened; the operations below open it when needed.
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(value As Global.System.Data.SqlClient.SqlConnection)
            ' The field is assigned before Me.Adapter is touched on the next line. If the adapter
            ' does not exist yet, InitAdapter then reads Connection and picks up this new value
            ' instead of building one from settings.
            Me._connection = value
            ' Each existing command is repointed, so inserts, updates and deletes run on the
            ' caller's connection, for example one shared with other adapters.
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
            ' Reading CommandCollection builds the SELECT command if needed, so the query commands
            ' also follow the new connection.
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
        Get
            ' Built on first access, so the SELECT exists before Fill or GetData assigns it to the
            ' adapter.
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitAdapter()
        ' Sets up the mapping plus the DELETE, INSERT and UPDATE statements the adapter runs. It
        ' relies on Connection to supply or create the shared connection.
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        ' Maps the adapter's default result name "Table" to the dataset table "tblTenancy", with
        ' each column mapped to the same name. Update(dataSet) relies on this mapping to find
        ' which table to save.
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "tblTenancy"
        tableMapping.ColumnMappings.Add("TenancyNo", "TenancyNo")
        tableMapping.ColumnMappings.Add("SiteID", "SiteID")
        tableMapping.ColumnMappings.Add("ClientID", "ClientID")
        tableMapping.ColumnMappings.Add("ExitDate", "ExitDate")
        tableMapping.ColumnMappings.Add("TenancyProposalNo", "TenancyProposalNo")
        tableMapping.ColumnMappings.Add("DateSigned", "DateSigned")
        tableMapping.ColumnMappings.Add("Createdby", "Createdby")
        tableMapping.ColumnMappings.Add("DateCreated", "DateCreated")
        Me._adapter.TableMappings.Add(tableMapping)
        ' The delete matches on the original key alone, so it succeeds no matter how the row's
        ' other columns were changed in the meantime.
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblTenancy] WHERE (([TenancyNo] = @Original_TenancyNo))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        ' DataRowVersion.Original binds the key as it was loaded, so a row whose TenancyNo was
        ' edited locally still deletes the database row it came from.
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TenancyNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TenancyNo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        ' TenancyNo is not inserted. The SELECT after the CR/LF reads back the new row by
        ' SCOPE_IDENTITY(), so a row saved through Update gets the server-assigned TenancyNo and
        ' stored values copied into it.
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblTenancy] ([SiteID], [ClientID], [ExitDate], [TenancyProposalNo], " & _
    "[DateSigned], [Createdby], [DateCreated]) VALUES (@SiteID, @ClientID, @ExitDate, " & _
    "@TenancyProposalNo, @DateSigned, @Createdby, @DateCreated);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT TenancyNo, SiteID, ClientID, ExitDate" & _
    ", TenancyProposalNo, DateSigned, Createdby, DateCreated FROM tblTenancy WHERE (T" & _
    "enancyNo = SCOPE_IDENTITY())"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        ' The parameter order here is a contract: Insert assigns values by index, 0 for SiteID
        ' through 6 for DateCreated. A size of 0 lets the provider take the length from the value.
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SiteID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SiteID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClientID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExitDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExitDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TenancyProposalNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TenancyProposalNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateSigned", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateSigned", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Createdby", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Createdby", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateCreated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateCreated", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        ' Overwrites every non-key column of the row whose key equals the original TenancyNo. It
        ' then re-reads that row by the current TenancyNo so the DataRow is refreshed after an
        ' adapter Update.
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblTenancy] SET [SiteID] = @SiteID, [ClientID] = @ClientID, [ExitDate] = " & _
    "@ExitDate, [TenancyProposalNo] = @TenancyProposalNo, [DateSigned] = @DateSigned," & _
    " [Createdby] = @Createdby, [DateCreated] = @DateCreated WHERE (([TenancyNo] = @Or" & _
    "iginal_TenancyNo));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT TenancyNo, SiteID, ClientID, ExitDate, TenancyProposalNo, D" & _
    "ateSigned, Createdby, DateCreated FROM tblTenancy WHERE (TenancyNo = @TenancyNo)" & _
    ""
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SiteID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SiteID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClientID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExitDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExitDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TenancyProposalNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TenancyProposalNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateSigned", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateSigned", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Createdby", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Createdby", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateCreated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateCreated", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        ' Index 7 binds the original key for the WHERE clause, and index 8 binds the current key
        ' for the trailing SELECT. The parameter-list Update writes to these exact positions.
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TenancyNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TenancyNo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TenancyNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TenancyNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        ' The connection string comes from the project settings; changing that setting redirects
        ' every adapter that builds its own connection.
        Me._connection.ConnectionString = Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitCommandCollection()
        ' The array has upper bound 0, so it holds exactly one command; Fill and GetData both use
        ' index 0.
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.Connection
        ' The query has no WHERE clause, so every row of tblTenancy is loaded. The extra spaces
        ' and CR/LF are only layout inside the SQL text.
        Me._commandCollection(0).CommandText = "SELECT                  tblTenancy.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM                     tblTenancy"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Overloads Overridable Function Fill(ByVal dataTable As OTIISDataSet.tblTenancyDataTable) As Integer
        ' SelectCommand is reassigned on every call so the adapter always runs the collection's
        ' SELECT, even though the adapter itself is built without one.
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        ' With ClearBeforeFill False, the loaded rows are added to or merged into what the table
        ' already holds instead of replacing it.
        If (Me.ClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        ' SqlDataAdapter.Fill opens a closed connection and closes it again afterwards, and
        ' returns the number of rows it added or refreshed.
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Overloads Overridable Function GetData() As OTIISDataSet.tblTenancyDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        ' A new empty table is filled, so ClearBeforeFill plays no part here, and each call
        ' returns a separate snapshot.
        Dim dataTable As OTIISDataSet.tblTenancyDataTable = New OTIISDataSet.tblTenancyDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function Update(ByVal dataTable As OTIISDataSet.tblTenancyDataTable) As Integer
        ' The adapter walks the table's changed rows and runs InsertCommand for Added rows,
        ' UpdateCommand for Modified rows and DeleteCommand for Deleted rows. It returns the total
        ' rows affected and raises DBConcurrencyException when a command affects none.
        Return Me.Adapter.Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function Update(ByVal dataSet As OTIISDataSet) As Integer
        ' The name "tblTenancy" is resolved through the table mapping built in InitAdapter, so
        ' only that table of the dataset is saved.
        Return Me.Adapter.Update(dataSet, "tblTenancy")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        ' Wraps the single row in a one-element array so it follows the same row-state rules as
        ' the array overload.
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
    Public Overloads Overridable Function Delete(ByVal Original_TenancyNo As Integer) As Integer
        ' Parameter 0 is @Original_TenancyNo, the only parameter of the DELETE.
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_TenancyNo, Integer)
        ' The starting state is recorded so the Finally block can leave the connection as the
        ' caller had it.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
        ' ConnectionState is a flags value, so the Open bit is tested with And rather than by
        ' equality.
        If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.DeleteCommand.Connection.Open()
        End If
        Try
            ' Returns the rows the DELETE removed. For example, Delete(42) returns 1 when tenancy
            ' 42 exists and 0 when it does not, with no exception either way.
            Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            ' The connection is closed only if this method opened it, so a caller holding an open
            ' connection, for example for a transaction, keeps it open.
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.DeleteCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
    Public Overloads Overridable Function Insert(ByVal SiteID As String, ByVal ClientID As String, ByVal ExitDate As Global.System.Nullable(Of Date), ByVal TenancyProposalNo As Global.System.Nullable(Of Integer), ByVal DateSigned As Date, ByVal Createdby As String, ByVal DateCreated As Date) As Integer
        ' SiteID, ClientID and Createdby must not be Nothing and throw ArgumentNullException
        ' before anything reaches the database. Parameters set before the throw keep their values
        ' on the shared command.
        If (SiteID Is Nothing) Then
            Throw New Global.System.ArgumentNullException("SiteID")
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(SiteID, String)
        End If
        If (ClientID Is Nothing) Then
            Throw New Global.System.ArgumentNullException("ClientID")
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ClientID, String)
        End If
        ' The nullable ExitDate and TenancyProposalNo become DBNull when empty, so the column is
        ' stored as NULL rather than a default value.
        If (ExitDate.HasValue = True) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(ExitDate.Value, Date)
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (TenancyProposalNo.HasValue = True) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(TenancyProposalNo.Value, Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        ' DateSigned and DateCreated are plain Date values and are always sent. A value before
        ' 1753, such as the Date default, is outside the SQL DateTime range and fails when the
        ' command runs.
        Me.Adapter.InsertCommand.Parameters(4).Value = CType(DateSigned, Date)
        If (Createdby Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Createdby")
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Createdby, String)
        End If
        Me.Adapter.InsertCommand.Parameters(6).Value = CType(DateCreated, Date)
        ' Uses the same open-if-needed and close-only-if-opened pattern as Delete.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
        If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.InsertCommand.Connection.Open()
        End If
        Try
            ' ExecuteNonQuery returns the rows the INSERT affected, normally 1. The trailing
            ' SELECT's row is not read here, so the new TenancyNo is not returned to the caller.
            Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.InsertCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Overloads Overridable Function Update(ByVal SiteID As String, ByVal ClientID As String, ByVal ExitDate As Global.System.Nullable(Of Date), ByVal TenancyProposalNo As Global.System.Nullable(Of Integer), ByVal DateSigned As Date, ByVal Createdby As String, ByVal DateCreated As Date, ByVal Original_TenancyNo As Integer, ByVal TenancyNo As Integer) As Integer
        ' Applies the same null checks and DBNull handling as Insert, writing to UpdateCommand
        ' parameters 0 to 6 in the same order.
        If (SiteID Is Nothing) Then
            Throw New Global.System.ArgumentNullException("SiteID")
        Else
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(SiteID, String)
        End If
        If (ClientID Is Nothing) Then
            Throw New Global.System.ArgumentNullException("ClientID")
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ClientID, String)
        End If
        If (ExitDate.HasValue = True) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ExitDate.Value, Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (TenancyProposalNo.HasValue = True) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TenancyProposalNo.Value, Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DateSigned, Date)
        If (Createdby Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Createdby")
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Createdby, String)
        End If
        Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DateCreated, Date)
        ' Original_TenancyNo picks the row to change. TenancyNo only feeds the trailing SELECT,
        ' and because that column is not in the SET list, the key itself is never changed.
        Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_TenancyNo, Integer)
        Me.Adapter.UpdateCommand.Parameters(8).Value = CType(TenancyNo, Integer)
        ' Uses the same open-if-needed and close-only-if-opened pattern as Delete and Insert.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
        If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.UpdateCommand.Connection.Open()
        End If
        Try
            ' Returns the rows the UPDATE changed, 0 when no row has Original_TenancyNo. The
            ' re-selected row is discarded, so for example Update(..., 5, 9) changes row 5 and
            ' does not read row 9.
            Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.UpdateCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Overloads Overridable Function Update(ByVal SiteID As String, ByVal ClientID As String, ByVal ExitDate As Global.System.Nullable(Of Date), ByVal TenancyProposalNo As Global.System.Nullable(Of Integer), ByVal DateSigned As Date, ByVal Createdby As String, ByVal DateCreated As Date, ByVal Original_TenancyNo As Integer) As Integer
        ' Passes Original_TenancyNo for both key parameters, so the WHERE clause and the trailing
        ' SELECT refer to the same row.
        Return Me.Update(SiteID, ClientID, ExitDate, TenancyProposalNo, DateSigned, Createdby, DateCreated, Original_TenancyNo, Original_TenancyNo)
    End Function

End Class
#End Region

End Namespace
