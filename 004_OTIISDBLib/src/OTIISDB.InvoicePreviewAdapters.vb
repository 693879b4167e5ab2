' Declares, for the OTIISDB component, a set of SQL Server command and data adapter fields that
' the other parts of this partial class can reach. Each field is Friend, so any code in the same
' assembly can read or replace it. Each is also WithEvents, so handlers written with Handles
' clauses bind to whatever instance the field currently holds. The select, insert, update and
' delete commands match the four command slots a SqlDataAdapter exposes, and the named adapters
' sit among them. Nothing in this file creates, assigns or connects them, so every field holds
' Nothing until some other code sets it.
Imports System.Data.SqlClient

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

#End Region

    ''' <summary>
    ''' SqlDeleteCommand90 stands alone here, with no select, insert or update command of the same
    ''' number beside it, so its partner commands cannot be found by suffix in this file.
    ''' </summary>
    Friend WithEvents SqlDeleteCommand90 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaClosedExternalTransaction As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaExchangeRate As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' A select command's number need not match the number on the insert, update and delete
    ''' commands that follow it, as with 103 beside 92 here. When tracing which commands belong
    ''' together, follow where the fields are used rather than their numbers.
    ''' </summary>
    Friend WithEvents SqlSelectCommand103 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand92 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand92 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand92 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand79 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand69 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand69 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand69 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand33 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Assigning a new adapter to a WithEvents field such as this one moves any Handles-bound
    ''' handlers to the new instance. Assigning Nothing detaches them, so replacing the field at run
    ''' time changes which object raises those events.
    ''' </summary>
    Friend WithEvents sdaHottdeskAllocation As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand25 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand23 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand23 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand23 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand39 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand32 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand32 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand32 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaActiveExtensionView As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand102 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaDepartment As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand104 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand91 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand91 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand91 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand28 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand26 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand26 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand26 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand87 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand77 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand77 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand77 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaInvoicePreview As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaInvoiceLinePreview As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaClosedLease As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand108 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand96 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand96 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand96 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand9 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand9 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand9 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand9 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaDeliveryMethod As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' SqlSelectCommand109 is declared with no insert, update or delete command of the same number.
    ''' </summary>
    Friend WithEvents SqlSelectCommand109 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand54 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand46 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand46 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand46 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand61 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand53 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand53 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand53 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand93 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand83 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand83 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand83 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' The select number 65 differs from the 57 carried by the insert and update commands that
    ''' follow it, as in the earlier groups.
    ''' </summary>
    Friend WithEvents SqlSelectCommand65 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand57 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand57 As System.Data.SqlClient.SqlCommand

End Class
