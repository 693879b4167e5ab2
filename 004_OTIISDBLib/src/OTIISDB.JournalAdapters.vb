' Declares, for this partial Component class, assembly-wide SqlClient fields: a handful of
' SqlDataAdapter fields and many SqlCommand fields laid out in select, insert, update and delete
' groups. Nothing here creates, configures or links them, so each field stays Nothing until code
' elsewhere in the class assigns it. Every field is WithEvents, so methods of the class can attach
' to its events with Handles clauses, and reassigning a field moves those handlers from the old
' object to the new one.
Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    ''' <summary>
    ''' This delete command is declared alone, ahead of the first adapter, and its suffix 57 matches
    ''' no nearby select, insert or update field, so declaration order does not show which adapter,
    ''' if any, uses it.
    ''' </summary>
    Friend WithEvents SqlDeleteCommand57 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' An adapter field left unassigned is Nothing, so calling Fill or Update through it throws
    ''' NullReferenceException rather than reaching the database.
    ''' </summary>
    Friend WithEvents sdaDeliveryOption As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand107 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand95 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand95 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand95 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Each group keeps the order select, insert, update, delete, and here the last three share
    ''' suffix 19 while the select uses 23, so suffixes are not a reliable key across one group.
    ''' </summary>
    Friend WithEvents SqlSelectCommand23 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand19 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand19 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand19 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Two adapters are declared back to back before the next group of commands, so adjacency alone
    ''' cannot pair an adapter with a command group.
    ''' </summary>
    Friend WithEvents sdaJournal As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaJournalAllocation As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' The suffixes in this group disagree further: select 110, insert 97, then update and delete
    ''' 93. Match commands to adapters by where their properties are assigned, not by number.
    ''' </summary>
    Friend WithEvents SqlSelectCommand110 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand97 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand93 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand93 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaClosedJournal As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaClosedJournalAllocation As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand112 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand99 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand98 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand98 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand105 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand93 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand55 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand55 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand111 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand98 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand97 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand97 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaJournalType As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand113 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand100 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand99 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand99 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Five groups of four commands run from here with no adapter declared between them. In each
    ''' group the last three share one suffix: 79, 44, 66, 36 and 40.
    ''' </summary>
    Friend WithEvents SqlSelectCommand88 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand79 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand79 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand79 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand52 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand44 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand44 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand44 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand76 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand66 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand66 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand66 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand44 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand36 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand36 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand36 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand48 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand40 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand40 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand40 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaNetbillingInfo As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand114 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand101 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand101 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand101 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaBillingPeriod As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand115 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand102 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand102 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand102 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' The declarations end with a group holding only select, insert and update fields, with
    ''' suffixes 58, 50 and 50.
    ''' </summary>
    Friend WithEvents SqlSelectCommand58 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand50 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand50 As System.Data.SqlClient.SqlCommand

#End Region

End Class
