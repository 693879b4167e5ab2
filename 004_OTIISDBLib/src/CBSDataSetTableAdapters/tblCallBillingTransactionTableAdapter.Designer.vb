Option Strict Off
Option Explicit On

Namespace CBSDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblCallBillingTransactionTableAdapter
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
            tableMapping.DataSetTable = "tblCallBillingTransaction"
            tableMapping.ColumnMappings.Add("RefNo", "RefNo")
            tableMapping.ColumnMappings.Add("ClientID", "ClientID")
            tableMapping.ColumnMappings.Add("ClientCode", "ClientCode")
            tableMapping.ColumnMappings.Add("SiteID", "SiteID")
            tableMapping.ColumnMappings.Add("ItemID", "ItemID")
            tableMapping.ColumnMappings.Add("ItemCode", "ItemCode")
            tableMapping.ColumnMappings.Add("TransDate", "TransDate")
            tableMapping.ColumnMappings.Add("ChargeAmount", "ChargeAmount")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("Createdby", "Createdby")
            tableMapping.ColumnMappings.Add("DateEntered", "DateEntered")
            tableMapping.ColumnMappings.Add("Updatedby", "Updatedby")
            tableMapping.ColumnMappings.Add("LastUpdated", "LastUpdated")
            tableMapping.ColumnMappings.Add("Department", "Department")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[tblCallBillingTransaction] WHERE (([RefNo] = @Original_RefNo)"& _ 
                " AND ([ClientID] = @Original_ClientID) AND ([ClientCode] = @Original_ClientCode)"& _ 
                " AND ([SiteID] = @Original_SiteID) AND ([ItemID] = @Original_ItemID) AND ([ItemC"& _ 
                "ode] = @Original_ItemCode) AND ([TransDate] = @Original_TransDate) AND ([ChargeA"& _ 
                "mount] = @Original_ChargeAmount) AND ([Description] = @Original_Description) AND"& _ 
                " ([Createdby] = @Original_Createdby) AND ([DateEntered] = @Original_DateEntered)"& _ 
                " AND ([Updatedby] = @Original_Updatedby) AND ([LastUpdated] = @Original_LastUpda"& _ 
                "ted) AND ([Department] = @Original_Department))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RefNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RefNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClientID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClientCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SiteID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SiteID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TransDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TransDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChargeAmount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Description", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Createdby", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Createdby", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DateEntered", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateEntered", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Updatedby", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Updatedby", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastUpdated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdated", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Department", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Department", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[tblCallBillingTransaction] ([ClientID], [ClientCode], [SiteID]"& _ 
                ", [ItemID], [ItemCode], [TransDate], [ChargeAmount], [Description], [Createdby],"& _ 
                " [DateEntered], [Updatedby], [LastUpdated], [Department]) VALUES (@ClientID, @Cli"& _ 
                "entCode, @SiteID, @ItemID, @ItemCode, @TransDate, @ChargeAmount, @Description, @"& _ 
                "Createdby, @DateEntered, @Updatedby, @LastUpdated, @Department);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT R"& _ 
                "efNo, ClientID, ClientCode, SiteID, ItemID, ItemCode, TransDate, ChargeAmount, D"& _ 
                "escription, Createdby, DateEntered, Updatedby, LastUpdated, Department FROM tblC"& _ 
                "allBillingTransaction WHERE (RefNo = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClientID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClientCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SiteID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SiteID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TransDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TransDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChargeAmount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Description", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Createdby", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Createdby", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateEntered", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateEntered", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Updatedby", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Updatedby", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastUpdated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Department", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Department", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[tblCallBillingTransaction] SET [ClientID] = @ClientID, [ClientCode]"& _ 
                " = @ClientCode, [SiteID] = @SiteID, [ItemID] = @ItemID, [ItemCode] = @ItemCode, "& _ 
                "[TransDate] = @TransDate, [ChargeAmount] = @ChargeAmount, [Description] = @Descr"& _ 
                "iption, [Createdby] = @Createdby, [DateEntered] = @DateEntered, [Updatedby] = @U"& _ 
                "pdatedby, [LastUpdated] = @LastUpdated, [Department] = @Department WHERE (([RefN"& _ 
                "o] = @Original_RefNo) AND ([ClientID] = @Original_ClientID) AND ([ClientCode] = "& _ 
                "@Original_ClientCode) AND ([SiteID] = @Original_SiteID) AND ([ItemID] = @Origina"& _ 
                "l_ItemID) AND ([ItemCode] = @Original_ItemCode) AND ([TransDate] = @Original_Tra"& _ 
                "nsDate) AND ([ChargeAmount] = @Original_ChargeAmount) AND ([Description] = @Orig"& _ 
                "inal_Description) AND ([Createdby] = @Original_Createdby) AND ([DateEntered] = @"& _ 
                "Original_DateEntered) AND ([Updatedby] = @Original_Updatedby) AND ([LastUpdated]"& _ 
                " = @Original_LastUpdated) AND ([Department] = @Original_Department));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT "& _ 
                "RefNo, ClientID, ClientCode, SiteID, ItemID, ItemCode, TransDate, ChargeAmount, "& _ 
                "Description, Createdby, DateEntered, Updatedby, LastUpdated, Department FROM tblC"& _ 
                "allBillingTransaction WHERE (RefNo = @RefNo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClientID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClientCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SiteID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SiteID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TransDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TransDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChargeAmount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Description", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Createdby", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Createdby", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateEntered", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateEntered", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Updatedby", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Updatedby", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastUpdated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Department", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Department", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RefNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RefNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClientID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClientCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SiteID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SiteID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TransDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TransDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChargeAmount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Description", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Description", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Createdby", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Createdby", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DateEntered", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateEntered", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Updatedby", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Updatedby", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastUpdated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdated", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Department", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Department", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "RefNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT RefNo, ClientID, ClientCode, SiteID, ItemID, ItemCode, TransDate, ChargeAm"& _ 
                "ount, Description, Createdby, DateEntered, Updatedby, LastUpdated, Department FR"& _ 
                "OM dbo.tblCallBillingTransaction"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT t.RefNo, t.ClientID, t.ClientCode, t.SiteID, t.ItemID, t.ItemCode, t.TransD"& _ 
                "ate, t.ChargeAmount, t.Description, t.Createdby, t.DateEntered, t.Updatedby, t.Last"& _ 
                "Updated, t.Department "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.tblCallBillingTransaction t"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN dbo."& _ 
                "tblSite s on t.SiteID = s.SiteID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  s.LocationCode = @LocationCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LocationCode", Global.System.Data.SqlDbType.VarChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LocationCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As CBSDataSet.tblCallBillingTransactionDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As CBSDataSet.tblCallBillingTransactionDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As CBSDataSet.tblCallBillingTransactionDataTable = New CBSDataSet.tblCallBillingTransactionDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByLocationCode(ByVal dataTable As CBSDataSet.tblCallBillingTransactionDataTable, ByVal LocationCode As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (LocationCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LocationCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LocationCode,String)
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
        Public Overloads Overridable Function GetDataByLocationCode(ByVal LocationCode As String) As CBSDataSet.tblCallBillingTransactionDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (LocationCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LocationCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LocationCode,String)
            End If
            Dim dataTable As CBSDataSet.tblCallBillingTransactionDataTable = New CBSDataSet.tblCallBillingTransactionDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As CBSDataSet.tblCallBillingTransactionDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As CBSDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "tblCallBillingTransaction")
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
        Public Overloads Overridable Function Delete(ByVal Original_RefNo As Integer, ByVal Original_ClientID As String, ByVal Original_ClientCode As String, ByVal Original_SiteID As String, ByVal Original_ItemID As String, ByVal Original_ItemCode As String, ByVal Original_TransDate As Date, ByVal Original_ChargeAmount As Decimal, ByVal Original_Description As String, ByVal Original_Createdby As String, ByVal Original_DateEntered As Date, ByVal Original_Updatedby As String, ByVal Original_LastUpdated As Date, ByVal Original_Department As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_RefNo,Integer)
            If (Original_ClientID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ClientID")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ClientID,String)
            End If
            If (Original_ClientCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ClientCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ClientCode,String)
            End If
            If (Original_SiteID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SiteID")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_SiteID,String)
            End If
            If (Original_ItemID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemID")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ItemID,String)
            End If
            If (Original_ItemCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ItemCode,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_TransDate,Date)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ChargeAmount,Decimal)
            If (Original_Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Description")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Description,String)
            End If
            If (Original_Createdby Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Createdby")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Createdby,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_DateEntered,Date)
            If (Original_Updatedby Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Updatedby")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Updatedby,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_LastUpdated,Date)
            If (Original_Department Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Department")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Department,String)
            End If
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
        Public Overloads Overridable Function Insert(ByVal ClientID As String, ByVal ClientCode As String, ByVal SiteID As String, ByVal ItemID As String, ByVal ItemCode As String, ByVal TransDate As Date, ByVal ChargeAmount As Decimal, ByVal Description As String, ByVal Createdby As String, ByVal DateEntered As Date, ByVal Updatedby As String, ByVal LastUpdated As Date, ByVal Department As String) As Integer
            If (ClientID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClientID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ClientID,String)
            End If
            If (ClientCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClientCode")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ClientCode,String)
            End If
            If (SiteID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SiteID")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SiteID,String)
            End If
            If (ItemID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemID")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ItemID,String)
            End If
            If (ItemCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemCode")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ItemCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(TransDate,Date)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(ChargeAmount,Decimal)
            If (Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Description")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Description,String)
            End If
            If (Createdby Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Createdby")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Createdby,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(DateEntered,Date)
            If (Updatedby Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Updatedby")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Updatedby,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(LastUpdated,Date)
            If (Department Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Department")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Department,String)
            End If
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
        Public Overloads Overridable Function Update(ByVal ClientID As String, ByVal ClientCode As String, ByVal SiteID As String, ByVal ItemID As String, ByVal ItemCode As String, ByVal TransDate As Date, ByVal ChargeAmount As Decimal, ByVal Description As String, ByVal Createdby As String, ByVal DateEntered As Date, ByVal Updatedby As String, ByVal LastUpdated As Date, ByVal Department As String, ByVal Original_RefNo As Integer, ByVal Original_ClientID As String, ByVal Original_ClientCode As String, ByVal Original_SiteID As String, ByVal Original_ItemID As String, ByVal Original_ItemCode As String, ByVal Original_TransDate As Date, ByVal Original_ChargeAmount As Decimal, ByVal Original_Description As String, ByVal Original_Createdby As String, ByVal Original_DateEntered As Date, ByVal Original_Updatedby As String, ByVal Original_LastUpdated As Date, ByVal Original_Department As String, ByVal RefNo As Integer) As Integer
            If (ClientID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClientID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ClientID,String)
            End If
            If (ClientCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClientCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ClientCode,String)
            End If
            If (SiteID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SiteID")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SiteID,String)
            End If
            If (ItemID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemID")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ItemID,String)
            End If
            If (ItemCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ItemCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(TransDate,Date)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ChargeAmount,Decimal)
            If (Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Description")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Description,String)
            End If
            If (Createdby Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Createdby")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Createdby,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(DateEntered,Date)
            If (Updatedby Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Updatedby")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Updatedby,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(LastUpdated,Date)
            If (Department Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Department")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Department,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_RefNo,Integer)
            If (Original_ClientID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ClientID")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_ClientID,String)
            End If
            If (Original_ClientCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ClientCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_ClientCode,String)
            End If
            If (Original_SiteID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SiteID")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_SiteID,String)
            End If
            If (Original_ItemID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemID")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_ItemID,String)
            End If
            If (Original_ItemCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_ItemCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_TransDate,Date)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_ChargeAmount,Decimal)
            If (Original_Description Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Description")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Description,String)
            End If
            If (Original_Createdby Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Createdby")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Createdby,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_DateEntered,Date)
            If (Original_Updatedby Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Updatedby")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Updatedby,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_LastUpdated,Date)
            If (Original_Department Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Department")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Department,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(RefNo,Integer)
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
        Public Overloads Overridable Function Update(ByVal ClientID As String, ByVal ClientCode As String, ByVal SiteID As String, ByVal ItemID As String, ByVal ItemCode As String, ByVal TransDate As Date, ByVal ChargeAmount As Decimal, ByVal Description As String, ByVal Createdby As String, ByVal DateEntered As Date, ByVal Updatedby As String, ByVal LastUpdated As Date, ByVal Department As String, ByVal Original_RefNo As Integer, ByVal Original_ClientID As String, ByVal Original_ClientCode As String, ByVal Original_SiteID As String, ByVal Original_ItemID As String, ByVal Original_ItemCode As String, ByVal Original_TransDate As Date, ByVal Original_ChargeAmount As Decimal, ByVal Original_Description As String, ByVal Original_Createdby As String, ByVal Original_DateEntered As Date, ByVal Original_Updatedby As String, ByVal Original_LastUpdated As Date, ByVal Original_Department As String) As Integer
            Return Me.Update(ClientID, ClientCode, SiteID, ItemID, ItemCode, TransDate, ChargeAmount, Description, Createdby, DateEntered, Updatedby, LastUpdated, Department, Original_RefNo, Original_ClientID, Original_ClientCode, Original_SiteID, Original_ItemID, Original_ItemCode, Original_TransDate, Original_ChargeAmount, Original_Description, Original_Createdby, Original_DateEntered, Original_Updatedby, Original_LastUpdated, Original_Department, Original_RefNo)
        End Function
    End Class
    
End Namespace
