' Declares the data-access members of the OTIISDB component: SqlDataAdapter fields named for
' billing, payment, VLAN, dictionary, suite, courier, rate, account-period and
' external-transaction data, plus numbered SqlCommand fields. Nothing here assigns them, so each
' field starts as Nothing, and a call through one before it is set raises a
' NullReferenceException. Option Strict Off lets the class use implicit narrowing conversions and
' late binding without explicit casts.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data.SqlTypes
Imports System.Security
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports ElmeZo


Partial Public Class OTIISDB

    Inherits System.ComponentModel.Component


#Region " Component  Designer generated code "

    ''' <summary>
    ''' Friend WithEvents makes each field reachable from any code in this assembly and lets methods
    ''' of the class attach to its events with a Handles clause; assigning a new object to such a
    ''' field moves those handlers to the new object automatically.
    ''' </summary>
    Friend WithEvents SqlUpdateCommand74 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand74 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' A SqlDataAdapter moves rows between a DataSet and SQL Server: Fill runs its SelectCommand,
    ''' and Update runs its InsertCommand, UpdateCommand or DeleteCommand for each row according to
    ''' that row's RowState.
    ''' </summary>
    Friend WithEvents sdaCreditCard As SqlClient.SqlDataAdapter
    Friend WithEvents sdaPaymentType As SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Commands are declared in runs of select, insert, update and delete, but the numbers inside
    ''' one run can differ, for example SqlSelectCommand85 followed by SqlInsertCommand75; the
    ''' numbers are only names and do not bind a command to any adapter.
    ''' </summary>
    Friend WithEvents SqlSelectCommand85 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand75 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand75 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand75 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaCallBillingTransaction As SqlClient.SqlDataAdapter
    Friend WithEvents sdaActiveVLAN As SqlClient.SqlDataAdapter
    Friend WithEvents sdaVLAN As SqlClient.SqlDataAdapter
    Friend WithEvents sdaVLANAllocation As SqlClient.SqlDataAdapter
    Friend WithEvents sdaDictionary As SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand90 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand78 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand78 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand78 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaDictionary_Activity As SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand91 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand81 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand81 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand81 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaDictionary_Invoice As SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand92 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand82 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand82 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand82 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaActiveSuite As SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand17 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand17 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand17 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand17 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaClosedCallBillingTransaction As SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand13 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaCourier As SqlClient.SqlDataAdapter
    Friend WithEvents sdaCourierWeight As SqlClient.SqlDataAdapter
    Friend WithEvents sdaCourierZone As SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand98 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand88 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand88 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand88 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand95 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand85 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand85 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand85 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand97 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand87 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand87 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand87 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' If an adapter's Update meets a modified row while its UpdateCommand is Nothing, it throws
    ''' InvalidOperationException, so each adapter that saves changes needs the matching command
    ''' assigned before Update is called.
    ''' </summary>
    Friend WithEvents sdaCourierPrice As SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand96 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand86 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand86 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand86 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand7 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand7 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand7 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand7 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand89 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand80 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand80 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand80 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaAffinityRate As SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand100 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaAccountPeriod As SqlClient.SqlDataAdapter
    Friend WithEvents sdaExternalTransaction As SqlClient.SqlDataAdapter
    ''' <summary>
    ''' SqlCommand instances are not thread-safe, so one thread at a time should use each of these
    ''' fields; sharing the component across threads needs locking around these commands.
    ''' </summary>
    Friend WithEvents SqlSelectCommand101 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand90 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand90 As System.Data.SqlClient.SqlCommand
#End Region

End Class
