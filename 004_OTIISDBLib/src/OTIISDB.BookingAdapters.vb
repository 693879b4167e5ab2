' Declares friend-scoped SqlCommand and SqlDataAdapter fields on the OTIISDB component, inside its
' designer region, without creating or configuring any of them. Every field starts as Nothing, so
' each must be instantiated and given a connection and command text before an adapter's Fill or
' Update is called on it. An adapter reads through its SelectCommand. On Update, it sends each
' Added, Modified or Deleted row through its InsertCommand, UpdateCommand or DeleteCommand.
' Because every field is declared WithEvents, methods of the class can attach to their events with
' Handles clauses.
Imports System.ComponentModel
Imports System.Data.SqlClient

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component


#Region " Component Designer generated code "

    ''' <summary>
    ''' Most command fields come in groups of select, insert, update and delete, matching the four
    ''' command slots of a SqlDataAdapter. Which adapter uses a group depends only on what is
    ''' assigned to its command properties. The numeric suffixes do not line up within a group:
    ''' select 99 sits with insert, update and delete 89.
    ''' </summary>
    Friend WithEvents SqlSelectCommand99 As SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand89 As SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand89 As SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand89 As SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand81 As SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand71 As SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand71 As SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand71 As SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand12 As SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand4 As SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand4 As SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand4 As SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand14 As SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand14 As SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand14 As SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand14 As SqlClient.SqlCommand
    ''' <summary>
    ''' Assigning a new adapter to a WithEvents field detaches Handles-bound handlers from the old
    ''' instance and attaches them to the new one. Replacing an adapter at run time therefore keeps
    ''' its event handlers.
    ''' </summary>
    Friend WithEvents sdaResourceType As SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand37 As SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand30 As SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand30 As SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand30 As SqlClient.SqlCommand
    Friend WithEvents sdaBookingWeeklyRule As SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand129 As SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand116 As SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand116 As SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand116 As SqlClient.SqlCommand
    Friend WithEvents sdaBookingHolidayRule As SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand128 As SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand115 As SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand115 As SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand115 As SqlClient.SqlCommand
    ''' <summary>
    ''' Declaration order links no adapter to the commands around it. Each of these adapters uses
    ''' only the commands assigned to its SelectCommand, InsertCommand, UpdateCommand and
    ''' DeleteCommand properties.
    ''' </summary>
    Friend WithEvents sdaPINCode As SqlClient.SqlDataAdapter
    Friend WithEvents sdaResource As SqlClient.SqlDataAdapter
    Friend WithEvents sdaBookingItemMaster As SqlClient.SqlDataAdapter
    Friend WithEvents sdaBookingItemAvailable As SqlClient.SqlDataAdapter
    Friend WithEvents sdaObretroTeam As SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand134 As SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand121 As SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand121 As SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand121 As SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand127 As SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand114 As SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand114 As SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand114 As SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand132 As SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand119 As SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand119 As SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand119 As SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand130 As SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand117 As SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand117 As SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand117 As SqlClient.SqlCommand
    Friend WithEvents sdaHottdeskService As SqlClient.SqlDataAdapter
    Friend WithEvents sdaHottdeskPackage As SqlClient.SqlDataAdapter
    Friend WithEvents sdaHottdeskServiceOnPackage As SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand137 As SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand124 As SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand124 As SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand124 As SqlClient.SqlCommand
    ''' <summary>
    ''' This group has select, update and delete fields but no insert field. An adapter given only
    ''' these can fill rows and save edits and deletions, but its Update raises an error for any row
    ''' in the Added state.
    ''' </summary>
    Friend WithEvents SqlSelectCommand30 As SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand125 As SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand125 As SqlClient.SqlCommand
    Friend WithEvents sdaProposalItemType As SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand138 As SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand126 As SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand126 As SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand126 As SqlClient.SqlCommand
    Friend WithEvents sdaProposalItem As SqlClient.SqlDataAdapter
#End Region

End Class
