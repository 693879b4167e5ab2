Imports System.Data
Imports System.Data.SqlClient
Imports System.Xml

''' <summary>
''' Data-access component for the call-billing tables, built on one SqlConnection and a set of
''' designer-made SqlDataAdapters. Reads fill either an untyped DataSet, which is then merged into
''' OTIISCBSDataSet, or a typed CBSDataSet filtered by location; both then get their DataRelations
''' from BuildRelationship. Writes go through seven adapters, or through hand-built credit-note
''' commands, that share the transaction started by BeginTransaction. An instance holds one
''' connection and one trans reference, so its write methods work one transaction at a time.
''' </summary>
Public Class OTIISCBSDB
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    ''' <summary>
    ''' The container takes ownership and disposes this component along with its other members.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' MyClass.New() runs this class's own parameterless constructor, so the designer objects
        ' exist and the config-file connection string is loaded before the component joins the
        ' container.
        MyClass.New()
        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub
    ''' <summary>
    ''' Builds the designer objects, then loads the connection string from OTIISConfig.xml. An
    ''' unreadable config file makes construction throw.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent because it assigns SqlConnection1.ConnectionString, and
        ' SqlConnection1 exists only after that call. It replaces the settings-based string that
        ' InitializeComponent put on the connection.
        SetConnectionString()
    End Sub
    ''' <summary>
    ''' InitializeComponent must run first because it creates SqlConnection1, which the property
    ''' setter then overwrites.
    ''' </summary>
    Public Sub New(ByVal ConnectionString As String)
        InitializeComponent()
        ' Goes through the property setter, so _ConnString and SqlConnection1 both receive the
        ' argument and the config file is not read. If the argument is Nothing, _ConnString stays
        ' Nothing and the first Get of the property reads the file.
        Me.ConnectionString = ConnectionString
    End Sub
    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed objects are released only on an explicit Dispose; a finalizer call (disposing
        ' False) goes straight to the base class.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            ' Disposing the connection also closes it if it is still open, for example after
            ' SaveChanges or a credit-note method, which open it and leave it open.
            If Not (SqlConnection1 Is Nothing) Then
                SqlConnection1.Dispose()
            End If
        End If
        ' Runs after the connection is released, so the base component's own cleanup comes last.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OTIISCBSDB))
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection
        Me.sdaAccountPeriod = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.sdaActivityGroup = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.sdaCallBillingTransaction = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.sdaCBSBillCode = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand4 = New System.Data.SqlClient.SqlCommand
        Me.sdaCBSClient = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand5 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand
        Me.sdaCBSTeamAllocation = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand6 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand3 = New System.Data.SqlClient.SqlCommand
        Me.sdaCBSTeamMaster = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand7 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand4 = New System.Data.SqlClient.SqlCommand
        Me.sdaCBSVariationData = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand5 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand5 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand8 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand5 = New System.Data.SqlClient.SqlCommand
        Me.sdaCity = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand9 = New System.Data.SqlClient.SqlCommand
        Me.sdaClient = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand10 = New System.Data.SqlClient.SqlCommand
        Me.sdaClientDepartment = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand11 = New System.Data.SqlClient.SqlCommand
        Me.sdaCompany = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand12 = New System.Data.SqlClient.SqlCommand
        Me.sdaContact = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand13 = New System.Data.SqlClient.SqlCommand
        Me.sdaCountry = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand14 = New System.Data.SqlClient.SqlCommand
        Me.sdaDepartment = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand6 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand6 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand15 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand6 = New System.Data.SqlClient.SqlCommand
        Me.sdaExtension = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand16 = New System.Data.SqlClient.SqlCommand
        Me.sdaExtensionAllocation = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand17 = New System.Data.SqlClient.SqlCommand
        Me.sdaExtensionDivert = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand18 = New System.Data.SqlClient.SqlCommand
        Me.sdaItemMaster = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand19 = New System.Data.SqlClient.SqlCommand
        Me.sdaLocation = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand20 = New System.Data.SqlClient.SqlCommand
        Me.sdaSite = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand21 = New System.Data.SqlClient.SqlCommand
        Me.sdaTax = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand22 = New System.Data.SqlClient.SqlCommand
        Me.sdaTaxRate = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand23 = New System.Data.SqlClient.SqlCommand
        Me.sdaInvoiceGroup = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand24 = New System.Data.SqlClient.SqlCommand
        Me.sdaCreditNote = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand = New System.Data.SqlClient.SqlCommand
        Me.sdaCreditNoteAllocation = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand5 = New System.Data.SqlClient.SqlCommand
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString
        Me.SqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'sdaAccountPeriod
        '
        Me.sdaAccountPeriod.SelectCommand = Me.SqlSelectCommand1
        Me.sdaAccountPeriod.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblAccountPeriod", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("PeriodCode", "PeriodCode"), New System.Data.Common.DataColumnMapping("SiteID", "SiteID"), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("EndDate", "EndDate"), New System.Data.Common.DataColumnMapping("PeriodStatus", "PeriodStatus")})})
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "SELECT PeriodCode, SiteID, StartDate, EndDate, PeriodStatus FROM tblAccountPeriod"
        Me.SqlSelectCommand1.Connection = Me.SqlConnection1
        '
        'sdaActivityGroup
        '
        Me.sdaActivityGroup.SelectCommand = Me.SqlSelectCommand2
        Me.sdaActivityGroup.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblActivityGroup", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ActivityID", "ActivityID"), New System.Data.Common.DataColumnMapping("Code", "Code"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("InvoiceID", "InvoiceID")})})
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "SELECT ActivityID, Code, Description, InvoiceID FROM tblActivityGroup"
        Me.SqlSelectCommand2.Connection = Me.SqlConnection1
        '
        'sdaCallBillingTransaction
        '
        Me.sdaCallBillingTransaction.DeleteCommand = Me.SqlDeleteCommand1
        Me.sdaCallBillingTransaction.InsertCommand = Me.SqlInsertCommand1
        Me.sdaCallBillingTransaction.SelectCommand = Me.SqlSelectCommand3
        Me.sdaCallBillingTransaction.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblCallBillingTransaction", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping("ClientID", "ClientID"), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping("SiteID", "SiteID"), New System.Data.Common.DataColumnMapping("ItemID", "ItemID"), New System.Data.Common.DataColumnMapping("ItemCode", "ItemCode"), New System.Data.Common.DataColumnMapping("TransDate", "TransDate"), New System.Data.Common.DataColumnMapping("ChargeAmount", "ChargeAmount"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("Createdby", "Createdby"), New System.Data.Common.DataColumnMapping("DateEntered", "DateEntered"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Department", "Department")})})
        Me.sdaCallBillingTransaction.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "DELETE FROM tblCallBillingTransaction WHERE (RefNo = @Original_RefNo)"
        Me.SqlDeleteCommand1.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = resources.GetString("SqlInsertCommand1.CommandText")
        Me.SqlInsertCommand1.Connection = Me.SqlConnection1
        Me.SqlInsertCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, "ClientID"), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, "SiteID"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, "ItemID"), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@TransDate", System.Data.SqlDbType.DateTime, 8, "TransDate"), New System.Data.SqlClient.SqlParameter("@ChargeAmount", System.Data.SqlDbType.Money, 8, "ChargeAmount"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 300, "Description"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, "Createdby"), New System.Data.SqlClient.SqlParameter("@DateEntered", System.Data.SqlDbType.DateTime, 8, "DateEntered"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Department", System.Data.SqlDbType.VarChar, 9, "Department")})
        '
        'SqlSelectCommand3
        '
        Me.SqlSelectCommand3.CommandText = "SELECT RefNo, ClientID, ClientCode, SiteID, ItemID, ItemCode, TransDate, ChargeAm" & _
            "ount, Description, Createdby, DateEntered, Updatedby, LastUpdated, Department FR" & _
            "OM tblCallBillingTransaction"
        Me.SqlSelectCommand3.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = resources.GetString("SqlUpdateCommand1.CommandText")
        Me.SqlUpdateCommand1.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, "ClientID"), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, "SiteID"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, "ItemID"), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@TransDate", System.Data.SqlDbType.DateTime, 8, "TransDate"), New System.Data.SqlClient.SqlParameter("@ChargeAmount", System.Data.SqlDbType.Money, 8, "ChargeAmount"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 300, "Description"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, "Createdby"), New System.Data.SqlClient.SqlParameter("@DateEntered", System.Data.SqlDbType.DateTime, 8, "DateEntered"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Department", System.Data.SqlDbType.VarChar, 9, "Department"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo")})
        '
        'sdaCBSBillCode
        '
        Me.sdaCBSBillCode.SelectCommand = Me.SqlSelectCommand4
        Me.sdaCBSBillCode.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblCBSBillCode", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CBSBillCode", "CBSBillCode"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        '
        'SqlSelectCommand4
        '
        Me.SqlSelectCommand4.CommandText = "SELECT CBSBillCode, Description FROM tblCBSBillCode"
        Me.SqlSelectCommand4.Connection = Me.SqlConnection1
        '
        'sdaCBSClient
        '
        Me.sdaCBSClient.DeleteCommand = Me.SqlDeleteCommand2
        Me.sdaCBSClient.InsertCommand = Me.SqlInsertCommand2
        Me.sdaCBSClient.SelectCommand = Me.SqlSelectCommand5
        Me.sdaCBSClient.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblCBSClient", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("DepartmentCode", "DepartmentCode"), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("SiteID", "SiteID"), New System.Data.Common.DataColumnMapping("ContactNo", "ContactNo"), New System.Data.Common.DataColumnMapping("CBSCode", "CBSCode"), New System.Data.Common.DataColumnMapping("OrgName", "OrgName")})})
        Me.sdaCBSClient.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "DELETE FROM tblCBSClient WHERE (CBSCode = @Original_CBSCode) AND (SiteID = @Origin" & _
            "al_SiteID)"
        Me.SqlDeleteCommand2.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CBSCode", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CBSCode", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = resources.GetString("SqlInsertCommand2.CommandText")
        Me.SqlInsertCommand2.Connection = Me.SqlConnection1
        Me.SqlInsertCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, "DepartmentCode"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, "SiteID"), New System.Data.SqlClient.SqlParameter("@CBSCode", System.Data.SqlDbType.VarChar, 5, "CBSCode"), New System.Data.SqlClient.SqlParameter("@OrgName", System.Data.SqlDbType.VarChar, 100, "OrgName")})
        '
        'SqlSelectCommand5
        '
        Me.SqlSelectCommand5.CommandText = "SELECT DepartmentCode, StartDate, SiteID, ContactNo, CBSCode, OrgName FROM tblCB" & _
            "SClient"
        Me.SqlSelectCommand5.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = resources.GetString("SqlUpdateCommand2.CommandText")
        Me.SqlUpdateCommand2.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, "DepartmentCode"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, "SiteID"), New System.Data.SqlClient.SqlParameter("@CBSCode", System.Data.SqlDbType.VarChar, 5, "CBSCode"), New System.Data.SqlClient.SqlParameter("@OrgName", System.Data.SqlDbType.VarChar, 100, "OrgName"), New System.Data.SqlClient.SqlParameter("@Original_CBSCode", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CBSCode", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaCBSTeamAllocation
        '
        Me.sdaCBSTeamAllocation.DeleteCommand = Me.SqlDeleteCommand3
        Me.sdaCBSTeamAllocation.InsertCommand = Me.SqlInsertCommand3
        Me.sdaCBSTeamAllocation.SelectCommand = Me.SqlSelectCommand6
        Me.sdaCBSTeamAllocation.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblCBSTeamAllocation", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping("LocationCode", "LocationCode"), New System.Data.Common.DataColumnMapping("ExtensionNo", "ExtensionNo"), New System.Data.Common.DataColumnMapping("CBSCode", "CBSCode"), New System.Data.Common.DataColumnMapping("SiteID", "SiteID"), New System.Data.Common.DataColumnMapping("DepartmentCode", "DepartmentCode"), New System.Data.Common.DataColumnMapping("ContactName", "ContactName"), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("EndDate", "EndDate"), New System.Data.Common.DataColumnMapping("ContactNo", "ContactNo")})})
        Me.sdaCBSTeamAllocation.UpdateCommand = Me.SqlUpdateCommand3
        '
        'SqlDeleteCommand3
        '
        Me.SqlDeleteCommand3.CommandText = "DELETE FROM tblCBSTeamAllocation WHERE (RefNo = @Original_RefNo)"
        Me.SqlDeleteCommand3.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand3.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand3
        '
        Me.SqlInsertCommand3.CommandText = resources.GetString("SqlInsertCommand3.CommandText")
        Me.SqlInsertCommand3.Connection = Me.SqlConnection1
        Me.SqlInsertCommand3.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 5, "LocationCode"), New System.Data.SqlClient.SqlParameter("@ExtensionNo", System.Data.SqlDbType.VarChar, 4, "ExtensionNo"), New System.Data.SqlClient.SqlParameter("@CBSCode", System.Data.SqlDbType.VarChar, 6, "CBSCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, "SiteID"), New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, "DepartmentCode"), New System.Data.SqlClient.SqlParameter("@ContactName", System.Data.SqlDbType.VarChar, 100, "ContactName"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@EndDate", System.Data.SqlDbType.DateTime, 8, "EndDate"), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, "ContactNo")})
        '
        'SqlSelectCommand6
        '
        Me.SqlSelectCommand6.CommandText = "SELECT RefNo, LocationCode, ExtensionNo, CBSCode, SiteID, DepartmentCode, Contact" & _
            "Name, StartDate, EndDate, ContactNo FROM tblCBSTeamAllocation"
        Me.SqlSelectCommand6.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand3
        '
        Me.SqlUpdateCommand3.CommandText = resources.GetString("SqlUpdateCommand3.CommandText")
        Me.SqlUpdateCommand3.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand3.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 5, "LocationCode"), New System.Data.SqlClient.SqlParameter("@ExtensionNo", System.Data.SqlDbType.VarChar, 4, "ExtensionNo"), New System.Data.SqlClient.SqlParameter("@CBSCode", System.Data.SqlDbType.VarChar, 6, "CBSCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, "SiteID"), New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, "DepartmentCode"), New System.Data.SqlClient.SqlParameter("@ContactName", System.Data.SqlDbType.VarChar, 100, "ContactName"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@EndDate", System.Data.SqlDbType.DateTime, 8, "EndDate"), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, "ContactNo"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo")})
        '
        'sdaCBSTeamMaster
        '
        Me.sdaCBSTeamMaster.DeleteCommand = Me.SqlDeleteCommand4
        Me.sdaCBSTeamMaster.InsertCommand = Me.SqlInsertCommand4
        Me.sdaCBSTeamMaster.SelectCommand = Me.SqlSelectCommand7
        Me.sdaCBSTeamMaster.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblCBSTeamMaster", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CBSTeamID", "CBSTeamID"), New System.Data.Common.DataColumnMapping("DepartmentCode", "DepartmentCode"), New System.Data.Common.DataColumnMapping("OrgName", "OrgName")})})
        Me.sdaCBSTeamMaster.UpdateCommand = Me.SqlUpdateCommand4
        '
        'SqlDeleteCommand4
        '
        Me.SqlDeleteCommand4.CommandText = "DELETE FROM tblCBSTeamMaster WHERE (CBSTeamID = @Original_CBSTeamID)"
        Me.SqlDeleteCommand4.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand4.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CBSTeamID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CBSTeamID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand4
        '
        Me.SqlInsertCommand4.CommandText = resources.GetString("SqlInsertCommand4.CommandText")
        Me.SqlInsertCommand4.Connection = Me.SqlConnection1
        Me.SqlInsertCommand4.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CBSTeamID", System.Data.SqlDbType.VarChar, 5, "CBSTeamID"), New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, "DepartmentCode"), New System.Data.SqlClient.SqlParameter("@OrgName", System.Data.SqlDbType.VarChar, 100, "OrgName")})
        '
        'SqlSelectCommand7
        '
        Me.SqlSelectCommand7.CommandText = "SELECT CBSTeamID, DepartmentCode, OrgName FROM tblCBSTeamMaster"
        Me.SqlSelectCommand7.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand4
        '
        Me.SqlUpdateCommand4.CommandText = resources.GetString("SqlUpdateCommand4.CommandText")
        Me.SqlUpdateCommand4.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand4.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CBSTeamID", System.Data.SqlDbType.VarChar, 5, "CBSTeamID"), New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, "DepartmentCode"), New System.Data.SqlClient.SqlParameter("@OrgName", System.Data.SqlDbType.VarChar, 100, "OrgName"), New System.Data.SqlClient.SqlParameter("@Original_CBSTeamID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CBSTeamID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaCBSVariationData
        '
        Me.sdaCBSVariationData.DeleteCommand = Me.SqlDeleteCommand5
        Me.sdaCBSVariationData.InsertCommand = Me.SqlInsertCommand5
        Me.sdaCBSVariationData.SelectCommand = Me.SqlSelectCommand8
        Me.sdaCBSVariationData.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblCBSVariationData", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ClientID", "ClientID"), New System.Data.Common.DataColumnMapping("PeriodCode", "PeriodCode"), New System.Data.Common.DataColumnMapping("CBSBillCode", "CBSBillCode")})})
        Me.sdaCBSVariationData.UpdateCommand = Me.SqlUpdateCommand5
        '
        'SqlDeleteCommand5
        '
        Me.SqlDeleteCommand5.CommandText = "DELETE FROM tblCBSVariationData WHERE (ClientID = @Original_ClientID) AND (Period" & _
            "Code = @Original_PeriodCode)"
        Me.SqlDeleteCommand5.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand5.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ClientID", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PeriodCode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand5
        '
        Me.SqlInsertCommand5.CommandText = resources.GetString("SqlInsertCommand5.CommandText")
        Me.SqlInsertCommand5.Connection = Me.SqlConnection1
        Me.SqlInsertCommand5.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, "ClientID"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, "PeriodCode"), New System.Data.SqlClient.SqlParameter("@CBSBillCode", System.Data.SqlDbType.Int, 4, "CBSBillCode")})
        '
        'SqlSelectCommand8
        '
        Me.SqlSelectCommand8.CommandText = "SELECT ClientID, PeriodCode, CBSBillCode FROM tblCBSVariationData"
        Me.SqlSelectCommand8.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand5
        '
        Me.SqlUpdateCommand5.CommandText = resources.GetString("SqlUpdateCommand5.CommandText")
        Me.SqlUpdateCommand5.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand5.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, "ClientID"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, "PeriodCode"), New System.Data.SqlClient.SqlParameter("@CBSBillCode", System.Data.SqlDbType.Int, 4, "CBSBillCode"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ClientID", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PeriodCode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaCity
        '
        Me.sdaCity.SelectCommand = Me.SqlSelectCommand9
        Me.sdaCity.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblCity", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CityCode", "CityCode"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("CountryCode", "CountryCode")})})
        '
        'SqlSelectCommand9
        '
        Me.SqlSelectCommand9.CommandText = "SELECT CityCode, Description, CountryCode FROM tblCity"
        Me.SqlSelectCommand9.Connection = Me.SqlConnection1
        '
        'sdaClient
        '
        Me.sdaClient.SelectCommand = Me.SqlSelectCommand10
        Me.sdaClient.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblClient", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ClientID", "ClientID"), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping("CompanyName", "CompanyName"), New System.Data.Common.DataColumnMapping("DefaultSite", "DefaultSite"), New System.Data.Common.DataColumnMapping("Suspend", "Suspend"), New System.Data.Common.DataColumnMapping("Terminated", "Terminated"), New System.Data.Common.DataColumnMapping("MaxChargeCap", "MaxChargeCap"), New System.Data.Common.DataColumnMapping("UsageCap", "UsageCap"), New System.Data.Common.DataColumnMapping("ClientType", "ClientType"), New System.Data.Common.DataColumnMapping("AcceptMarkUp", "AcceptMarkUp"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated")})})
        '
        'SqlSelectCommand10
        '
        Me.SqlSelectCommand10.CommandText = "SELECT ClientID, ClientCode, CompanyName, DefaultSite, Suspend, Terminated, MaxCh" & _
            "argeCap, UsageCap, ClientType, AcceptMarkUp, DateCreated FROM tblClient"
        Me.SqlSelectCommand10.Connection = Me.SqlConnection1
        '
        'sdaClientDepartment
        '
        Me.sdaClientDepartment.SelectCommand = Me.SqlSelectCommand11
        Me.sdaClientDepartment.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblClientDepartment", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ClientID", "ClientID"), New System.Data.Common.DataColumnMapping("DepartmentCode", "DepartmentCode")})})
        '
        'SqlSelectCommand11
        '
        Me.SqlSelectCommand11.CommandText = "SELECT ClientID, DepartmentCode FROM tblClientDepartment"
        Me.SqlSelectCommand11.Connection = Me.SqlConnection1
        '
        'sdaCompany
        '
        Me.sdaCompany.SelectCommand = Me.SqlSelectCommand12
        Me.sdaCompany.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblCompany", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CompanyID", "CompanyID")})})
        '
        'SqlSelectCommand12
        '
        Me.SqlSelectCommand12.CommandText = "SELECT CompanyID FROM tblCompany"
        Me.SqlSelectCommand12.Connection = Me.SqlConnection1
        '
        'sdaContact
        '
        Me.sdaContact.SelectCommand = Me.SqlSelectCommand13
        Me.sdaContact.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblContact", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ContactNo", "ContactNo"), New System.Data.Common.DataColumnMapping("ClientID", "ClientID"), New System.Data.Common.DataColumnMapping("Firstname", "Firstname"), New System.Data.Common.DataColumnMapping("Lastname", "Lastname")})})
        '
        'SqlSelectCommand13
        '
        Me.SqlSelectCommand13.CommandText = "SELECT ContactNo, ClientID, Firstname, Lastname FROM tblContact"
        Me.SqlSelectCommand13.Connection = Me.SqlConnection1
        '
        'sdaCountry
        '
        Me.sdaCountry.SelectCommand = Me.SqlSelectCommand14
        Me.sdaCountry.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblCountry", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CountryCode", "CountryCode"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("TaxOn", "TaxOn"), New System.Data.Common.DataColumnMapping("CurrencyCode", "CurrencyCode"), New System.Data.Common.DataColumnMapping("InterestRate", "InterestRate"), New System.Data.Common.DataColumnMapping("CalcDay", "CalcDay"), New System.Data.Common.DataColumnMapping("CultureCode", "CultureCode"), New System.Data.Common.DataColumnMapping("TSPriceCalcFactor", "TSPriceCalcFactor"), New System.Data.Common.DataColumnMapping("PortalCode", "PortalCode"), New System.Data.Common.DataColumnMapping("DefaultLanguage", "DefaultLanguage"), New System.Data.Common.DataColumnMapping("OrderIndex", "OrderIndex")})})
        '
        'SqlSelectCommand14
        '
        Me.SqlSelectCommand14.CommandText = "SELECT CountryCode, Description, TaxOn, CurrencyCode, InterestRate, CalcDay, Cult" & _
            "ureCode, TSPriceCalcFactor, PortalCode, DefaultLanguage, OrderIndex FROM tblCoun" & _
            "try"
        Me.SqlSelectCommand14.Connection = Me.SqlConnection1
        '
        'sdaDepartment
        '
        Me.sdaDepartment.DeleteCommand = Me.SqlDeleteCommand6
        Me.sdaDepartment.InsertCommand = Me.SqlInsertCommand6
        Me.sdaDepartment.SelectCommand = Me.SqlSelectCommand15
        Me.sdaDepartment.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblDepartment", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("DepartmentCode", "DepartmentCode"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("IsDefault", "IsDefault")})})
        Me.sdaDepartment.UpdateCommand = Me.SqlUpdateCommand6
        '
        'SqlDeleteCommand6
        '
        Me.SqlDeleteCommand6.CommandText = "DELETE FROM tblDepartment WHERE (DepartmentCode = @Original_DepartmentCode)"
        Me.SqlDeleteCommand6.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand6.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_DepartmentCode", System.Data.SqlDbType.VarChar, 9, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DepartmentCode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand6
        '
        Me.SqlInsertCommand6.CommandText = resources.GetString("SqlInsertCommand6.CommandText")
        Me.SqlInsertCommand6.Connection = Me.SqlConnection1
        Me.SqlInsertCommand6.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, "DepartmentCode"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 50, "Description"), New System.Data.SqlClient.SqlParameter("@IsDefault", System.Data.SqlDbType.Bit, 1, "IsDefault")})
        '
        'SqlSelectCommand15
        '
        Me.SqlSelectCommand15.CommandText = "SELECT DepartmentCode, Description, IsDefault FROM tblDepartment"
        Me.SqlSelectCommand15.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand6
        '
        Me.SqlUpdateCommand6.CommandText = resources.GetString("SqlUpdateCommand6.CommandText")
        Me.SqlUpdateCommand6.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand6.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, "DepartmentCode"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 50, "Description"), New System.Data.SqlClient.SqlParameter("@IsDefault", System.Data.SqlDbType.Bit, 1, "IsDefault"), New System.Data.SqlClient.SqlParameter("@Original_DepartmentCode", System.Data.SqlDbType.VarChar, 9, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DepartmentCode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaExtension
        '
        Me.sdaExtension.SelectCommand = Me.SqlSelectCommand16
        Me.sdaExtension.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblExtension", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ExtensionNo", "ExtensionNo"), New System.Data.Common.DataColumnMapping("LocationCode", "LocationCode"), New System.Data.Common.DataColumnMapping("AllocatedTo", "AllocatedTo"), New System.Data.Common.DataColumnMapping("Active", "Active")})})
        '
        'SqlSelectCommand16
        '
        Me.SqlSelectCommand16.CommandText = "SELECT ExtensionNo, LocationCode, AllocatedTo, Active FROM tblExtension"
        Me.SqlSelectCommand16.Connection = Me.SqlConnection1
        '
        'sdaExtensionAllocation
        '
        Me.sdaExtensionAllocation.SelectCommand = Me.SqlSelectCommand17
        Me.sdaExtensionAllocation.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblExtensionAllocation", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Extension", "Extension"), New System.Data.Common.DataColumnMapping("LocationCode", "LocationCode"), New System.Data.Common.DataColumnMapping("ExtensionRefNo", "ExtensionRefNo"), New System.Data.Common.DataColumnMapping("ContactNo", "ContactNo"), New System.Data.Common.DataColumnMapping("SiteID", "SiteID"), New System.Data.Common.DataColumnMapping("ClientID", "ClientID"), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("Enddate", "Enddate"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("IsObretroConnect", "IsObretroConnect"), New System.Data.Common.DataColumnMapping("IsFax", "IsFax")})})
        '
        'SqlSelectCommand17
        '
        Me.SqlSelectCommand17.CommandText = "SELECT        Extension, LocationCode, ExtensionRefNo, ContactNo, SiteID" & _
            ", ClientID, StartDate, Enddate, Note, IsObretroConnect, IsFax" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tblExtensionAllocation"
        Me.SqlSelectCommand17.Connection = Me.SqlConnection1
        '
        'sdaExtensionDivert
        '
        Me.sdaExtensionDivert.SelectCommand = Me.SqlSelectCommand18
        Me.sdaExtensionDivert.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblExtensionDivert", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ExtensionRefNo", "ExtensionRefNo"), New System.Data.Common.DataColumnMapping("DivertNumber", "DivertNumber"), New System.Data.Common.DataColumnMapping("ExtensionNo", "ExtensionNo"), New System.Data.Common.DataColumnMapping("LocationCode", "LocationCode"), New System.Data.Common.DataColumnMapping("SiteID", "SiteID"), New System.Data.Common.DataColumnMapping("ClientID", "ClientID"), New System.Data.Common.DataColumnMapping("ContactNo", "ContactNo")})})
        '
        'SqlSelectCommand18
        '
        Me.SqlSelectCommand18.CommandText = "SELECT ExtensionRefNo, DivertNumber, ExtensionNo, LocationCode, SiteID, ClientID," & _
            " ContactNo FROM tblExtensionDivert"
        Me.SqlSelectCommand18.Connection = Me.SqlConnection1
        '
        'sdaItemMaster
        '
        Me.sdaItemMaster.SelectCommand = Me.SqlSelectCommand19
        Me.sdaItemMaster.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblItemMaster", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ItemID", "ItemID"), New System.Data.Common.DataColumnMapping("ItemCode", "ItemCode"), New System.Data.Common.DataColumnMapping("ActivityID", "ActivityID"), New System.Data.Common.DataColumnMapping("ItemType", "ItemType"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        '
        'SqlSelectCommand19
        '
        Me.SqlSelectCommand19.CommandText = "SELECT ItemID, ItemCode, ActivityID, ItemType, Description FROM tblItemMaster"
        Me.SqlSelectCommand19.Connection = Me.SqlConnection1
        '
        'sdaLocation
        '
        Me.sdaLocation.SelectCommand = Me.SqlSelectCommand20
        Me.sdaLocation.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblLocation", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("LocationCode", "LocationCode"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("CityCode", "CityCode")})})
        '
        'SqlSelectCommand20
        '
        Me.SqlSelectCommand20.CommandText = "SELECT LocationCode, Description, CityCode FROM tblLocation"
        Me.SqlSelectCommand20.Connection = Me.SqlConnection1
        '
        'sdaSite
        '
        Me.sdaSite.SelectCommand = Me.SqlSelectCommand21
        Me.sdaSite.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblSite", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("SiteID", "SiteID"), New System.Data.Common.DataColumnMapping("SiteName", "SiteName"), New System.Data.Common.DataColumnMapping("LocationCode", "LocationCode"), New System.Data.Common.DataColumnMapping("AccountSummary", "AccountSummary"), New System.Data.Common.DataColumnMapping("CallBillingLimit", "CallBillingLimit"), New System.Data.Common.DataColumnMapping("HottdeskVersion", "HottdeskVersion"), New System.Data.Common.DataColumnMapping("MerchantID", "MerchantID"), New System.Data.Common.DataColumnMapping("TerminalID", "TerminalID"), New System.Data.Common.DataColumnMapping("InvoiceNote", "InvoiceNote"), New System.Data.Common.DataColumnMapping("AltInvoiceNote", "AltInvoiceNote"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("CompanyID", "CompanyID"), New System.Data.Common.DataColumnMapping("CallBilling", "CallBilling")})})
        '
        'SqlSelectCommand21
        '
        Me.SqlSelectCommand21.CommandText = "SELECT SiteID, SiteName, LocationCode, AccountSummary, CallBillingLimit, Hottdesk" & _
            "Version, MerchantID, TerminalID, InvoiceNote, AltInvoiceNote, Description, Compan" & _
            "yID, CallBilling FROM tblSite"
        Me.SqlSelectCommand21.Connection = Me.SqlConnection1
        '
        'sdaTax
        '
        Me.sdaTax.SelectCommand = Me.SqlSelectCommand22
        Me.sdaTax.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblTax", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("TaxCode", "TaxCode"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("CountryCode", "CountryCode"), New System.Data.Common.DataColumnMapping("TaxLevel", "TaxLevel"), New System.Data.Common.DataColumnMapping("RoundDown", "RoundDown")})})
        '
        'SqlSelectCommand22
        '
        Me.SqlSelectCommand22.CommandText = "SELECT TaxCode, Name, Description, CountryCode, TaxLevel, RoundDown FROM tblTax"
        Me.SqlSelectCommand22.Connection = Me.SqlConnection1
        '
        'sdaTaxRate
        '
        Me.sdaTaxRate.SelectCommand = Me.SqlSelectCommand23
        Me.sdaTaxRate.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblTaxRate", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("TaxRateRef", "TaxRateRef"), New System.Data.Common.DataColumnMapping("TaxRate", "TaxRate"), New System.Data.Common.DataColumnMapping("DateEffective", "DateEffective"), New System.Data.Common.DataColumnMapping("DateEnd", "DateEnd"), New System.Data.Common.DataColumnMapping("Mutiphier", "Mutiphier"), New System.Data.Common.DataColumnMapping("CountryCode", "CountryCode"), New System.Data.Common.DataColumnMapping("TaxLevel", "TaxLevel"), New System.Data.Common.DataColumnMapping("TaxCode", "TaxCode")})})
        '
        'SqlSelectCommand23
        '
        Me.SqlSelectCommand23.CommandText = "SELECT TaxRateRef, TaxRate, DateEffective, DateEnd, Mutiphier, CountryCode, TaxLe" & _
            "vel, TaxCode FROM tblTaxRate"
        Me.SqlSelectCommand23.Connection = Me.SqlConnection1
        '
        'sdaInvoiceGroup
        '
        Me.sdaInvoiceGroup.SelectCommand = Me.SqlSelectCommand24
        Me.sdaInvoiceGroup.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblInvoiceGroup", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("InvoiceID", "InvoiceID"), New System.Data.Common.DataColumnMapping("InvoiceGroup", "InvoiceGroup"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        '
        'SqlSelectCommand24
        '
        Me.SqlSelectCommand24.CommandText = "SELECT InvoiceID, InvoiceGroup, Description FROM tblInvoiceGroup"
        Me.SqlSelectCommand24.Connection = Me.SqlConnection1
        '
        'sdaCreditNote
        '
        Me.sdaCreditNote.DeleteCommand = Me.SqlDeleteCommand
        Me.sdaCreditNote.InsertCommand = Me.SqlInsertCommand
        Me.sdaCreditNote.SelectCommand = Me.SqlCommand1
        Me.sdaCreditNote.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblCreditNote", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CreditNoteID", "CreditNoteID"), New System.Data.Common.DataColumnMapping("ClientID", "ClientID"), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping("SiteID", "SiteID"), New System.Data.Common.DataColumnMapping("ActivityID", "ActivityID"), New System.Data.Common.DataColumnMapping("ActivityCode", "ActivityCode"), New System.Data.Common.DataColumnMapping("InvoiceID", "InvoiceID"), New System.Data.Common.DataColumnMapping("InvoiceGroup", "InvoiceGroup"), New System.Data.Common.DataColumnMapping("ItemID", "ItemID"), New System.Data.Common.DataColumnMapping("ItemCode", "ItemCode"), New System.Data.Common.DataColumnMapping("PeriodCode", "PeriodCode"), New System.Data.Common.DataColumnMapping("TransDate", "TransDate"), New System.Data.Common.DataColumnMapping("NetAmount", "NetAmount"), New System.Data.Common.DataColumnMapping("Tax", "Tax"), New System.Data.Common.DataColumnMapping("WithHeldTax", "WithHeldTax"), New System.Data.Common.DataColumnMapping("Notes", "Notes"), New System.Data.Common.DataColumnMapping("Createdby", "Createdby"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("UpdatedBy", "UpdatedBy"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("LoyaltyCredit", "LoyaltyCredit")})})
        Me.sdaCreditNote.UpdateCommand = Me.SqlUpdateCommand
        '
        'SqlDeleteCommand
        '
        Me.SqlDeleteCommand.CommandText = "DELETE FROM [tblCreditNote] WHERE (([CreditNoteID] = @Original_CreditNoteID))"
        Me.SqlDeleteCommand.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CreditNoteID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreditNoteID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand
        '
        Me.SqlInsertCommand.CommandText = resources.GetString("SqlInsertCommand.CommandText")
        Me.SqlInsertCommand.Connection = Me.SqlConnection1
        Me.SqlInsertCommand.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, "ClientID"), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 0, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 0, "SiteID"), New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 0, "ActivityID"), New System.Data.SqlClient.SqlParameter("@ActivityCode", System.Data.SqlDbType.VarChar, 0, "ActivityCode"), New System.Data.SqlClient.SqlParameter("@InvoiceID", System.Data.SqlDbType.[Char], 0, "InvoiceID"), New System.Data.SqlClient.SqlParameter("@InvoiceGroup", System.Data.SqlDbType.VarChar, 0, "InvoiceGroup"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 0, "ItemID"), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 0, "ItemCode"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 0, "PeriodCode"), New System.Data.SqlClient.SqlParameter("@TransDate", System.Data.SqlDbType.DateTime, 0, "TransDate"), New System.Data.SqlClient.SqlParameter("@NetAmount", System.Data.SqlDbType.Money, 0, "NetAmount"), New System.Data.SqlClient.SqlParameter("@Tax", System.Data.SqlDbType.[Decimal], 0, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Tax", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@WithHeldTax", System.Data.SqlDbType.[Decimal], 0, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "WithHeldTax", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.NVarChar, 0, "Notes"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 0, "Createdby"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 0, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 0, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 0, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@LoyaltyCredit", System.Data.SqlDbType.Money, 0, "LoyaltyCredit")})
        '
        'SqlCommand1
        '
        Me.SqlCommand1.CommandText = resources.GetString("SqlCommand1.CommandText")
        Me.SqlCommand1.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand
        '
        Me.SqlUpdateCommand.CommandText = resources.GetString("SqlUpdateCommand.CommandText")
        Me.SqlUpdateCommand.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, "ClientID"), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 0, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 0, "SiteID"), New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 0, "ActivityID"), New System.Data.SqlClient.SqlParameter("@ActivityCode", System.Data.SqlDbType.VarChar, 0, "ActivityCode"), New System.Data.SqlClient.SqlParameter("@InvoiceID", System.Data.SqlDbType.[Char], 0, "InvoiceID"), New System.Data.SqlClient.SqlParameter("@InvoiceGroup", System.Data.SqlDbType.VarChar, 0, "InvoiceGroup"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 0, "ItemID"), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 0, "ItemCode"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 0, "PeriodCode"), New System.Data.SqlClient.SqlParameter("@TransDate", System.Data.SqlDbType.DateTime, 0, "TransDate"), New System.Data.SqlClient.SqlParameter("@NetAmount", System.Data.SqlDbType.Money, 0, "NetAmount"), New System.Data.SqlClient.SqlParameter("@Tax", System.Data.SqlDbType.[Decimal], 0, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Tax", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@WithHeldTax", System.Data.SqlDbType.[Decimal], 0, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "WithHeldTax", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.NVarChar, 0, "Notes"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 0, "Createdby"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 0, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 0, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 0, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@LoyaltyCredit", System.Data.SqlDbType.Money, 0, "LoyaltyCredit"), New System.Data.SqlClient.SqlParameter("@Original_CreditNoteID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreditNoteID", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@CreditNoteID", System.Data.SqlDbType.Int, 4, "CreditNoteID")})
        '
        'sdaCreditNoteAllocation
        '
        Me.sdaCreditNoteAllocation.DeleteCommand = Me.SqlCommand2
        Me.sdaCreditNoteAllocation.InsertCommand = Me.SqlCommand3
        Me.sdaCreditNoteAllocation.SelectCommand = Me.SqlCommand4
        Me.sdaCreditNoteAllocation.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblCreditNoteAllocation", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CreditNoteID", "CreditNoteID"), New System.Data.Common.DataColumnMapping("AllocatedAmt", "AllocatedAmt"), New System.Data.Common.DataColumnMapping("InvoiceNo", "InvoiceNo"), New System.Data.Common.DataColumnMapping("PeriodCode", "PeriodCode")})})
        Me.sdaCreditNoteAllocation.UpdateCommand = Me.SqlCommand5
        '
        'SqlCommand2
        '
        Me.SqlCommand2.CommandText = "DELETE FROM [tblCreditNoteAllocation] WHERE (([CreditNoteID] = @Original_CreditNo" & _
            "teID) AND ([PeriodCode] = @Original_PeriodCode))"
        Me.SqlCommand2.Connection = Me.SqlConnection1
        Me.SqlCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CreditNoteID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreditNoteID", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PeriodCode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlCommand3
        '
        Me.SqlCommand3.CommandText = resources.GetString("SqlCommand3.CommandText")
        Me.SqlCommand3.Connection = Me.SqlConnection1
        Me.SqlCommand3.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CreditNoteID", System.Data.SqlDbType.Int, 0, "CreditNoteID"), New System.Data.SqlClient.SqlParameter("@AllocatedAmt", System.Data.SqlDbType.Money, 0, "AllocatedAmt"), New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 0, "InvoiceNo"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 0, "PeriodCode")})
        '
        'SqlCommand4
        '
        Me.SqlCommand4.CommandText = "SELECT                  CreditNoteID, AllocatedAmt, InvoiceNo, PeriodCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM                     tblCreditNoteAllocation"
        Me.SqlCommand4.Connection = Me.SqlConnection1
        '
        'SqlCommand5
        '
        Me.SqlCommand5.CommandText = resources.GetString("SqlCommand5.CommandText")
        Me.SqlCommand5.Connection = Me.SqlConnection1
        Me.SqlCommand5.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CreditNoteID", System.Data.SqlDbType.Int, 0, "CreditNoteID"), New System.Data.SqlClient.SqlParameter("@AllocatedAmt", System.Data.SqlDbType.Money, 0, "AllocatedAmt"), New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 0, "InvoiceNo"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 0, "PeriodCode"), New System.Data.SqlClient.SqlParameter("@Original_CreditNoteID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreditNoteID", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PeriodCode", System.Data.DataRowVersion.Original, Nothing)})

    End Sub

#End Region

#Region "Variable Declaration"
    ''' <summary>
    ''' The one connection behind every designer command, every Read method and every typed adapter
    ''' in this class. Its ConnectionString comes first from settings in InitializeComponent, then
    ''' from the config file or the constructor argument.
    ''' </summary>
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    ''' <summary>
    ''' Only a SelectCommand is assigned to this adapter, so it can fill but not write back, and
    ''' BeginTransaction does not touch it.
    ''' </summary>
    Friend WithEvents sdaAccountPeriod As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaActivityGroup As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' One of the seven writable adapters used by SaveChanges. Its delete and update commands find
    ''' the row by the Original version of RefNo, so a changed RefNo still targets the database row
    ''' that was loaded.
    ''' </summary>
    Friend WithEvents sdaCallBillingTransaction As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaCBSBillCode As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand4 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' The delete and update commands key on the original CBSCode and SiteID pair, matching the
    ''' two-column link BuildRelationship makes from tblCBSClient to tblCBSTeamAllocation.
    ''' </summary>
    Friend WithEvents sdaCBSClient As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Keyed on the original RefNo, like sdaCallBillingTransaction.
    ''' </summary>
    Friend WithEvents sdaCBSTeamAllocation As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand3 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Keyed on the original CBSTeamID.
    ''' </summary>
    Friend WithEvents sdaCBSTeamMaster As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand7 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand4 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Keyed on the original ClientID and PeriodCode pair, so one client can have one variation row
    ''' per period.
    ''' </summary>
    Friend WithEvents sdaCBSVariationData As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand8 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaCity As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand9 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaClient As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaClientDepartment As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand11 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaCompany As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand12 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaContact As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand13 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaCountry As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand14 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Has full insert, update and delete commands keyed on the original DepartmentCode.
    ''' </summary>
    Friend WithEvents sdaDepartment As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand15 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaExtension As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand16 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaExtensionAllocation As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand17 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaExtensionDivert As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand18 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaItemMaster As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaLocation As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand20 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaSite As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand21 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaTax As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand22 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaTaxRate As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand23 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand10 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand19 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaInvoiceGroup As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Writable adapter for tblCreditNote. Its select command is SqlCommand1, and its parameter
    ''' sizes are 0, so SqlClient takes each size from the value sent. Delete and update key on the
    ''' original CreditNoteID.
    ''' </summary>
    Friend WithEvents sdaCreditNote As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Select command of sdaCreditNote; its SQL text is loaded from the component's resources in
    ''' InitializeComponent.
    ''' </summary>
    Friend WithEvents SqlCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Writable adapter for tblCreditNoteAllocation. SqlCommand2 deletes, SqlCommand3 inserts,
    ''' SqlCommand4 selects and SqlCommand5 updates, and delete and update key on the original
    ''' CreditNoteID and PeriodCode pair.
    ''' </summary>
    Friend WithEvents sdaCreditNoteAllocation As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand24 As System.Data.SqlClient.SqlCommand

#End Region

#Region "Decleration"
    ''' <summary>
    ''' Nothing means no connection string has been loaded yet; the ConnectionString getter tests
    ''' for exactly that.
    ''' </summary>
    Private _ConnString As String
    ''' <summary>
    ''' Set by BeginTransaction and read by SaveChanges, InsertCBSCreditNote, UpdateCBSCreditNote
    ''' and DeleteCBSCreditNote for Commit and RollBackTransaction. Nothing clears it, so after a
    ''' finished transaction it still refers to that completed object.
    ''' </summary>
    Private trans As SqlTransaction

    ''' <summary>
    ''' Must match the ItemType stored in tblItemMaster for call-billing items. The
    ''' tblActivityGroup, tblInvoiceGroup and tblItemMaster reads all filter on it.
    ''' </summary>
    Private Enum CBSItemType
        ''' <summary>
        ''' Passed directly as an SqlParameter value, so SqlClient infers the parameter type from
        ''' the enum's underlying Integer and the queries compare ItemType with 8.
        ''' </summary>
        CallBilling = 8
    End Enum

#End Region

    ''' <summary>
    ''' Read lazily: the first Get loads the value from OTIISConfig.xml when nothing was set.
    ''' Setting it also replaces SqlConnection1's connection string, which ADO.NET refuses while the
    ''' connection is open.
    ''' </summary>
    Private Property ConnectionString() As String
        Get
            ' A constructor that set the property leaves _ConnString non-Nothing, so this branch
            ' reads the file only when nothing has been assigned. Any error from
            ' SetConnectionString propagates out of the getter.
            If _ConnString Is Nothing Then
                SetConnectionString()
            End If
            Return _ConnString
        End Get
        Set(ByVal value As String)
            ' The field is stored first, so if the connection rejects the new string the field and
            ' SqlConnection1 hold different values.
            _ConnString = value
            SqlConnection1.ConnectionString = _ConnString
        End Set
    End Property

    ''' <summary>
    ''' Re-reads the file each time it is called. The path is the application base directory plus
    ''' OTIISConfig.xml, so it depends on where the host process runs, not on the current directory.
    ''' </summary>
    Private Sub SetConnectionString()
        Try

            Dim ConfigurationDS As DataSet = New DataSet()
            ' ReadXml infers the schema from the XML, so tbl_Config exists only if the file has
            ' elements of that name, and ConnectionString is read as a plain string column.
            ConfigurationDS.ReadXml(AppDomain.CurrentDomain.BaseDirectory & "\OTIISConfig.xml")
            ' Only the first row of tbl_Config is used. A missing file, table, row or column
            ' raises an exception.
            _ConnString = CStr(ConfigurationDS.Tables("tbl_Config").Rows(0).Item("ConnectionString"))
            ' Sets the connection directly instead of through the property, which would store the
            ' same value into _ConnString a second time.
            SqlConnection1.ConnectionString = _ConnString
        Catch ex As System.Exception
            ' Nothing is logged here, unlike the Read methods; the caller gets the exception.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Same read as SetConnectionString, but Shared and without touching SqlConnection1.
    ''' </summary>
    Private Shared Function GetConnectionString() As String
        ' Shared, so it can be called without an instance. Each call re-reads the file, and the
        ' result is not cached.
        Try
            Dim configurationDS As DataSet = New DataSet()
            configurationDS.ReadXml(AppDomain.CurrentDomain.BaseDirectory & "\OTIISConfig.xml")
            Return CStr(configurationDS.Tables("tbl_Config").Rows(0).Item("ConnectionString"))
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function


#Region "ReadCBSDB"

    ''' <summary>
    ''' The Read methods build their own SqlCommand on SqlConnection1. Fill opens the connection if
    ''' it is closed and closes it again afterwards, and leaves an already open connection open. A
    ''' second Fill into the same table name appends rows.
    ''' </summary>
    Private Sub ReadtblAccountPeriod(ByVal ds As DataSet)
        Try
            ' Periods with PeriodStatus 5 or above are left out.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT PeriodCode, SiteID, StartDate, EndDate, PeriodStatus FROM tblAccountPeriod WHERE PeriodStatus < 5", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            ' The table is named tblAccountPeriod in ds, and its columns take the names returned
            ' by the SELECT.
            sdaDA.Fill(ds, "tblAccountPeriod")
        Catch ex As Exception
            ' Logs the full exception text, including the stack, before rethrowing. The untyped
            ' GetCBSDataSet does not catch, so the exception reaches its caller after this one log
            ' entry.
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblActivityGroup(ByVal ds As DataSet)
        Try
            ' The join yields one row per matching call-billing item, so an activity group with
            ' several such items comes back more than once.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT a.ActivityID, a.Code, a.Description, a.InvoiceID FROM tblActivityGroup a INNER JOIN tblItemMaster im on a.ActivityID = im.ActivityID AND im.ItemType=@ItemType", SqlConnection1)
            ' The parameter is named, so its position in the Parameters collection does not
            ' matter.
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@ItemType", CBSItemType.CallBilling))
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblActivityGroup")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblCallBillingTransaction(ByVal ds As DataSet)
        Try
            ' Uses the designer adapter, whose select has no WHERE, so every call-billing
            ' transaction is loaded. The overload that takes a LocationCode uses a typed adapter
            ' instead.
            sdaCallBillingTransaction.Fill(ds, "tblCallBillingTransaction")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub
    Private Sub ReadtblCBSBillCode(ByVal ds As DataSet)
        Try
            ' Every bill code is loaded with no filter.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT CBSBillCode, Description FROM tblCBSBillCode c ", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblCBSBillCode")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Every team master row is loaded with no filter.
    ''' </summary>
    Private Sub ReadtblCBSTeamMaster(ByVal ds As DataSet)
        Try
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT CBSTeamID, DepartmentCode, OrgName FROM tblCBSTeamMaster c ", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblCBSTeamMaster")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub
    Private Sub ReadtblCBSClient(ByVal ds As DataSet)
        Try
            ' c.* returns whatever columns the table has, not only the six mapped on sdaCBSClient.
            ' In GetCBSDataSet, columns unknown to OTIISCBSDataSet are dropped by the merge.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT c.* FROM tblCBSClient c ", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblCBSClient")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblCBSTeamAllocation(ByVal ds As DataSet)
        Try
            ' All allocation rows for all sites are loaded. The location filter exists only in the
            ' typed overload.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT c.* FROM tblCBSTeamAllocation c ", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblCBSTeamAllocation")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblCBSVariationData(ByVal ds As DataSet)
        Dim sql As String
        ' @PeriodCode is the month before the latest period with status 4, as yyyymm (style 112
        ' gives yyyymmdd, cut to six characters). A July period gives June's code, so variation
        ' rows from July onward pass the > test. Fixed-width yyyymm strings compare in date order.
        ' With no status-4 period the variable is NULL and no rows are returned.
        sql = "Declare @PeriodCode varchar(6) SET @PeriodCode = (SELECT MAX(CONVERT(VARCHAR(6),DATEADD(Month,-1,CONVERT(Datetime,PeriodCode+'01')),112)) FROM tblAccountPeriod WHERE PeriodStatus=4) Select cv.* from tblCBSVariationData cv INNER JOIN tblClient c on c.ClientID = cv.ClientID And c.Terminated=0 WHERE cv.PeriodCode > @PeriodCode"
        Try
            Dim sqlcmd As SqlCommand = New SqlCommand(sql, SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            ' The join to tblClient also drops variation rows whose ClientID has no client row,
            ' not only those of terminated clients.
            sdaDA.Fill(ds, "tblCBSVariationData")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblClient(ByVal ds As DataSet)
        Try
            ' Only clients with Terminated=0 are loaded. tblSite is loaded in full, so
            ' BuildRelationship's tblSite-tblClient relation requires each loaded client's
            ' DefaultSite to match a loaded SiteID or be null.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT c.* FROM tblClient c WHERE Terminated=0", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblClient")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblClientDepartment(ByVal ds As DataSet)
        Try
            ' Only departments of clients with Terminated=0 are read.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT cd.* FROM tblClient c INNER JOIN tblClientDepartment cd ON cd.ClientID = c.ClientID AND c.Terminated=0 ", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblClientDepartment")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblCity(ByVal ds As DataSet)
        Try
            ' Every city is loaded. BuildRelationship relates no table to tblCity.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT c.* FROM tblCity c ", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblCity")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblCompany(ByVal ds As DataSet)
        Try
            ' All companies are loaded, because tblCompany is the parent of tblSite in
            ' BuildRelationship and each site's CompanyID must find a parent.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT c.* FROM tblCompany c ", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblCompany")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblContact(ByVal ds As DataSet)
        Try
            ' Only contacts of clients with Terminated=0 are read.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT cn.* FROM tblClient c INNER JOIN tblContact cn on c.ClientID = cn.ClientID AND c.Terminated=0", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblContact")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblCountry(ByVal ds As DataSet)
        Try
            ' All countries are loaded, because tblCountry is the constrained parent of tblTax on
            ' CountryCode.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT c.* FROM tblCountry c ", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblCountry")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblDepartment(ByVal ds As DataSet)
        Try
            ' All departments are loaded with no filter.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT d.* FROM tblDepartment d ", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblDepartment")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblExtension(ByVal ds As DataSet)
        Try
            ' All extensions for all locations are loaded. Each one's LocationCode must exist in
            ' tblLocation once the tblLocation-tblExtension relation is added.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT e.* FROM tblExtension e", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblExtension")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub
    Private Sub ReadtblExtensionAllocation(ByVal ds As DataSet)
        Try
            ' Both the client and the allocation must have Terminated=0.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT ea.* FROM tblClient c INNER JOIN tblExtensionAllocation ea ON c.ClientID = ea.ClientID AND c.Terminated=0 AND ea.Terminated=0 ", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblExtensionAllocation")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblExtensionAllocationTerminated(ByVal ds As DataSet)
        Dim sql As String
        ' @StartDate is the first day of the month three months before the latest period with
        ' status 2; a June period code gives 1 March. If no period has status 2, MAX yields NULL,
        ' EndDate > NULL is never true, and no terminated allocations are read.
        sql = "Declare @StartDate datetime SET @StartDate = (SELECT MAX(CONVERT(Datetime,DATEADD(Month,-3,CONVERT(Datetime,PeriodCode+'01')),112)) FROM tblAccountPeriod WHERE PeriodStatus=2) SELECT e.* FROM tblClient c INNER JOIN tblExtensionAllocation e on c.ClientID = e.ClientID AND c.Terminated=0 And e.Terminated=1 And e.EndDate > @StartDate "
        Try
            Dim sqlcmd As SqlCommand = New SqlCommand(sql, SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            ' Appends to the tblExtensionAllocation table that ReadtblExtensionAllocation created.
            ' With the same e.* column list, the rows fit its columns.
            sdaDA.Fill(ds, "tblExtensionAllocation")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub
    Private Sub ReadtblExtensionDivert(ByVal ds As DataSet)
        Try
            ' All diverts are loaded. BuildRelationship relates no table to tblExtensionDivert.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT e.* FROM tblExtensionDivert e", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblExtensionDivert")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblInvoiceGroup(ByVal ds As DataSet)
        Try
            ' Same join shape: an invoice group is returned once per matching activity-and-item
            ' pair.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT i.* FROM tblInvoiceGroup i INNER JOIN tblActivityGroup a on a.InvoiceID = i.InvoiceID INNER JOIN tblItemMaster im on a.ActivityID = im.ActivityID AND im.ItemType=@ItemType", SqlConnection1)
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@ItemType", CBSItemType.CallBilling))
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblInvoiceGroup")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblItemMaster(ByVal ds As DataSet)
        Try
            ' Only items of ItemType 8 are loaded. Each one's ActivityID must exist in
            ' tblActivityGroup once the tblActivityGroup-tblItemMaster relation is added.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT im.* FROM tblItemMaster im WHERE ItemType=@ItemType", SqlConnection1)
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@ItemType", CBSItemType.CallBilling))
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblItemMaster")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblLocation(ByVal ds As DataSet)
        Try
            ' All locations are loaded. tblLocation is the constrained parent of both tblSite and
            ' tblExtension.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT l.* FROM tblLocation l ", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblLocation")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub
    Private Sub ReadtblSite(ByVal ds As DataSet)
        Try
            ' All sites are loaded. SiteID must be unique here, because three constrained
            ' relations use it as the parent key.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT s.* FROM tblSite s ", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblSite")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub
    Private Sub ReadtblTax(ByVal ds As DataSet)
        Try
            ' All taxes are loaded. TaxCode must be unique, and CountryCode must exist in
            ' tblCountry.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT t.* FROM tblTax t ", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblTax")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub
    Private Sub ReadtblTaxRate(ByVal ds As DataSet)
        Try
            ' All tax rates are loaded. Each rate's TaxCode must exist in tblTax under the
            ' constrained tblTax-tblTaxRate relation.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT t.* FROM tblTaxRate t ", SqlConnection1)
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            sdaDA.Fill(ds, "tblTaxRate")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadViewCBSReccuringCharge(ByVal ds As DataSet, ByVal LocationCode As String, ByVal periodcode As String)
        Try
            ' Both filters are parameters. Parameters given String values are sent as NVarChar,
            ' with the types inferred by SqlClient.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT * FROM view_CBSCurrentRecurringCharge WHERE LocationCode=@LocationCode and periodcode=@periodcode", SqlConnection1)
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@LocationCode", LocationCode))
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@periodcode", periodcode))
            Dim sdaDA As SqlDataAdapter = New SqlDataAdapter(sqlcmd)
            ' The result table takes the view's name, view_CBSCurrentRecurringCharge, and no
            ' relations are built on it.
            sdaDA.Fill(ds, "view_CBSCurrentRecurringCharge")
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

#End Region

    Private Sub ReadtblAccountPeriod(ByVal ds As CBSDataSet)

        ' Each typed adapter is pointed at SqlConnection1 so that all reads use the connection
        ' string set on this component.
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblAccountPeriodTableAdapter
        adp.Connection = SqlConnection1
        adp.FillByOpenPeriod(ds.tblAccountPeriod)
    End Sub

    ''' <summary>
    ''' The typed Read methods have no Try block, so their exceptions go straight to
    ''' GetCBSDataSet(LocationCode), which logs and rethrows them.
    ''' </summary>
    Private Sub ReadtblActivityGroup(ByVal ds As CBSDataSet)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblActivityGroupTableAdapter
        adp.Connection = SqlConnection1
        adp.FillByCBS(ds.tblActivityGroup)
    End Sub

    Private Sub ReadtblCallBillingTransaction(ByVal ds As CBSDataSet, ByVal LocationCode As String)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblCallBillingTransactionTableAdapter
        adp.Connection = SqlConnection1
        ' Rows are filtered by the FillByLocationCode query of the typed adapter, not by the
        ' designer adapter's unfiltered select.
        adp.FillByLocationCode(ds.tblCallBillingTransaction, LocationCode)
    End Sub
    Private Sub ReadtblCBSBillCode(ByVal ds As CBSDataSet)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblCBSBillCodeTableAdapter
        adp.Connection = SqlConnection1
        adp.Fill(ds.tblCBSBillCode)
    End Sub

    Private Sub ReadtblCBSTeamMaster(ByVal ds As CBSDataSet)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblCBSTeamMasterTableAdapter
        adp.Connection = SqlConnection1
        adp.Fill(ds.tblCBSTeamMaster)
    End Sub

    Private Sub ReadtblCBSClient(ByVal ds As CBSDataSet, ByVal LocationCode As String)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblCBSClientTableAdapter
        adp.Connection = SqlConnection1
        adp.FillByLocationCode(ds.tblCBSClient, LocationCode)
    End Sub

    Private Sub ReadtblCBSTeamAllocation(ByVal ds As CBSDataSet, ByVal LocationCode As String)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblCBSTeamAllocationTableAdapter
        adp.Connection = SqlConnection1
        adp.FillByLocationCode(ds.tblCBSTeamAllocation, LocationCode)
    End Sub

    Private Sub ReadtblCBSVariationData(ByVal ds As CBSDataSet, ByVal LocationCode As String)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblCBSVariationDataTableAdapter
        adp.Connection = SqlConnection1
        ' This adapter's query is FillByLocation, not FillByLocationCode, but it takes the same
        ' LocationCode argument.
        adp.FillByLocation(ds.tblCBSVariationData, LocationCode)
    End Sub

    Private Sub ReadtblClient(ByVal ds As CBSDataSet, ByVal LocationCode As String)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblClientTableAdapter
        adp.Connection = SqlConnection1
        adp.FillByLocationCode(ds.tblClient, LocationCode)
    End Sub

    Private Sub ReadtblClientDepartment(ByVal ds As CBSDataSet, ByVal LocationCode As String)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblClientDepartmentTableAdapter
        adp.Connection = SqlConnection1
        adp.FillByLocationCode(ds.tblClientDepartment, LocationCode)
    End Sub

    Private Sub ReadtblCity(ByVal ds As CBSDataSet)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblCityTableAdapter
        adp.Connection = SqlConnection1
        adp.Fill(ds.tblCity)
    End Sub

    Private Sub ReadtblCompany(ByVal ds As CBSDataSet)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblCompanyTableAdapter
        adp.Connection = SqlConnection1
        adp.Fill(ds.tblCompany)
    End Sub

    Private Sub ReadtblContact(ByVal ds As CBSDataSet, ByVal LocationCode As String)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblContactTableAdapter
        adp.Connection = SqlConnection1
        adp.FillByLocationCode(ds.tblContact, LocationCode)
    End Sub

    Private Sub ReadtblCountry(ByVal ds As CBSDataSet)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblCountryTableAdapter
        adp.Connection = SqlConnection1
        adp.Fill(ds.tblCountry)
    End Sub

    Private Sub ReadtblDepartment(ByVal ds As CBSDataSet)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblDepartmentTableAdapter
        adp.Connection = SqlConnection1
        adp.Fill(ds.tblDepartment)
    End Sub

    Private Sub ReadtblExtension(ByVal ds As CBSDataSet, ByVal LocationCode As String)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblExtensionTableAdapter
        adp.Connection = SqlConnection1
        adp.FillByLocationCode(ds.tblExtension, LocationCode)
    End Sub
    ''' <summary>
    ''' One typed query fills tblExtensionAllocation, where the untyped path needs two reads, one
    ''' for current and one for recently terminated allocations.
    ''' </summary>
    Private Sub ReadtblExtensionAllocationAll(ByVal ds As CBSDataSet, ByVal LocationCode As String)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblExtensionAllocationTableAdapter
        adp.Connection = SqlConnection1
        adp.FillByAllExtensions(ds.tblExtensionAllocation, LocationCode)
    End Sub

    Private Sub ReadtblExtensionDivert(ByVal ds As CBSDataSet, ByVal LocationCode As String)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblExtensionDivertTableAdapter
        adp.Connection = SqlConnection1
        adp.FillByLocationCode(ds.tblExtensionDivert, LocationCode)
    End Sub

    Private Sub ReadtblInvoiceGroup(ByVal ds As CBSDataSet)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblInvoiceGroupTableAdapter
        adp.Connection = SqlConnection1
        ' FillByCBS is the typed query used for tblActivityGroup, tblInvoiceGroup and
        ' tblItemMaster.
        adp.FillByCBS(ds.tblInvoiceGroup)
    End Sub

    Private Sub ReadtblItemMaster(ByVal ds As CBSDataSet)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblItemMasterTableAdapter
        adp.Connection = SqlConnection1
        adp.FillByCBS(ds.tblItemMaster)
    End Sub
    Private Sub ReadtblLocation(ByVal ds As CBSDataSet)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblLocationTableAdapter
        adp.Connection = SqlConnection1
        adp.Fill(ds.tblLocation)
    End Sub
    Private Sub ReadtblSite(ByVal ds As CBSDataSet)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblSiteTableAdapter
        adp.Connection = SqlConnection1
        adp.Fill(ds.tblSite)
    End Sub
    Private Sub ReadtblTax(ByVal ds As CBSDataSet)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblTaxTableAdapter
        adp.Connection = SqlConnection1
        adp.Fill(ds.tblTax)
    End Sub
    Private Sub ReadtblTaxRate(ByVal ds As CBSDataSet)
        Dim adp As New OTIISDBLib.CBSDataSetTableAdapters.tblTaxRateTableAdapter
        adp.Connection = SqlConnection1
        adp.Fill(ds.tblTaxRate)
    End Sub

    ''' <summary>
    ''' Loads every table through untyped reads, then copies the result into OTIISCBSDataSet and
    ''' builds the relations.
    ''' </summary>
    Public Function GetCBSDataSet() As DataSet
        Dim ds As DataSet = New DataSet
        ' No reads here open SqlConnection1 themselves, so each Fill opens and closes it in turn.
        ' Tables filled into a plain DataSet carry no constraints, so the read order does not
        ' matter until BuildRelationship runs.
        ReadtblAccountPeriod(ds)
        ReadtblActivityGroup(ds)
        ReadtblCallBillingTransaction(ds)
        ReadtblCBSBillCode(ds)
        ReadtblCBSClient(ds)
        ReadtblCBSTeamMaster(ds)
        ReadtblCBSTeamAllocation(ds)
        ReadtblCBSVariationData(ds)
        ReadtblCity(ds)
        ReadtblClient(ds)
        ReadtblClientDepartment(ds)
        ReadtblCompany(ds)
        ReadtblContact(ds)
        ReadtblCountry(ds)
        ReadtblDepartment(ds)
        ReadtblExtension(ds)
        ' Both loads append to the same tblExtensionAllocation table. This one takes allocations
        ' with Terminated=0 and the next takes Terminated=1, so the two sets never overlap.
        ReadtblExtensionAllocation(ds)
        ' Must run after ReadtblExtensionAllocation only in the sense that it appends to the table
        ' that call created. Run first, it would create the table itself and the other read would
        ' append instead.
        ReadtblExtensionAllocationTerminated(ds)
        ReadtblExtensionDivert(ds)
        ReadtblInvoiceGroup(ds)
        ReadtblItemMaster(ds)
        ReadtblLocation(ds)
        ReadtblSite(ds)
        ReadtblTax(ds)
        ReadtblTaxRate(ds)

        Dim newds As New OTIISCBSDataSet
        ' MissingSchemaAction.Ignore drops any table or column that OTIISCBSDataSet does not
        ' define, including extra columns from the SELECT * reads.
        newds.Merge(ds, False, MissingSchemaAction.Ignore)
        ' Neither tblCreditNote nor tblCreditNoteAllocation is filled above, yet BuildRelationship
        ' relates them. Both must therefore come from the OTIISCBSDataSet schema, and they are
        ' empty here.
        BuildRelationship(newds)
        ' The declared type is DataSet, but the object is an OTIISCBSDataSet, so callers can cast
        ' it. Read errors were already logged by the Read methods; BuildRelationship errors pass
        ' through unlogged.
        Return newds
    End Function

    ''' <summary>
    ''' Loads the call-billing data for one location into a typed CBSDataSet with relations built.
    ''' Errors are logged and rethrown.
    ''' </summary>
    Public Function GetCBSDataSet(ByVal LocationCode As String) As CBSDataSet
        ' Reads go straight into the typed set, so no merge step is needed and each table keeps
        ' the columns CBSDataSet defines.
        Dim ds As New CBSDataSet
        Try
            ReadtblAccountPeriod(ds)
            ReadtblActivityGroup(ds)
            ReadtblCallBillingTransaction(ds, LocationCode)
            ReadtblCBSBillCode(ds)
            ReadtblCBSClient(ds, LocationCode)
            ReadtblCBSTeamMaster(ds)
            ReadtblCBSTeamAllocation(ds, LocationCode)
            ReadtblCBSVariationData(ds, LocationCode)
            ReadtblCity(ds)
            ReadtblClient(ds, LocationCode)
            ReadtblClientDepartment(ds, LocationCode)
            ReadtblCompany(ds)
            ReadtblContact(ds, LocationCode)
            ReadtblCountry(ds)
            ReadtblDepartment(ds)
            ReadtblExtension(ds, LocationCode)
            ' One call replaces the two allocation reads of the untyped overload.
            ReadtblExtensionAllocationAll(ds, LocationCode)
            ReadtblExtensionDivert(ds, LocationCode)
            ReadtblInvoiceGroup(ds)
            ReadtblItemMaster(ds)
            ReadtblLocation(ds)
            ReadtblSite(ds)
            ReadtblTax(ds)
            ReadtblTaxRate(ds)
            ' Marks every loaded row Unchanged, so a later GetChanges on this set returns only
            ' edits made after loading.
            ds.AcceptChanges()
            ' The credit-note tables are not filled here, but they must exist in CBSDataSet for
            ' BuildRelationship.
            BuildRelationship(ds)
            ' After AcceptChanges and with relations in place, the set is ready for edits whose
            ' GetChanges can later go to SaveChanges.
            Return ds
        Catch ex As Exception
            ' This is where typed-read failures get their only log entry, because the typed Read
            ' methods do not log.
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The returned table still belongs to the CBSDataSet created here.
    ''' </summary>
    Public Function GetCallBillingTransaction(ByVal LocationCode As String) As CBSDataSet.tblCallBillingTransactionDataTable
        ' A new CBSDataSet is built on every call, and only its tblCallBillingTransaction table is
        ' filled.
        Dim ds As New CBSDataSet
        Try
            ReadtblCallBillingTransaction(ds, LocationCode)
            Return ds.tblCallBillingTransaction
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' No Try block here: ReadViewCBSReccuringCharge logs and rethrows any failure.
    ''' </summary>
    Public Function GetCBSCurrentRecurringCharge(ByVal LocationCode As String, ByVal periodcode As String) As DataSet
        Dim ds As DataSet = New DataSet
        ReadViewCBSReccuringCharge(ds, LocationCode, periodcode)
        Return ds
    End Function

    ''' <summary>
    ''' Every table named here must exist in ds, even if empty. ds.Tables returns Nothing for an
    ''' unknown name, and the resulting NullReferenceException is not labelled by the catch below.
    ''' Relation names must be unique within ds, so a second call on the same DataSet throws.
    ''' Relations added before a failure stay in place.
    ''' </summary>
    Public Shared Sub BuildRelationship(ByVal ds As DataSet)
        ' Stays Nothing until the first DataRelation constructor returns, which is what the
        ' ConstraintException handler tests.
        Dim rel As DataRelation = Nothing
        Try
            ' A relation built with no fourth argument, or with True, also adds a unique
            ' constraint on the parent column and a foreign key on the child, so the loaded rows
            ' must already satisfy both. The four-argument False relations only link rows for
            ' navigation and allow unmatched values.
            rel = New DataRelation("tblLocation-tblSite", _
                            ds.Tables("tblLocation").Columns("LocationCode"), _
                            ds.Tables("tblSite").Columns("LocationCode"))
            ' Constrained: LocationCode must be unique in tblLocation, and each
            ' tblSite.LocationCode must match a location or be null.
            ds.Relations.Add(rel)
            ' Each array has two elements (upper bound 1), one for each column of the composite
            ' keys below.
            Dim cols(1), cols2(1) As DataColumn
            cols(0) = ds.Tables("tblContact").Columns("ContactNo")
            cols(1) = ds.Tables("tblContact").Columns("ClientID")
            cols2(0) = ds.Tables("tblExtensionAllocation").Columns("ContactNo")
            cols2(1) = ds.Tables("tblExtensionAllocation").Columns("ClientID")
            ' False creates no constraints, so allocations whose contact is not loaded are still
            ' allowed.
            rel = New DataRelation("tblContact-tblExtensionAllocation", cols, cols2, False)
            ds.Relations.Add(rel)
            cols(0) = ds.Tables("tblExtension").Columns("ExtensionNo")
            cols(1) = ds.Tables("tblExtension").Columns("LocationCode")
            cols2(0) = ds.Tables("tblExtensionAllocation").Columns("Extension")
            cols2(1) = ds.Tables("tblExtensionAllocation").Columns("LocationCode")
            ' The child column is Extension in tblExtensionAllocation but ExtensionNo in the
            ' parent, paired with LocationCode on both sides. No constraints are created.
            rel = New DataRelation("tblExtension-tblExtensionAllocation", cols, cols2, False)
            ds.Relations.Add(rel)

            ' Constrained: every allocation's SiteID must match a loaded site or be null.
            rel = New DataRelation("tblSite-tblExtensionAllocation", ds.Tables("tblSite").Columns("SiteID"), ds.Tables("tblExtensionAllocation").Columns("SiteID"))
            ds.Relations.Add(rel)

            ' Constrained: CompanyID must be unique in tblCompany, and each site's CompanyID must
            ' match one.
            rel = New DataRelation("tblCompany-tblSite", ds.Tables("tblCompany").Columns("CompanyID"), ds.Tables("tblSite").Columns("CompanyID"))
            ds.Relations.Add(rel)

            ' Constrained: tblLocation is parent to both tblSite and tblExtension on LocationCode,
            ' using the unique constraint already in place.
            rel = New DataRelation("tblLocation-tblExtension", ds.Tables("tblLocation").Columns("LocationCode"), ds.Tables("tblExtension").Columns("LocationCode"))
            ds.Relations.Add(rel)

            ' Constrained: the child column is DefaultSite, not SiteID, so each loaded client's
            ' default site must be a loaded site.
            rel = New DataRelation("tblSite-tblClient", ds.Tables("tblSite").Columns("SiteID"), ds.Tables("tblClient").Columns("DefaultSite"))
            ds.Relations.Add(rel)

            ' Constrained: InvoiceID must be unique in tblInvoiceGroup, and each activity group's
            ' InvoiceID must match one.
            rel = New DataRelation("tblInvoiceGroup-tblActivityGroup", ds.Tables("tblInvoiceGroup").Columns("InvoiceID"), ds.Tables("tblActivityGroup").Columns("InvoiceID"))
            ds.Relations.Add(rel)

            ' Constrained: ActivityID must be unique in tblActivityGroup, and each loaded item's
            ' ActivityID must match one.
            rel = New DataRelation("tblActivityGroup-tblItemMaster", ds.Tables("tblActivityGroup").Columns("ActivityID"), ds.Tables("tblItemMaster").Columns("ActivityID"))
            ds.Relations.Add(rel)

            ' Passing True gives the same constraints as the three-argument form used elsewhere.
            rel = New DataRelation("tblTax-tblTaxRate", ds.Tables("tblTax").Columns("TaxCode"), ds.Tables("tblTaxRate").Columns("TaxCode"), True)
            ds.Relations.Add(rel)

            ' Constrained: CountryCode must be unique in tblCountry, and each tax must name a
            ' loaded country.
            rel = New DataRelation("tblCountry-tblTax", ds.Tables("tblCountry").Columns("CountryCode"), ds.Tables("tblTax").Columns("CountryCode"))
            ds.Relations.Add(rel)

            ' Both GetCBSDataSet overloads leave these two tables empty, so their constraints hold
            ' trivially there. InsertCBSCreditNote fills them in its own OTIISCBSDataSet.
            rel = New DataRelation("tblCreditNote-tblCreditNoteAllocation", ds.Tables("tblCreditNote").Columns("CreditNoteID"), ds.Tables("tblCreditNoteAllocation").Columns("CreditNoteID"), True)
            ds.Relations.Add(rel)


            ' The same two arrays are filled again, this time with the tblCBSClient and
            ' tblCBSTeamAllocation columns.
            cols(0) = ds.Tables("tblCBSClient").Columns("SiteID")
            cols(1) = ds.Tables("tblCBSClient").Columns("CBSCode")
            cols2(0) = ds.Tables("tblCBSTeamAllocation").Columns("SiteID")
            cols2(1) = ds.Tables("tblCBSTeamAllocation").Columns("CBSCode")

            ' No constraints are created: team allocations are linked to CBS clients on the SiteID
            ' and CBSCode pair for navigation only.
            rel = New DataRelation("tblCBSTeam-tblCBSTeamAllocation", cols, cols2, False)
            ds.Relations.Add(rel)

            rel = New DataRelation("tblSite-tblCBSClient", _
                ds.Tables("tblSite").Columns("SiteID"), _
                ds.Tables("tblCBSClient").Columns("SiteID"))
            ' Constrained: each CBS client's SiteID must match a loaded site or be null. This is
            ' the last relation, so on success every earlier relation is in place.
            ds.Relations.Add(rel)


        Catch exp As System.Data.ConstraintException
            ' rel is still Nothing only if the very first relation could not be built.
            If rel Is Nothing Then
                Throw exp
            Else
                ' rel holds the last relation constructed, which is the failing one when Add
                ' raises the error; its name is put in front of the original message.
                Throw New System.Data.ConstraintException(rel.RelationName & vbNewLine & exp.ToString)
            End If
        Catch ex As Exception
            ' Any other exception type, including one raised while looking up a table or column,
            ' is rethrown without the relation name.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Saves the pending rows of seven tables in one transaction; any exception that reaches the
    ''' catch rolls back all of them.
    ''' </summary>
    Public Sub SaveChanges(ByVal theChanges As DataSet)
        Try
            ' Opens SqlConnection1 if needed and enlists the seven writable adapters, so every
            ' UpdateData call below runs inside one transaction.
            BeginTransaction()
            ' The order follows the relations built in BuildRelationship: tblCBSClient before
            ' tblCBSTeamAllocation, and tblCreditNote before tblCreditNoteAllocation. That way
            ' added parent rows reach the database before the children that refer to them. All
            ' seven adapters share the transaction opened above.
            UpdateData(theChanges, Me.sdaCallBillingTransaction, Globals.ConcurrencyResolusion.LastOneWin)
            ' tblCBSTeamMaster is written before tblCBSClient and tblCBSTeamAllocation. Each
            ' UpdateData call writes only its own mapped table from theChanges, and tables it does
            ' not map are left alone.
            UpdateData(theChanges, Me.sdaCBSTeamMaster, Globals.ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaCBSClient, Globals.ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaCBSTeamAllocation, Globals.ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaCBSVariationData, Globals.ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaCreditNote, Globals.ConcurrencyResolusion.LastOneWin)
            UpdateData(theChanges, Me.sdaCreditNoteAllocation, Globals.ConcurrencyResolusion.LastOneWin)
            ' Reached only when every UpdateData returns. Under LastOneWin a concurrency failure
            ' returns normally, so the commit still happens with the rows sent so far.
            trans.Commit()
        Catch ex As Exception
            ' With its default argument, RollBackTransaction rethrows ex itself, or a wrapper if
            ' the rollback fails with a live connection.
            RollBackTransaction(trans, ex)
            Throw ex
        Finally
            ' The transaction is disposed after commit or rollback, but the field keeps pointing
            ' at it until the next BeginTransaction.
            If Not (trans Is Nothing) Then
                ' SqlConnection1 is not closed here, so it stays open after SaveChanges returns or
                ' throws, until the component is disposed.
                trans.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' ConcurrencyResolution decides which update failures are swallowed; other exception types
    ''' pass through unchanged.
    ''' </summary>
    Private Sub UpdateData(ByVal theChanges As DataSet, ByVal sdaAdapter As SqlDataAdapter, ByVal ConcurrencyResolution As Globals.ConcurrencyResolusion, Optional ByVal Topic As String = "")
        ' Topic defaults to the first mapping's source table, which is "Table" for every adapter
        ' here.
        If Topic.Length = 0 Then
            Topic = sdaAdapter.TableMappings(0).SourceTable
        End If
        Try
            ' TableMappings(0).SourceTable is "Table" for every adapter here. The mapping turns it
            ' into that adapter's own table name, so only that one table of theChanges is written,
            ' and its rows must use the mapped column names. When a command affects no rows, the
            ' adapter raises DBConcurrencyException and stops at that row, so later rows in the
            ' same table are not sent.
            sdaAdapter.Update(theChanges, sdaAdapter.TableMappings(0).SourceTable)
        Catch ex As DBConcurrencyException
            ' Example: five modified rows where the third matches no database row. Rows one and
            ' two are written, the third raises here, and rows four and five stay pending in
            ' theChanges whichever case then applies.
            Select Case ConcurrencyResolution
                Case Globals.ConcurrencyResolusion.ThrowException
                    ' ThrowException hands the failure to the caller, which in SaveChanges leads
                    ' to a rollback of the whole transaction.
                    Throw ex
                Case Globals.ConcurrencyResolusion.IgnoreDeleteOnly
                    ' A concurrency error on a deleted row means the row is already gone from the
                    ' database, so it is not treated as a failure.
                    If ex.Row.RowState = DataRowState.Deleted Then
                        ' Ignore the update (Used to ignore already deleted rows)
                    Else
                        ' Modified or added rows that hit a concurrency failure are still rethrown
                        ' under IgnoreDeleteOnly.
                        Throw ex
                    End If
                ' LastOneWin swallows the exception. Rows already sent stay in the open
                ' transaction, the rest of this table goes unsent, and the caller goes on to
                ' commit.
                Case Globals.ConcurrencyResolusion.LastOneWin
                ' Case Else also swallows, so under LastOneWinPlusIgnorePK a concurrency failure
                ' is ignored just as under LastOneWin.
                Case Else
            End Select
        Catch ex As SqlException
            ' Under LastOneWinPlusIgnorePK this branch swallows every SqlException, not only key
            ' violations.
            If ConcurrencyResolution = Globals.ConcurrencyResolusion.LastOneWinPlusIgnorePK Then
                ' Ignore the primary key violation
            Else
                ' Under every other resolution, including LastOneWin, a SqlException reaches the
                ' caller and, in SaveChanges, triggers the rollback.
                Throw ex
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Creates one credit note and one allocation of the same NetAmount for PeriodCode in a single
    ''' transaction, then returns the CreditNoteID held by the row after saving.
    ''' </summary>
    Public Function InsertCBSCreditNote(ByVal ClientID As String, ByVal ClientCode As String, ByVal SiteID As String, ByVal PeriodCode As String, ByVal TransDate As Date, ByVal NetAmount As Decimal, ByVal Notes As String) As Integer
        ' A new, empty OTIISCBSDataSet is built per call, so Update sees only the two rows added
        ' below.
        Dim dsOTIIS As New OTIISCBSDataSet
        Dim newrowCreditNote As OTIISCBSDataSet.tblCreditNoteRow = dsOTIIS.tblCreditNote.NewtblCreditNoteRow
        ' -1 is a placeholder key until the insert supplies the generated one.
        newrowCreditNote.CreditNoteID = -1
        newrowCreditNote.ClientID = ClientID
        newrowCreditNote.ClientCode = ClientCode
        newrowCreditNote.SiteID = SiteID
        ' The activity, invoice group and item are fixed literals, so every credit note made here
        ' is classed the same way whatever client, site or period is passed.
        newrowCreditNote.ActivityID = "AG016"
        newrowCreditNote.ActivityCode = "TelephoneUsage"
        newrowCreditNote.InvoiceID = "IG009"
        newrowCreditNote.InvoiceGroup = "COMMUNICATIONS"
        newrowCreditNote.ItemID = "IM000007"
        newrowCreditNote.ItemCode = "PHONECALL"
        newrowCreditNote.PeriodCode = PeriodCode
        newrowCreditNote.TransDate = TransDate
        newrowCreditNote.NetAmount = NetAmount
        newrowCreditNote.Notes = Notes
        ' The audit user is always "administrator"; the caller's identity is not recorded.
        newrowCreditNote.Createdby = "administrator"
        ' DateCreated and LastUpdated each read Now separately, so they can differ by the time
        ' between the two assignments.
        newrowCreditNote.DateCreated = Now
        newrowCreditNote.UpdatedBy = "administrator"
        newrowCreditNote.LastUpdated = Now
        ' Tax, WithHeldTax and the allocation's InvoiceNo are not assigned, so those columns keep
        ' whatever value the typed table gives new rows.
        newrowCreditNote.LoyaltyCredit = 0


        Dim newrowCreditNoteAllocation As OTIISCBSDataSet.tblCreditNoteAllocationRow = dsOTIIS.tblCreditNoteAllocation.NewtblCreditNoteAllocationRow
        ' Uses the same -1 placeholder as the note, so before saving the two rows agree on
        ' CreditNoteID.
        newrowCreditNoteAllocation.CreditNoteID = -1
        newrowCreditNoteAllocation.AllocatedAmt = NetAmount
        newrowCreditNoteAllocation.PeriodCode = PeriodCode

        ' Rows are added only after their fields are set, and the credit note goes in before its
        ' allocation.
        dsOTIIS.tblCreditNote.AddtblCreditNoteRow(newrowCreditNote)
        dsOTIIS.tblCreditNoteAllocation.AddtblCreditNoteAllocationRow(newrowCreditNoteAllocation)

        Try
            If (SqlConnection1.State <> ConnectionState.Open) Then SqlConnection1.Open()
            ' Enlists sdaCreditNote and sdaCreditNoteAllocation in the new transaction, so both
            ' inserts commit or roll back together.
            BeginTransaction()
            ' Update(DataSet) writes only the table mapped from "Table". This call touches only
            ' tblCreditNote, and the next one only tblCreditNoteAllocation.
            sdaCreditNote.Update(dsOTIIS)
            ' The allocation gets the real key only if sdaCreditNote's insert writes the generated
            ' CreditNoteID back into newrowCreditNote; otherwise it keeps -1. This copy must stay
            ' between the two Update calls.
            newrowCreditNoteAllocation.CreditNoteID = newrowCreditNote.CreditNoteID
            ' The allocation is inserted after its note, inside the same transaction.
            sdaCreditNoteAllocation.Update(dsOTIIS)
            trans.Commit()
        Catch ex As Exception
            Globals.LogErr(ex.ToString)
            ' The default ThrowOriginalException rethrows ex after the rollback, so the exception
            ' leaves this method and the Return below is reached only on success.
            RollBackTransaction(trans, ex)
        End Try
        ' Returns the key the note row holds after the insert: the generated one if the insert
        ' command wrote it back, otherwise -1.
        Return newrowCreditNote.CreditNoteID
    End Function

    ''' <summary>
    ''' Overwrites the client, site, period, date, amount and notes of an existing note and its
    ''' allocation. An unknown CreditNoteID updates no rows, and the transaction still commits.
    ''' </summary>
    Public Function UpdateCBSCreditNote(ByVal CreditNoteID As Integer, ByVal ClientID As String, ByVal ClientCode As String, ByVal SiteID As String, ByVal PeriodCode As String, ByVal TransDate As Date, ByVal NetAmount As Decimal, ByVal Notes As String) As Boolean
        Dim sqlcmd As SqlCommand
        Dim sqlcmd2 As SqlCommand
        Try
            ' Opens the connection and starts the transaction that both commands below join. If
            ' this call fails, the catch rolls back whatever trans referred to before.
            BeginTransaction()
            sqlcmd = New SqlCommand("UPDATE tblCreditNote " & _
                                    "SET ClientID = @ClientID," & _
                                    "ClientCode = @ClientCode," & _
                                    "SiteID = @SiteID," & _
                                    "PeriodCode = @PeriodCode," & _
                                    "TransDate = @TransDate," & _
                                    "NetAmount = @NetAmount," & _
                                    "Notes = @Notes," & _
                                    "UpdatedBy = 'administrator', " & _
                                    "LastUpdated = @LastUpdated " & _
                                    "WHERE CreditNoteID = @CreditNoteID")

            ' Set before execution because SqlConnection1 has a pending local transaction, and
            ' SqlClient rejects commands on it that do not carry that transaction.
            sqlcmd.Transaction = trans
            ' 60 seconds, twice the SqlCommand default of 30.
            sqlcmd.CommandTimeout = 60
            ' Parameter types are inferred from the values: Integer as Int, String as NVarChar,
            ' Date as DateTime and Decimal as Decimal.
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@CreditNoteID", CreditNoteID))
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@ClientID", ClientID))
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@ClientCode", ClientCode))
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@SiteID", SiteID))
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@PeriodCode", PeriodCode))
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@TransDate", TransDate))
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@NetAmount", NetAmount))
            ' A Notes of Nothing leaves the parameter value null rather than DBNull.Value, which
            ' SqlClient reports as a missing parameter. The update then fails, rolls back and
            ' returns False.
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@Notes", Notes))
            ' Now is the local clock of the calling machine.
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@LastUpdated", Now))

            ' The connection can be assigned after the parameters; all that counts is that it is
            ' set before ExecuteNonQuery.
            sqlcmd.Connection = SqlConnection1

            sqlcmd2 = New SqlCommand("UPDATE tblCreditNoteAllocation " & _
                                    "SET AllocatedAmt = @AllocatedAmt," & _
                                    "PeriodCode = @PeriodCode " & _
                                    "WHERE CreditNoteID = @CreditNoteID")
            sqlcmd2.Transaction = trans
            sqlcmd2.CommandTimeout = 60
            ' Matches every allocation row with this CreditNoteID, not one particular PeriodCode.
            sqlcmd2.Parameters.Add(New SqlClient.SqlParameter("@CreditNoteID", CreditNoteID))
            ' Every allocation row of this credit note gets the full NetAmount and the new
            ' PeriodCode. InsertCBSCreditNote creates exactly one allocation per note, which keeps
            ' the two amounts equal.
            sqlcmd2.Parameters.Add(New SqlClient.SqlParameter("@AllocatedAmt", NetAmount))
            sqlcmd2.Parameters.Add(New SqlClient.SqlParameter("@PeriodCode", PeriodCode))

            sqlcmd2.Connection = SqlConnection1

            ' The note is updated before its allocations. The row counts are not checked, so a
            ' CreditNoteID with no rows still returns True.
            sqlcmd.ExecuteNonQuery()
            ' Both statements run in one transaction, so the note and its allocation change
            ' together or not at all.
            sqlcmd2.ExecuteNonQuery()
            trans.Commit()
            Return True
        Catch ex As Exception
            ' False asks for no rethrow, so a normal rollback lets the method return False. If the
            ' rollback itself fails with a SqlException while the connection is still live, the
            ' wrapper exception escapes and the log call below is skipped.
            RollBackTransaction(trans, ex, False)
            ' Logged after the rollback, so the log entry is written once the transaction state is
            ' settled.
            Globals.LogErr(ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' An unknown CreditNoteID deletes nothing, and the transaction still commits.
    ''' </summary>
    Public Function DeleteCBSCreditNote(ByVal CreditNoteID As Integer) As Boolean
        Dim sqlcmd As SqlCommand
        Dim sqlcmd2 As SqlCommand
        Try
            ' Same transaction set-up as UpdateCBSCreditNote; both deletes below run on
            ' SqlConnection1 under trans.
            BeginTransaction()
            sqlcmd = New SqlCommand("DELETE FROM tblCreditNote " & _
                                    "WHERE CreditNoteID = @CreditNoteID")


            ' Required, as in the update method, because the connection has a pending local
            ' transaction.
            sqlcmd.Transaction = trans

            sqlcmd.CommandTimeout = 60

            ' One Integer parameter, sent as Int, is the only filter, so every row with this
            ' CreditNoteID is removed from each table.
            sqlcmd.Parameters.Add(New SqlClient.SqlParameter("@CreditNoteID", CreditNoteID))


            sqlcmd.Connection = SqlConnection1

            sqlcmd2 = New SqlCommand("DELETE FROM tblCreditNoteAllocation " & _
                                    "WHERE CreditNoteID = @CreditNoteID")

            sqlcmd2.Transaction = trans

            sqlcmd2.CommandTimeout = 60

            sqlcmd2.Parameters.Add(New SqlClient.SqlParameter("@CreditNoteID", CreditNoteID))


            sqlcmd2.Connection = SqlConnection1
            ' Allocation rows are removed before the credit note they point at. Both statements
            ' share one transaction, so a failure in either leaves both tables as they were.
            sqlcmd2.ExecuteNonQuery()

            ' The note is deleted second, once no allocation rows point at it.
            sqlcmd.ExecuteNonQuery()
            ' Commits even if either delete affected zero rows.
            trans.Commit()
            Return True
        Catch ex As Exception
            ' Same handling as UpdateCBSCreditNote: the rollback does not rethrow, so the method
            ' returns False unless the rollback itself throws.
            RollBackTransaction(trans, ex, False)
            Globals.LogErr(ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Opens the connection if needed and enlists every insert, update and delete command of the
    ''' seven writable adapters. A command on a connection with a pending local transaction fails
    ''' unless its Transaction is set. trans is a single field, so an instance handles one
    ''' transaction at a time, and each call replaces the previous reference.
    ''' </summary>
    Private Sub BeginTransaction()
        ' An already open connection is reused. SqlConnection allows only one local transaction at
        ' a time, so starting a second while an earlier one is still pending throws
        ' InvalidOperationException.
        If SqlConnection1.State <> ConnectionState.Open Then SqlConnection1.Open()
        ' The new transaction replaces the previous reference in trans; the old object is not
        ' touched here.
        trans = SqlConnection1.BeginTransaction
        ' Only the insert, update and delete commands of these seven adapters are enlisted. The
        ' designer select commands and the Read methods' commands are not, so a Fill on
        ' SqlConnection1 while this transaction is pending is rejected.
        Me.sdaCallBillingTransaction.InsertCommand.Transaction = trans
        Me.sdaCallBillingTransaction.UpdateCommand.Transaction = trans
        Me.sdaCallBillingTransaction.DeleteCommand.Transaction = trans

        Me.sdaCBSClient.InsertCommand.Transaction = trans
        Me.sdaCBSClient.UpdateCommand.Transaction = trans
        Me.sdaCBSClient.DeleteCommand.Transaction = trans

        Me.sdaCBSTeamAllocation.InsertCommand.Transaction = trans
        Me.sdaCBSTeamAllocation.UpdateCommand.Transaction = trans
        Me.sdaCBSTeamAllocation.DeleteCommand.Transaction = trans

        Me.sdaCBSTeamMaster.InsertCommand.Transaction = trans
        Me.sdaCBSTeamMaster.UpdateCommand.Transaction = trans
        Me.sdaCBSTeamMaster.DeleteCommand.Transaction = trans

        Me.sdaCBSVariationData.InsertCommand.Transaction = trans
        Me.sdaCBSVariationData.UpdateCommand.Transaction = trans
        Me.sdaCBSVariationData.DeleteCommand.Transaction = trans

        ' The credit-note adapters are enlisted here too, which lets InsertCBSCreditNote run both
        ' of its Update calls in one transaction.
        Me.sdaCreditNote.InsertCommand.Transaction = trans
        Me.sdaCreditNote.UpdateCommand.Transaction = trans
        Me.sdaCreditNote.DeleteCommand.Transaction = trans

        Me.sdaCreditNoteAllocation.InsertCommand.Transaction = trans
        Me.sdaCreditNoteAllocation.UpdateCommand.Transaction = trans
        Me.sdaCreditNoteAllocation.DeleteCommand.Transaction = trans

    End Sub

    ''' <summary>
    ''' Rolls back Trans and rethrows e. With the default ThrowOriginalException=True, this method
    ''' always ends in an exception and never returns normally to its caller.
    ''' </summary>
    Private Shared Sub RollBackTransaction(ByVal Trans As SqlTransaction, ByVal e As Exception, Optional ByVal ThrowOriginalException As Boolean = True)
        ' Shared, so it works only on the transaction passed in, not on the trans field.
        Try
            ' If BeginTransaction failed before assigning trans, Trans is the previous, already
            ' finished transaction. Rollback on it raises InvalidOperationException, or
            ' ObjectDisposedException, which derives from it, and that is caught below.
            If Trans IsNot Nothing Then Trans.Rollback()
        Catch ex As InvalidOperationException
            ' The transaction has already completed or been disposed; e is rethrown below.
        Catch ex As SqlException
            ' Connection is Nothing once the transaction has already been committed, rolled back
            ' or ended by the server. In that case the rollback error is dropped and e is rethrown
            ' below.
            If Trans.Connection IsNot Nothing Then
                ' The original exception becomes the inner exception; the rollback error survives
                ' only as its type name in the message.
                Throw New Exception("An exception of type " & ex.GetType.ToString() & " was encountered while attempting to roll back the transaction.", e)
            End If
        End Try

        ' With False the method returns normally after the rollback attempt, which is how
        ' UpdateCBSCreditNote and DeleteCBSCreditNote can return False.
        If ThrowOriginalException Then
            ' Rethrows the caller's original exception object, not any exception from the
            ' rollback.
            Throw e
        End If
    End Sub

End Class
