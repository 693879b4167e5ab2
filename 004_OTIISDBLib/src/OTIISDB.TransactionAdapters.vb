' Declares the data adapters and SQL commands held by the OTIISDB component, named for withholding
' tax, transactions, charge units, invoices, credit notes, receipts, deposits, sub-clients and
' task timer groups. Each SqlDataAdapter moves rows between the database and in-memory tables:
' Fill runs its SelectCommand, and Update runs the insert, update or delete command that matches
' each changed row's state. Every field starts as Nothing, so it must be assigned before use.
' Being Friend, the fields are reachable from any code in the same assembly, and being WithEvents,
' they can be handled with Handles clauses in other parts of this partial class.
Imports System.ComponentModel
Imports System.Data.SqlClient

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    ''' <summary>
    ''' Assigning a new command to a WithEvents field moves any Handles-clause handlers from the old
    ''' object to the new one; replacing it does not dispose the old command.
    ''' </summary>
    Friend WithEvents SqlDeleteCommand18 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' An adapter uses a command only once that command is set on its SelectCommand, InsertCommand,
    ''' UpdateCommand or DeleteCommand property; being declared next to it in this list links
    ''' nothing.
    ''' </summary>
    Friend WithEvents sdaWithHoldingTax As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand40 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand33 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand33 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand33 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaWithHoldingTaxRate As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand41 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand34 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand34 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand34 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' If Update meets a row whose state needs a command the adapter lacks, such as a deleted row
    ''' with no DeleteCommand, it throws InvalidOperationException instead of skipping the row.
    ''' </summary>
    Friend WithEvents sdaCurrentTransaction As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaChargeUnit As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand43 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaCreditNote As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaInvoice As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaInvoiceLine As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaClosedTransaction As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaClosedRecurringCharge As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaClosedCreditNote As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' A command runs against the SqlConnection set on its Connection property; Fill opens a closed
    ''' connection for the call and closes it again, while an already open connection stays open.
    ''' </summary>
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaCreditNoteAllocation As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaClosedCreditNoteAllocation As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand51 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand43 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand43 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand43 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand50 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand42 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand42 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand42 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Update throws DBConcurrencyException when an update or delete command affects zero rows, and
    ''' stops at the first failing row unless ContinueUpdateOnError is set on the adapter.
    ''' </summary>
    Friend WithEvents sdaReceipt As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaReceiptAllocation As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand53 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand45 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand45 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand45 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaClosedReceipt As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaClosedReceiptAllocation As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand55 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand47 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand47 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand47 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Filling a table that has a primary key merges fetched rows into matching existing rows;
    ''' without a primary key, each repeated Fill appends duplicate rows.
    ''' </summary>
    Friend WithEvents sdaSecurityDeposit As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaDepositReceipt As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand57 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand49 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand49 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand49 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaDepositBilled As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaClosedDepositReceipt As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaClosedDepositBilled As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand59 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand51 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand51 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand51 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaDepositRefunded As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaSubClient As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand62 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand54 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand54 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand54 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaTaskTimerGroup As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand64 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' The UpdatedRowSource setting of an insert command decides whether values the database
    ''' returns, such as generated keys, are copied back into the in-memory row after Update.
    ''' </summary>
    Friend WithEvents SqlInsertCommand56 As System.Data.SqlClient.SqlCommand


#End Region

End Class
