Namespace CBSDataSetTableAdapters
	
	<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.ComponentModel.ToolboxItem(true),  _
	 Global.System.ComponentModel.DataObjectAttribute(true),  _
	 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
		", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
	 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
	Public Class tblExtensionTableAdapter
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
			tableMapping.DataSetTable = "tblExtension"
			tableMapping.ColumnMappings.Add("ExtensionNo", "ExtensionNo")
			tableMapping.ColumnMappings.Add("LocationCode", "LocationCode")
			tableMapping.ColumnMappings.Add("AllocatedTo", "AllocatedTo")
			tableMapping.ColumnMappings.Add("IsInterceptNo", "IsInterceptNo")
			tableMapping.ColumnMappings.Add("ItemID", "ItemID")
			tableMapping.ColumnMappings.Add("Active", "Active")
			tableMapping.ColumnMappings.Add("ExtensionPrefix", "ExtensionPrefix")
			tableMapping.ColumnMappings.Add("SiteID", "SiteID")
			Me._adapter.TableMappings.Add(tableMapping)
			Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.DeleteCommand.Connection = Me.Connection
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[tblExtension] WHERE (([ExtensionNo] = @Original_ExtensionNo) AN"& _ 
				"D ([LocationCode] = @Original_LocationCode) AND ((@IsNull_AllocatedTo = 1 AND [A"& _ 
				"llocatedTo] IS NULL) OR ([AllocatedTo] = @Original_AllocatedTo)) AND ([IsInterce"& _ 
				"ptNo] = @Original_IsInterceptNo) AND ([ItemID] = @Original_ItemID) AND ([Active] "& _ 
				"= @Original_Active) AND ((@IsNull_ExtensionPrefix = 1 AND [ExtensionPrefix] IS N"& _ 
				"ULL) OR ([ExtensionPrefix] = @Original_ExtensionPrefix)) AND ((@IsNull_SiteID = "& _ 
				"1 AND [SiteID] IS NULL) OR ([SiteID] = @Original_SiteID)))"
			Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExtensionNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LocationCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LocationCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AllocatedTo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllocatedTo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AllocatedTo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllocatedTo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsInterceptNo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsInterceptNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Active", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Active", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ExtensionPrefix", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionPrefix", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExtensionPrefix", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionPrefix", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SiteID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SiteID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SiteID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SiteID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.InsertCommand.Connection = Me.Connection
			Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[tblExtension] ([ExtensionNo], [LocationCode], [AllocatedTo], ["& _ 
				"IsInterceptNo], [ItemID], [Active], [ExtensionPrefix], [SiteID]) VALUES (@Extens"& _ 
				"ionNo, @LocationCode, @AllocatedTo, @IsInterceptNo, @ItemID, @Active, @Extension"& _ 
				"Prefix, @SiteID);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ExtensionNo, LocationCode, AllocatedTo, IsInterceptNo, ItemID,"& _ 
				" Active, ExtensionPrefix, SiteID FROM tblExtension WHERE (ExtensionNo = @Extensio"& _ 
				"nNo) AND (LocationCode = @LocationCode)"
			Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExtensionNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LocationCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LocationCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AllocatedTo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllocatedTo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsInterceptNo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsInterceptNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Active", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Active", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExtensionPrefix", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionPrefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SiteID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SiteID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.UpdateCommand.Connection = Me.Connection
			Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[tblExtension] SET [ExtensionNo] = @ExtensionNo, [LocationCode] = @L"& _ 
				"ocationCode, [AllocatedTo] = @AllocatedTo, [IsInterceptNo] = @IsInterceptNo, [It"& _ 
				"emID] = @ItemID, [Active] = @Active, [ExtensionPrefix] = @ExtensionPrefix, [Site"& _ 
				"ID] = @SiteID WHERE (([ExtensionNo] = @Original_ExtensionNo) AND ([LocationCode]"& _ 
				" = @Original_LocationCode) AND ((@IsNull_AllocatedTo = 1 AND [AllocatedTo] IS NU"& _ 
				"LL) OR ([AllocatedTo] = @Original_AllocatedTo)) AND ([IsInterceptNo] = @Original"& _ 
				"_IsInterceptNo) AND ([ItemID] = @Original_ItemID) AND ([Active] = @Original_Acti"& _ 
				"ve) AND ((@IsNull_ExtensionPrefix = 1 AND [ExtensionPrefix] IS NULL) OR ([Extens"& _ 
				"ionPrefix] = @Original_ExtensionPrefix)) AND ((@IsNull_SiteID = 1 AND [SiteID] I"& _ 
				"S NULL) OR ([SiteID] = @Original_SiteID)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ExtensionNo, LocationCode, AllocatedTo"& _ 
				", IsInterceptNo, ItemID, Active, ExtensionPrefix, SiteID FROM tblExtension WHERE"& _ 
				" (ExtensionNo = @ExtensionNo) AND (LocationCode = @LocationCode)"
			Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExtensionNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LocationCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LocationCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AllocatedTo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllocatedTo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsInterceptNo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsInterceptNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Active", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Active", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExtensionPrefix", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionPrefix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SiteID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SiteID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExtensionNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LocationCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LocationCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AllocatedTo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllocatedTo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AllocatedTo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllocatedTo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsInterceptNo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsInterceptNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Active", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Active", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ExtensionPrefix", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionPrefix", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExtensionPrefix", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExtensionPrefix", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SiteID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SiteID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SiteID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SiteID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
			Me._commandCollection(0).CommandText = "SELECT ExtensionNo, LocationCode, AllocatedTo, IsInterceptNo, ItemID, Active, Exte"& _ 
				"nsionPrefix, SiteID FROM dbo.tblExtension"
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
			Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
			Me._commandCollection(1).Connection = Me.Connection
			Me._commandCollection(1).CommandText = "SELECT ExtensionNo, LocationCode, AllocatedTo, IsInterceptNo, ItemID, Active, Exte"& _ 
				"nsionPrefix, SiteID FROM dbo.tblExtension"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   LocationCode = @L"& _ 
				"ocationCode"
			Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
			Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LocationCode", Global.System.Data.SqlDbType.VarChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, "LocationCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overloads Overridable Function Fill(ByVal dataTable As CBSDataSet.tblExtensionDataTable) As Integer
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
		Public Overloads Overridable Function GetData() As CBSDataSet.tblExtensionDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Dim dataTable As CBSDataSet.tblExtensionDataTable = New CBSDataSet.tblExtensionDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
		Public Overloads Overridable Function FillByLocationCode(ByVal dataTable As CBSDataSet.tblExtensionDataTable, ByVal LocationCode As String) As Integer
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
		Public Overloads Overridable Function GetDataByLocationCode(ByVal LocationCode As String) As CBSDataSet.tblExtensionDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(1)
			If (LocationCode Is Nothing) Then
				Throw New Global.System.ArgumentNullException("LocationCode")
			Else
				Me.Adapter.SelectCommand.Parameters(0).Value = CType(LocationCode,String)
			End If
			Dim dataTable As CBSDataSet.tblExtensionDataTable = New CBSDataSet.tblExtensionDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataTable As CBSDataSet.tblExtensionDataTable) As Integer
			Return Me.Adapter.Update(dataTable)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataSet As CBSDataSet) As Integer
			Return Me.Adapter.Update(dataSet, "tblExtension")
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
		Public Overloads Overridable Function Delete(ByVal Original_ExtensionNo As String, ByVal Original_LocationCode As String, ByVal Original_AllocatedTo As String, ByVal Original_IsInterceptNo As Boolean, ByVal Original_ItemID As String, ByVal Original_Active As Boolean, ByVal Original_ExtensionPrefix As String, ByVal Original_SiteID As String) As Integer
			If (Original_ExtensionNo Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_ExtensionNo")
			Else
				Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ExtensionNo,String)
			End If
			If (Original_LocationCode Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_LocationCode")
			Else
				Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_LocationCode,String)
			End If
			If (Original_AllocatedTo Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_AllocatedTo,String)
			End If
			Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_IsInterceptNo,Boolean)
			If (Original_ItemID Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_ItemID")
			Else
				Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ItemID,String)
			End If
			Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Active,Boolean)
			If (Original_ExtensionPrefix Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ExtensionPrefix,String)
			End If
			If (Original_SiteID Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_SiteID,String)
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
		Public Overloads Overridable Function Insert(ByVal ExtensionNo As String, ByVal LocationCode As String, ByVal AllocatedTo As String, ByVal IsInterceptNo As Boolean, ByVal ItemID As String, ByVal Active As Boolean, ByVal ExtensionPrefix As String, ByVal SiteID As String) As Integer
			If (ExtensionNo Is Nothing) Then
				Throw New Global.System.ArgumentNullException("ExtensionNo")
			Else
				Me.Adapter.InsertCommand.Parameters(0).Value = CType(ExtensionNo,String)
			End If
			If (LocationCode Is Nothing) Then
				Throw New Global.System.ArgumentNullException("LocationCode")
			Else
				Me.Adapter.InsertCommand.Parameters(1).Value = CType(LocationCode,String)
			End If
			If (AllocatedTo Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(2).Value = CType(AllocatedTo,String)
			End If
			Me.Adapter.InsertCommand.Parameters(3).Value = CType(IsInterceptNo,Boolean)
			If (ItemID Is Nothing) Then
				Throw New Global.System.ArgumentNullException("ItemID")
			Else
				Me.Adapter.InsertCommand.Parameters(4).Value = CType(ItemID,String)
			End If
			Me.Adapter.InsertCommand.Parameters(5).Value = CType(Active,Boolean)
			If (ExtensionPrefix Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(6).Value = CType(ExtensionPrefix,String)
			End If
			If (SiteID Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(7).Value = CType(SiteID,String)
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
		Public Overloads Overridable Function Update(ByVal ExtensionNo As String, ByVal LocationCode As String, ByVal AllocatedTo As String, ByVal IsInterceptNo As Boolean, ByVal ItemID As String, ByVal Active As Boolean, ByVal ExtensionPrefix As String, ByVal SiteID As String, ByVal Original_ExtensionNo As String, ByVal Original_LocationCode As String, ByVal Original_AllocatedTo As String, ByVal Original_IsInterceptNo As Boolean, ByVal Original_ItemID As String, ByVal Original_Active As Boolean, ByVal Original_ExtensionPrefix As String, ByVal Original_SiteID As String) As Integer
			If (ExtensionNo Is Nothing) Then
				Throw New Global.System.ArgumentNullException("ExtensionNo")
			Else
				Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ExtensionNo,String)
			End If
			If (LocationCode Is Nothing) Then
				Throw New Global.System.ArgumentNullException("LocationCode")
			Else
				Me.Adapter.UpdateCommand.Parameters(1).Value = CType(LocationCode,String)
			End If
			If (AllocatedTo Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AllocatedTo,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(3).Value = CType(IsInterceptNo,Boolean)
			If (ItemID Is Nothing) Then
				Throw New Global.System.ArgumentNullException("ItemID")
			Else
				Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ItemID,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Active,Boolean)
			If (ExtensionPrefix Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ExtensionPrefix,String)
			End If
			If (SiteID Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(7).Value = CType(SiteID,String)
			End If
			If (Original_ExtensionNo Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_ExtensionNo")
			Else
				Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_ExtensionNo,String)
			End If
			If (Original_LocationCode Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_LocationCode")
			Else
				Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_LocationCode,String)
			End If
			If (Original_AllocatedTo Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_AllocatedTo,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_IsInterceptNo,Boolean)
			If (Original_ItemID Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_ItemID")
			Else
				Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_ItemID,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Active,Boolean)
			If (Original_ExtensionPrefix Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_ExtensionPrefix,String)
			End If
			If (Original_SiteID Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_SiteID,String)
			End If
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
		Public Overloads Overridable Function Update(ByVal AllocatedTo As String, ByVal IsInterceptNo As Boolean, ByVal ItemID As String, ByVal Active As Boolean, ByVal ExtensionPrefix As String, ByVal SiteID As String, ByVal Original_ExtensionNo As String, ByVal Original_LocationCode As String, ByVal Original_AllocatedTo As String, ByVal Original_IsInterceptNo As Boolean, ByVal Original_ItemID As String, ByVal Original_Active As Boolean, ByVal Original_ExtensionPrefix As String, ByVal Original_SiteID As String) As Integer
			Return Me.Update(Original_ExtensionNo, Original_LocationCode, AllocatedTo, IsInterceptNo, ItemID, Active, ExtensionPrefix, SiteID, Original_ExtensionNo, Original_LocationCode, Original_AllocatedTo, Original_IsInterceptNo, Original_ItemID, Original_Active, Original_ExtensionPrefix, Original_SiteID)
		End Function
	End Class
	
End Namespace
