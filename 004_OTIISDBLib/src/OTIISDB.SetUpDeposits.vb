Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports ElmeZo.clsExceptionHandling
Imports System.Security.Cryptography
Imports System.Text

Imports VB = Microsoft.VisualBasic


Imports System.Data.OleDb
Imports ValbeRel
Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OTIISDB))
        Me.sdaSecurityDeposit.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblSecurityDeposit, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colDepositNo, colDepositNo), New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping("ItemCode", "ItemCode"), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping("BilledAmt", "BilledAmt"), New System.Data.Common.DataColumnMapping("DatePaid", "DatePaid"), New System.Data.Common.DataColumnMapping("AmtHeld", "AmtHeld"), New System.Data.Common.DataColumnMapping(colPeriodCode, colPeriodCode), New System.Data.Common.DataColumnMapping(colDepositBillNo, colDepositBillNo), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("BillingDate", "BillingDate"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby")})})
        Me.sdaSecurityDeposit.UpdateCommand = Me.SqlUpdateCommand48
        '
        'SqlDeleteCommand48
        '
        Me.SqlDeleteCommand48.CommandText = "DELETE FROM [tblSecurityDeposit] WHERE (([DepositNo] = @Original_DepositNo))"
        Me.SqlDeleteCommand48.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand48.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_DepositNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colDepositNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand48
        '
        Me.SqlInsertCommand48.CommandText = resources.GetString("SqlInsertCommand48.CommandText")
        Me.SqlInsertCommand48.Connection = Me.SqlConnection1
        Me.SqlInsertCommand48.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 0, "ClientCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 0, colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 0, "ItemCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 0, colSiteID), New System.Data.SqlClient.SqlParameter("@BilledAmt", System.Data.SqlDbType.Money, 0, "BilledAmt"), New System.Data.SqlClient.SqlParameter("@DatePaid", System.Data.SqlDbType.DateTime, 0, "DatePaid"), New System.Data.SqlClient.SqlParameter("@AmtHeld", System.Data.SqlDbType.Money, 0, "AmtHeld"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 0, colPeriodCode), New System.Data.SqlClient.SqlParameter("@DepositBillNo", System.Data.SqlDbType.Int, 0, colDepositBillNo), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.NVarChar, 0, "Note"), New System.Data.SqlClient.SqlParameter("@BillingDate", System.Data.SqlDbType.DateTime, 0, "BillingDate"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 0, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 0, colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 0, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 0, "Updatedby")})
        '
        'SqlSelectCommand56
        '
        Me.SqlSelectCommand56.CommandText = resources.GetString("SqlSelectCommand56.CommandText")
        Me.SqlSelectCommand56.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand48
        '
        Me.SqlUpdateCommand48.CommandText = resources.GetString("SqlUpdateCommand48.CommandText")
        Me.SqlUpdateCommand48.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand48.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 0, "ClientCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 0, colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 0, "ItemCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 0, colSiteID), New System.Data.SqlClient.SqlParameter("@BilledAmt", System.Data.SqlDbType.Money, 0, "BilledAmt"), New System.Data.SqlClient.SqlParameter("@DatePaid", System.Data.SqlDbType.DateTime, 0, "DatePaid"), New System.Data.SqlClient.SqlParameter("@AmtHeld", System.Data.SqlDbType.Money, 0, "AmtHeld"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 0, colPeriodCode), New System.Data.SqlClient.SqlParameter("@DepositBillNo", System.Data.SqlDbType.Int, 0, colDepositBillNo), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.NVarChar, 0, "Note"), New System.Data.SqlClient.SqlParameter("@BillingDate", System.Data.SqlDbType.DateTime, 0, "BillingDate"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 0, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 0, colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 0, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 0, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Original_DepositNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colDepositNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@DepositNo", System.Data.SqlDbType.Int, 4, colDepositNo)})
        '
        'sdaDepositReceipt
        '
        Me.sdaDepositReceipt.DeleteCommand = Me.SqlDeleteCommand49
        Me.sdaDepositReceipt.InsertCommand = Me.SqlInsertCommand49
        Me.sdaDepositReceipt.SelectCommand = Me.SqlSelectCommand57
        Me.sdaDepositReceipt.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblDepositReceipt, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colReceiptNo, colReceiptNo), New System.Data.Common.DataColumnMapping("AllocatedAmt", "AllocatedAmt"), New System.Data.Common.DataColumnMapping(colInvoiceNo, colInvoiceNo), New System.Data.Common.DataColumnMapping(colDepositNo, colDepositNo)})})
        Me.sdaDepositReceipt.UpdateCommand = Me.SqlUpdateCommand49
        '
        'SqlDeleteCommand49
        '
        Me.SqlDeleteCommand49.CommandText = resources.GetString("SqlDeleteCommand49.CommandText")
        Me.SqlDeleteCommand49.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand49.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_DepositNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colDepositNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ReceiptNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colReceiptNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_AllocatedAmt", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AllocatedAmt", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand49
        '
        Me.SqlInsertCommand49.CommandText = resources.GetString("SqlInsertCommand49.CommandText")
        Me.SqlInsertCommand49.Connection = Me.SqlConnection1
        Me.SqlInsertCommand49.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ReceiptNo", System.Data.SqlDbType.Int, 4, colReceiptNo), New System.Data.SqlClient.SqlParameter("@AllocatedAmt", System.Data.SqlDbType.Money, 8, "AllocatedAmt"), New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, colInvoiceNo), New System.Data.SqlClient.SqlParameter("@DepositNo", System.Data.SqlDbType.Int, 4, colDepositNo)})
        '
        'SqlSelectCommand57
        '
        Me.SqlSelectCommand57.CommandText = "SELECT ReceiptNo, AllocatedAmt, InvoiceNo, DepositNo FROM tblDepositReceipt"
        Me.SqlSelectCommand57.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand49
        '
        Me.SqlUpdateCommand49.CommandText = resources.GetString("SqlUpdateCommand49.CommandText")
        Me.SqlUpdateCommand49.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand49.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ReceiptNo", System.Data.SqlDbType.Int, 4, colReceiptNo), New System.Data.SqlClient.SqlParameter("@AllocatedAmt", System.Data.SqlDbType.Money, 8, "AllocatedAmt"), New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, colInvoiceNo), New System.Data.SqlClient.SqlParameter("@DepositNo", System.Data.SqlDbType.Int, 4, colDepositNo), New System.Data.SqlClient.SqlParameter("@Original_DepositNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colDepositNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ReceiptNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colReceiptNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_AllocatedAmt", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AllocatedAmt", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaDepositBilled
        '
        Me.sdaDepositBilled.DeleteCommand = Me.SqlDeleteCommand50
        Me.sdaDepositBilled.InsertCommand = Me.SqlInsertCommand50
        Me.sdaDepositBilled.SelectCommand = Me.SqlSelectCommand58
        Me.sdaDepositBilled.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblDepositBilled, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colDepositBillNo, colDepositBillNo), New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping("ItemCode", "ItemCode"), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping("BilledAmt", "BilledAmt"), New System.Data.Common.DataColumnMapping(colPeriodCode, colPeriodCode), New System.Data.Common.DataColumnMapping("BillingDate", "BillingDate"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("Paid", "Paid"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping(colDepositNo, colDepositNo), New System.Data.Common.DataColumnMapping("OwingAmt", "OwingAmt")})})
        Me.sdaDepositBilled.UpdateCommand = Me.SqlUpdateCommand50
        '
        'SqlDeleteCommand50
        '
        Me.SqlDeleteCommand50.CommandText = "DELETE FROM tblDepositBilled WHERE (DepositBillNo = @Original_DepositBillNo)"
        Me.SqlDeleteCommand50.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand50.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_DepositBillNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colDepositBillNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand50
        '
        Me.SqlInsertCommand50.CommandText = resources.GetString("SqlInsertCommand50.CommandText")
        Me.SqlInsertCommand50.Connection = Me.SqlConnection1
        Me.SqlInsertCommand50.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 50, "ClientCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@BilledAmt", System.Data.SqlDbType.Money, 8, "BilledAmt"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, colPeriodCode), New System.Data.SqlClient.SqlParameter("@BillingDate", System.Data.SqlDbType.DateTime, 8, "BillingDate"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.NVarChar, 250, "Note"), New System.Data.SqlClient.SqlParameter("@Paid", System.Data.SqlDbType.Bit, 1, "Paid"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@DepositNo", System.Data.SqlDbType.Int, 4, colDepositNo), New System.Data.SqlClient.SqlParameter("@OwingAmt", System.Data.SqlDbType.Money, 8, "OwingAmt")})
        '
        'SqlSelectCommand58
        '
        Me.SqlSelectCommand58.CommandText = resources.GetString("SqlSelectCommand58.CommandText")
        Me.SqlSelectCommand58.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand50
        '
        Me.SqlUpdateCommand50.CommandText = resources.GetString("SqlUpdateCommand50.CommandText")
        Me.SqlUpdateCommand50.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand50.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 50, "ClientCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@BilledAmt", System.Data.SqlDbType.Money, 8, "BilledAmt"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, colPeriodCode), New System.Data.SqlClient.SqlParameter("@BillingDate", System.Data.SqlDbType.DateTime, 8, "BillingDate"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.NVarChar, 250, "Note"), New System.Data.SqlClient.SqlParameter("@Paid", System.Data.SqlDbType.Bit, 1, "Paid"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@DepositNo", System.Data.SqlDbType.Int, 4, colDepositNo), New System.Data.SqlClient.SqlParameter("@OwingAmt", System.Data.SqlDbType.Money, 8, "OwingAmt"), New System.Data.SqlClient.SqlParameter("@Original_DepositBillNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colDepositBillNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@DepositBillNo", System.Data.SqlDbType.Int, 4, colDepositBillNo)})
        '
        'sdaClosedDepositReceipt
        '
        Me.sdaClosedDepositReceipt.DeleteCommand = Me.SqlDeleteCommand51
        Me.sdaClosedDepositReceipt.InsertCommand = Me.SqlInsertCommand51
        Me.sdaClosedDepositReceipt.SelectCommand = Me.SqlSelectCommand59
        Me.sdaClosedDepositReceipt.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblClosedDepositReceipt, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colReceiptNo, colReceiptNo), New System.Data.Common.DataColumnMapping("AllocatedAmt", "AllocatedAmt"), New System.Data.Common.DataColumnMapping(colInvoiceNo, colInvoiceNo), New System.Data.Common.DataColumnMapping(colDepositNo, colDepositNo), New System.Data.Common.DataColumnMapping("Closedby", "Closedby"), New System.Data.Common.DataColumnMapping("ClosedTime", "ClosedTime")})})
        Me.sdaClosedDepositReceipt.UpdateCommand = Me.SqlUpdateCommand51
        '
        'SqlDeleteCommand51
        '
        Me.SqlDeleteCommand51.CommandText = resources.GetString("SqlDeleteCommand51.CommandText")
        Me.SqlDeleteCommand51.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand51.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_DepositNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colDepositNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ReceiptNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colReceiptNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_AllocatedAmt", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AllocatedAmt", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ClosedTime", System.Data.SqlDbType.DateTime, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ClosedTime", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Closedby", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Closedby", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand51
        '
        Me.SqlInsertCommand51.CommandText = resources.GetString("SqlInsertCommand51.CommandText")
        Me.SqlInsertCommand51.Connection = Me.SqlConnection1
        Me.SqlInsertCommand51.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ReceiptNo", System.Data.SqlDbType.Int, 4, colReceiptNo), New System.Data.SqlClient.SqlParameter("@AllocatedAmt", System.Data.SqlDbType.Money, 8, "AllocatedAmt"), New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, colInvoiceNo), New System.Data.SqlClient.SqlParameter("@DepositNo", System.Data.SqlDbType.Int, 4, colDepositNo), New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"), New System.Data.SqlClient.SqlParameter("@ClosedTime", System.Data.SqlDbType.DateTime, 8, "ClosedTime")})
        '
        'SqlSelectCommand59
        '
        Me.SqlSelectCommand59.CommandText = "SELECT ReceiptNo, AllocatedAmt, InvoiceNo, DepositNo, Closedby, ClosedTime FROM " & _
            "tblClosedDepositReceipt"
        Me.SqlSelectCommand59.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand51
        '
        Me.SqlUpdateCommand51.CommandText = resources.GetString("SqlUpdateCommand51.CommandText")
        Me.SqlUpdateCommand51.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand51.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ReceiptNo", System.Data.SqlDbType.Int, 4, colReceiptNo), New System.Data.SqlClient.SqlParameter("@AllocatedAmt", System.Data.SqlDbType.Money, 8, "AllocatedAmt"), New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, colInvoiceNo), New System.Data.SqlClient.SqlParameter("@DepositNo", System.Data.SqlDbType.Int, 4, colDepositNo), New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"), New System.Data.SqlClient.SqlParameter("@ClosedTime", System.Data.SqlDbType.DateTime, 8, "ClosedTime"), New System.Data.SqlClient.SqlParameter("@Original_DepositNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colDepositNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ReceiptNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colReceiptNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_AllocatedAmt", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AllocatedAmt", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ClosedTime", System.Data.SqlDbType.DateTime, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ClosedTime", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Closedby", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Closedby", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClosedDepositBilled
        '
        Me.sdaClosedDepositBilled.DeleteCommand = Me.SqlDeleteCommand52
        Me.sdaClosedDepositBilled.InsertCommand = Me.SqlInsertCommand52
        Me.sdaClosedDepositBilled.SelectCommand = Me.SqlSelectCommand60
        Me.sdaClosedDepositBilled.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblClosedDepositBilled, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colDepositBillNo, colDepositBillNo), New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping("ItemCode", "ItemCode"), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping("BilledAmt", "BilledAmt"), New System.Data.Common.DataColumnMapping(colPeriodCode, colPeriodCode), New System.Data.Common.DataColumnMapping("BillingDate", "BillingDate"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("Paid", "Paid"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("Closedby", "Closedby"), New System.Data.Common.DataColumnMapping("ClosedTime", "ClosedTime")})})
        Me.sdaClosedDepositBilled.UpdateCommand = Me.SqlUpdateCommand52
        '
        'SqlDeleteCommand52
        '
        Me.SqlDeleteCommand52.CommandText = "DELETE FROM tblClosedDepositBilled WHERE (DepositBillNo = @Original_DepositBillN" & _
            "o)"
        Me.SqlDeleteCommand52.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand52.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_DepositBillNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colDepositBillNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand52
        '
        Me.SqlInsertCommand52.CommandText = resources.GetString("SqlInsertCommand52.CommandText")
        Me.SqlInsertCommand52.Connection = Me.SqlConnection1
        Me.SqlInsertCommand52.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@DepositBillNo", System.Data.SqlDbType.Int, 4, colDepositBillNo), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@BilledAmt", System.Data.SqlDbType.Money, 8, "BilledAmt"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, colPeriodCode), New System.Data.SqlClient.SqlParameter("@BillingDate", System.Data.SqlDbType.DateTime, 8, "BillingDate"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.NVarChar, 250, "Note"), New System.Data.SqlClient.SqlParameter("@Paid", System.Data.SqlDbType.Bit, 1, "Paid"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"), New System.Data.SqlClient.SqlParameter("@ClosedTime", System.Data.SqlDbType.DateTime, 8, "ClosedTime")})
        '
        'SqlSelectCommand60
        '
        Me.SqlSelectCommand60.CommandText = resources.GetString("SqlSelectCommand60.CommandText")
        Me.SqlSelectCommand60.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand52
        '
        Me.SqlUpdateCommand52.CommandText = resources.GetString("SqlUpdateCommand52.CommandText")
        Me.SqlUpdateCommand52.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand52.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@DepositBillNo", System.Data.SqlDbType.Int, 4, colDepositBillNo), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@BilledAmt", System.Data.SqlDbType.Money, 8, "BilledAmt"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, colPeriodCode), New System.Data.SqlClient.SqlParameter("@BillingDate", System.Data.SqlDbType.DateTime, 8, "BillingDate"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.NVarChar, 250, "Note"), New System.Data.SqlClient.SqlParameter("@Paid", System.Data.SqlDbType.Bit, 1, "Paid"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"), New System.Data.SqlClient.SqlParameter("@ClosedTime", System.Data.SqlDbType.DateTime, 8, "ClosedTime"), New System.Data.SqlClient.SqlParameter("@Original_DepositBillNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colDepositBillNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaDepositRefunded
        '
        Me.sdaDepositRefunded.DeleteCommand = Me.SqlDeleteCommand53
        Me.sdaDepositRefunded.InsertCommand = Me.SqlInsertCommand53
        Me.sdaDepositRefunded.SelectCommand = Me.SqlSelectCommand61
        Me.sdaDepositRefunded.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblDepositRefunded", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefundNo", "RefundNo"), New System.Data.Common.DataColumnMapping(colDepositNo, colDepositNo), New System.Data.Common.DataColumnMapping("RefundAmt", "RefundAmt"), New System.Data.Common.DataColumnMapping(colPeriodCode, colPeriodCode), New System.Data.Common.DataColumnMapping("RefundDate", "RefundDate"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("Refundedby", "Refundedby"), New System.Data.Common.DataColumnMapping("RefundedTime", "RefundedTime"), New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID)})})
        Me.sdaDepositRefunded.UpdateCommand = Me.SqlUpdateCommand53
        '
        'SqlDeleteCommand53
        '
        Me.SqlDeleteCommand53.CommandText = "DELETE FROM tblDepositRefunded WHERE (RefundNo = @Original_RefundNo)"
        Me.SqlDeleteCommand53.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand53.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefundNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefundNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand53
        '
        Me.SqlInsertCommand53.CommandText = resources.GetString("SqlInsertCommand53.CommandText")
        Me.SqlInsertCommand53.Connection = Me.SqlConnection1
        Me.SqlInsertCommand53.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@DepositNo", System.Data.SqlDbType.Int, 4, colDepositNo), New System.Data.SqlClient.SqlParameter("@RefundAmt", System.Data.SqlDbType.Money, 8, "RefundAmt"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, colPeriodCode), New System.Data.SqlClient.SqlParameter("@RefundDate", System.Data.SqlDbType.DateTime, 8, "RefundDate"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 200, "Note"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Refundedby", System.Data.SqlDbType.VarChar, 50, "Refundedby"), New System.Data.SqlClient.SqlParameter("@RefundedTime", System.Data.SqlDbType.DateTime, 8, "RefundedTime"), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID)})
        '
        'SqlSelectCommand61
        '
        Me.SqlSelectCommand61.CommandText = "SELECT RefundNo, DepositNo, RefundAmt, PeriodCode, RefundDate, Note, DateCreated" & _
            ", Createdby, LastUpdated, Updatedby, Refundedby, RefundedTime, ClientID, SiteID " & _
            "FROM tblDepositRefunded"
        Me.SqlSelectCommand61.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand53
        '
        Me.SqlUpdateCommand53.CommandText = resources.GetString("SqlUpdateCommand53.CommandText")
        Me.SqlUpdateCommand53.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand53.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@DepositNo", System.Data.SqlDbType.Int, 4, colDepositNo), New System.Data.SqlClient.SqlParameter("@RefundAmt", System.Data.SqlDbType.Money, 8, "RefundAmt"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, colPeriodCode), New System.Data.SqlClient.SqlParameter("@RefundDate", System.Data.SqlDbType.DateTime, 8, "RefundDate"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 200, "Note"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Refundedby", System.Data.SqlDbType.VarChar, 50, "Refundedby"), New System.Data.SqlClient.SqlParameter("@RefundedTime", System.Data.SqlDbType.DateTime, 8, "RefundedTime"), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@Original_RefundNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefundNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@RefundNo", System.Data.SqlDbType.Int, 4, "RefundNo")})
        '
        'sdaSubClient
        '
        Me.sdaSubClient.DeleteCommand = Me.SqlDeleteCommand54
        Me.sdaSubClient.InsertCommand = Me.SqlInsertCommand54
        Me.sdaSubClient.SelectCommand = Me.SqlSelectCommand62
        Me.sdaSubClient.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblSubClient, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("SubClientCode", "SubClientCode"), New System.Data.Common.DataColumnMapping("SubClientName", "SubClientName"), New System.Data.Common.DataColumnMapping(colClientID, colClientID)})})
        Me.sdaSubClient.UpdateCommand = Me.SqlUpdateCommand54
        '
        'SqlDeleteCommand54
        '
        Me.SqlDeleteCommand54.CommandText = "DELETE FROM tblSubClient WHERE (ClientID = @Original_ClientID) AND (SubClientCode" & _
            " = @Original_SubClientCode) AND (SubClientName = @Original_SubClientName)"
        Me.SqlDeleteCommand54.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand54.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SubClientCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubClientCode", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SubClientName", System.Data.SqlDbType.VarChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubClientName", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand54
        '
        Me.SqlInsertCommand54.CommandText = resources.GetString("SqlInsertCommand54.CommandText")
        Me.SqlInsertCommand54.Connection = Me.SqlConnection1
        Me.SqlInsertCommand54.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SubClientCode", System.Data.SqlDbType.VarChar, 6, "SubClientCode"), New System.Data.SqlClient.SqlParameter("@SubClientName", System.Data.SqlDbType.VarChar, 100, "SubClientName"), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, colClientID)})
        '
        'SqlSelectCommand62
        '
        Me.SqlSelectCommand62.CommandText = "SELECT SubClientCode, SubClientName, ClientID FROM tblSubClient"
        Me.SqlSelectCommand62.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand54
        '
        Me.SqlUpdateCommand54.CommandText = resources.GetString("SqlUpdateCommand54.CommandText")
        Me.SqlUpdateCommand54.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand54.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SubClientCode", System.Data.SqlDbType.VarChar, 6, "SubClientCode"), New System.Data.SqlClient.SqlParameter("@SubClientName", System.Data.SqlDbType.VarChar, 100, "SubClientName"), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, colClientID), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SubClientCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubClientCode", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SubClientName", System.Data.SqlDbType.VarChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubClientName", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaTaskTimerGroup
        '
        Me.sdaTaskTimerGroup.DeleteCommand = Me.SqlDeleteCommand56
        Me.sdaTaskTimerGroup.InsertCommand = Me.SqlInsertCommand56
        Me.sdaTaskTimerGroup.SelectCommand = Me.SqlSelectCommand64
        Me.sdaTaskTimerGroup.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblTaskTimerGroup, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colGroupID, colGroupID), New System.Data.Common.DataColumnMapping("Title", "Title"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        Me.sdaTaskTimerGroup.UpdateCommand = Me.SqlUpdateCommand56
        '
        'SqlDeleteCommand56
        '
        Me.SqlDeleteCommand56.CommandText = "DELETE FROM tblTaskTimerGroup WHERE (GroupID = @Original_GroupID)"
        Me.SqlDeleteCommand56.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand56.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_GroupID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colGroupID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand56
        '
        Me.SqlInsertCommand56.CommandText = "INSERT INTO tblTaskTimerGroup(Title, Description) VALUES (@Title, @Description); " & _
            "SELECT GroupID, Title, Description FROM tblTaskTimerGroup WHERE (GroupID = @@IDE" & _
            "NTITY)"
        Me.SqlInsertCommand56.Connection = Me.SqlConnection1
        Me.SqlInsertCommand56.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Title", System.Data.SqlDbType.VarChar, 50, "Title"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 200, "Description")})
        '
        'SqlSelectCommand64
        '
        Me.SqlSelectCommand64.CommandText = "SELECT GroupID, Title, Description FROM tblTaskTimerGroup"
        Me.SqlSelectCommand64.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand56
        '
        Me.SqlUpdateCommand56.CommandText = "UPDATE tblTaskTimerGroup SET Title = @Title, Description = @Description WHERE (Gr" & _
            "oupID = @Original_GroupID); SELECT GroupID, Title, Description FROM tblTaskTimer" & _
            "Group WHERE (GroupID = @GroupID)"
        Me.SqlUpdateCommand56.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand56.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Title", System.Data.SqlDbType.VarChar, 50, "Title"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 200, "Description"), New System.Data.SqlClient.SqlParameter("@Original_GroupID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colGroupID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, colGroupID)})
        '
        'sdaTaskTimerOffset
        '
        Me.sdaTaskTimerOffset.DeleteCommand = Me.SqlDeleteCommand57
        Me.sdaTaskTimerOffset.InsertCommand = Me.SqlInsertCommand57
        Me.sdaTaskTimerOffset.SelectCommand = Me.SqlSelectCommand65
        Me.sdaTaskTimerOffset.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblTaskTimerOffSet, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ItemCode", "ItemCode"), New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping(colGroupID, colGroupID), New System.Data.Common.DataColumnMapping("GroupName", "GroupName"), New System.Data.Common.DataColumnMapping("OffSet", "OffSet"), New System.Data.Common.DataColumnMapping(colCountryCode, colCountryCode)})})
        Me.sdaTaskTimerOffset.UpdateCommand = Me.SqlUpdateCommand57
        '
        'SqlDeleteCommand57
        '
        Me.SqlDeleteCommand57.CommandText = "DELETE FROM tblTaskTimerOffSet WHERE (CountryCode = @Original_CountryCode) AND (" & _
            "GroupID = @Original_GroupID) AND (ItemID = @Original_ItemID)"
        Me.SqlDeleteCommand57.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand57.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CountryCode", System.Data.SqlDbType.VarChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCountryCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_GroupID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colGroupID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colItemID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand57
        '
        Me.SqlInsertCommand57.CommandText = "INSERT INTO tblTaskTimerOffSet(ItemCode, ItemID, GroupID, GroupName, OffSet, Coun" & _
            "tryCode) VALUES (@ItemCode, @ItemID, @GroupID, @GroupName, @OffSet, @CountryCode" & _
            ")"
        Me.SqlInsertCommand57.Connection = Me.SqlConnection1
        Me.SqlInsertCommand57.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, colGroupID), New System.Data.SqlClient.SqlParameter("@GroupName", System.Data.SqlDbType.VarChar, 50, "GroupName"), New System.Data.SqlClient.SqlParameter("@OffSet", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "OffSet", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 2, colCountryCode)})
        '
        'SqlSelectCommand65
        '
        Me.SqlSelectCommand65.CommandText = "SELECT ItemCode, ItemID, GroupID, GroupName, OffSet, CountryCode FROM tblTaskTime" & _
            "rOffSet"
        Me.SqlSelectCommand65.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand57
        '
        Me.SqlUpdateCommand57.CommandText = resources.GetString("SqlUpdateCommand57.CommandText")
        Me.SqlUpdateCommand57.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand57.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, colGroupID), New System.Data.SqlClient.SqlParameter("@GroupName", System.Data.SqlDbType.VarChar, 50, "GroupName"), New System.Data.SqlClient.SqlParameter("@OffSet", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "OffSet", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 2, colCountryCode), New System.Data.SqlClient.SqlParameter("@Original_CountryCode", System.Data.SqlDbType.VarChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCountryCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_GroupID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colGroupID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colItemID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaTaskRecord
        '
        Me.sdaTaskRecord.DeleteCommand = Me.SqlDeleteCommand58
        Me.sdaTaskRecord.InsertCommand = Me.SqlInsertCommand58
        Me.sdaTaskRecord.SelectCommand = Me.SqlSelectCommand66
        Me.sdaTaskRecord.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblTaskRecord, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colTaskRecordID, colTaskRecordID), New System.Data.Common.DataColumnMapping(colUsername, colUsername), New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping("ItemCode", "ItemCode"), New System.Data.Common.DataColumnMapping(colActivityID, colActivityID), New System.Data.Common.DataColumnMapping("ActivityCode", "ActivityCode"), New System.Data.Common.DataColumnMapping("InvoiceCode", "InvoiceCode"), New System.Data.Common.DataColumnMapping(colInvoiceID, colInvoiceID), New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping("Duration", "Duration"), New System.Data.Common.DataColumnMapping("OriginalUnit", "OriginalUnit"), New System.Data.Common.DataColumnMapping("Unit", "Unit"), New System.Data.Common.DataColumnMapping("UnitCharge", "UnitCharge"), New System.Data.Common.DataColumnMapping("Tax", "Tax"), New System.Data.Common.DataColumnMapping("BillingAmt", "BillingAmt"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("Status", "Status"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("SubClientCode", "SubClientCode"), New System.Data.Common.DataColumnMapping("SubClientName", "SubClientName"), New System.Data.Common.DataColumnMapping("Closed", "Closed"), New System.Data.Common.DataColumnMapping("LastResumeTime", "LastResumeTime")})})
        Me.sdaTaskRecord.UpdateCommand = Me.SqlUpdateCommand58
        '
        'SqlDeleteCommand58
        '
        Me.SqlDeleteCommand58.CommandText = "DELETE FROM tblTaskRecord WHERE (TaskRecordID = @Original_TaskRecordID)"
        Me.SqlDeleteCommand58.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand58.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_TaskRecordID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colTaskRecordID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand58
        '
        Me.SqlInsertCommand58.CommandText = resources.GetString("SqlInsertCommand58.CommandText")
        Me.SqlInsertCommand58.Connection = Me.SqlConnection1
        Me.SqlInsertCommand58.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, colUsername), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 8, colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 5, colActivityID), New System.Data.SqlClient.SqlParameter("@ActivityCode", System.Data.SqlDbType.VarChar, 50, "ActivityCode"), New System.Data.SqlClient.SqlParameter("@InvoiceCode", System.Data.SqlDbType.VarChar, 50, "InvoiceCode"), New System.Data.SqlClient.SqlParameter("@InvoiceID", System.Data.SqlDbType.VarChar, 5, colInvoiceID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 50, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@Duration", System.Data.SqlDbType.Int, 4, "Duration"), New System.Data.SqlClient.SqlParameter("@OriginalUnit", System.Data.SqlDbType.Int, 4, "OriginalUnit"), New System.Data.SqlClient.SqlParameter("@Unit", System.Data.SqlDbType.Int, 4, "Unit"), New System.Data.SqlClient.SqlParameter("@UnitCharge", System.Data.SqlDbType.Money, 8, "UnitCharge"), New System.Data.SqlClient.SqlParameter("@Tax", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(0, Byte), "Tax", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@BillingAmt", System.Data.SqlDbType.Money, 8, "BillingAmt"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Int, 4, "Status"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.NVarChar, 250, "Description"), New System.Data.SqlClient.SqlParameter("@SubClientCode", System.Data.SqlDbType.VarChar, 50, "SubClientCode"), New System.Data.SqlClient.SqlParameter("@SubClientName", System.Data.SqlDbType.VarChar, 100, "SubClientName"), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed"), New System.Data.SqlClient.SqlParameter("@LastResumeTime", System.Data.SqlDbType.DateTime, 8, "LastResumeTime")})
        '
        'SqlSelectCommand66
        '
        Me.SqlSelectCommand66.CommandText = resources.GetString("SqlSelectCommand66.CommandText")
        Me.SqlSelectCommand66.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand58
        '
        Me.SqlUpdateCommand58.CommandText = resources.GetString("SqlUpdateCommand58.CommandText")
        Me.SqlUpdateCommand58.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand58.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, colUsername), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 8, colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 5, colActivityID), New System.Data.SqlClient.SqlParameter("@ActivityCode", System.Data.SqlDbType.VarChar, 50, "ActivityCode"), New System.Data.SqlClient.SqlParameter("@InvoiceCode", System.Data.SqlDbType.VarChar, 50, "InvoiceCode"), New System.Data.SqlClient.SqlParameter("@InvoiceID", System.Data.SqlDbType.VarChar, 5, colInvoiceID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 50, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@Duration", System.Data.SqlDbType.Int, 4, "Duration"), New System.Data.SqlClient.SqlParameter("@OriginalUnit", System.Data.SqlDbType.Int, 4, "OriginalUnit"), New System.Data.SqlClient.SqlParameter("@Unit", System.Data.SqlDbType.Int, 4, "Unit"), New System.Data.SqlClient.SqlParameter("@UnitCharge", System.Data.SqlDbType.Money, 8, "UnitCharge"), New System.Data.SqlClient.SqlParameter("@Tax", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(0, Byte), "Tax", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@BillingAmt", System.Data.SqlDbType.Money, 8, "BillingAmt"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Int, 4, "Status"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.NVarChar, 250, "Description"), New System.Data.SqlClient.SqlParameter("@SubClientCode", System.Data.SqlDbType.VarChar, 50, "SubClientCode"), New System.Data.SqlClient.SqlParameter("@SubClientName", System.Data.SqlDbType.VarChar, 100, "SubClientName"), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed"), New System.Data.SqlClient.SqlParameter("@LastResumeTime", System.Data.SqlDbType.DateTime, 8, "LastResumeTime"), New System.Data.SqlClient.SqlParameter("@Original_TaskRecordID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colTaskRecordID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@TaskRecordID", System.Data.SqlDbType.Int, 4, colTaskRecordID)})
        '
        'sdaPaymentMethod
        '
        Me.sdaPaymentMethod.DeleteCommand = Me.SqlDeleteCommand59
        Me.sdaPaymentMethod.InsertCommand = Me.SqlInsertCommand59
        Me.sdaPaymentMethod.SelectCommand = Me.SqlSelectCommand67
        Me.sdaPaymentMethod.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblPaymentMethod, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colPaymentCode, colPaymentCode), New System.Data.Common.DataColumnMapping("Name", "Name")})})
        Me.sdaPaymentMethod.UpdateCommand = Me.SqlUpdateCommand59
        '
        'SqlDeleteCommand59
        '
        Me.SqlDeleteCommand59.CommandText = "DELETE FROM tblPaymentMethod WHERE (PaymentCode = @Original_PaymentCode)"
        Me.SqlDeleteCommand59.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand59.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_PaymentCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colPaymentCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand59
        '
        Me.SqlInsertCommand59.CommandText = "INSERT INTO tblPaymentMethod(PaymentCode, Name) VALUES (@PaymentCode, @Name)"
        Me.SqlInsertCommand59.Connection = Me.SqlConnection1
        Me.SqlInsertCommand59.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PaymentCode", System.Data.SqlDbType.Int, 4, colPaymentCode), New System.Data.SqlClient.SqlParameter("@Name", System.Data.SqlDbType.VarChar, 50, "Name")})
        '
        'SqlSelectCommand67
        '
        Me.SqlSelectCommand67.CommandText = "SELECT PaymentCode, Name FROM tblPaymentMethod"
        Me.SqlSelectCommand67.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand59
        '
        Me.SqlUpdateCommand59.CommandText = "UPDATE tblPaymentMethod SET PaymentCode = @PaymentCode, Name = @Name WHERE (Payme" & _
            "ntCode = @Original_PaymentCode)"
        Me.SqlUpdateCommand59.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand59.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PaymentCode", System.Data.SqlDbType.Int, 4, colPaymentCode), New System.Data.SqlClient.SqlParameter("@Name", System.Data.SqlDbType.VarChar, 50, "Name"), New System.Data.SqlClient.SqlParameter("@Original_PaymentCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colPaymentCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaMenuList1
        '
        Me.sdaMenuList1.DeleteCommand = Me.SqlDeleteCommand64
        Me.sdaMenuList1.InsertCommand = Me.SqlInsertCommand64
        Me.sdaMenuList1.SelectCommand = Me.SqlSelectCommand69
        Me.sdaMenuList1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblMenuList1, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("MenuName", "MenuName"), New System.Data.Common.DataColumnMapping(colMenuList1Index, colMenuList1Index)})})
        Me.sdaMenuList1.UpdateCommand = Me.SqlUpdateCommand64
        '
        'SqlDeleteCommand64
        '
        Me.SqlDeleteCommand64.CommandText = "DELETE FROM tblMenuList1 WHERE (MenuList1Index = @Original_MenuList1Index) AND (M" & _
            "enuName = @Original_MenuName)"
        Me.SqlDeleteCommand64.Connection = Me.SqlConnection1

    End Sub

End Class
