Imports System.Data.SqlClient
Imports Obretro.CommonUtils.DataUtility
Imports Obretro.CommonUtils.ErrorHandling.ExceptionManagement

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Every field here is WithEvents, so a Handles clause on one of them follows whatever object
    ''' the field currently holds. Assigning a new instance moves those handlers to it, and setting
    ''' the field to Nothing detaches them silently.
    ''' </summary>
    Friend WithEvents sdaContactIDCheck As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' As SqlCommand fields, the only events a Handles clause can bind here are StatementCompleted,
    ''' raised after each statement with its affected-row count, and Disposed.
    ''' </summary>
    Friend WithEvents SqlSelectCommand15 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand15 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand15 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand15 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand11 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand11 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Declaration order has no bearing on behaviour, since which of these runs depends only on the
    ''' adapter property each one ends up assigned to.
    ''' </summary>
    Friend WithEvents SqlDeleteCommand11 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand11 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' An adapter does nothing with its command fields unless they are assigned to its
    ''' SelectCommand, InsertCommand, UpdateCommand or DeleteCommand. A command declared next to an
    ''' adapter is not thereby attached to it.
    ''' </summary>
    Friend WithEvents sdaLocationPhoneInfo As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Every field starts as Nothing, so any member that reads one before it is assigned gets a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents SqlSelectCommand201 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand180 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand180 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand180 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand46 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand38 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand38 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand38 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand197 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' A SelectCommand by itself is enough for Fill, but Update needs the insert, update or delete
    ''' command that matches each changed row's RowState, and a missing one makes Update throw
    ''' InvalidOperationException once such a row is present.
    ''' </summary>
    Friend WithEvents SqlSelectCommand202 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand203 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand204 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' These three web enquiry adapters are separate objects, so filling or updating one has no
    ''' effect on the other two.
    ''' </summary>
    Friend WithEvents sdaWebEnquiry As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaWebEnquiryMyProduct As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaWebEnquiryMyLocation As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' One SqlCommand instance can be assigned to several adapters, and editing its CommandText or
    ''' Parameters then changes what every one of them sends.
    ''' </summary>
    Friend WithEvents SqlInsertCommand94 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand94 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand94 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand106 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand35 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand35 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand35 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand42 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand47 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand39 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand39 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand39 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' An adapter raises RowUpdating and RowUpdated for each row it writes during Update, and
    ''' FillError when a value cannot be loaded during Fill, so those are the events a Handles
    ''' clause on an adapter field receives.
    ''' </summary>
    Friend WithEvents sdaExtensionPool As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlInsertCommand179 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand179 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand179 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Friend access lets any code in this assembly replace these fields, not only members of this
    ''' class.
    ''' </summary>
    Friend WithEvents sdaVirtualOfficeClientCreation As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand78 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand68 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand68 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand68 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand191 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand171 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand171 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand171 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Fill opens the select command's connection if it is closed and closes it again afterwards,
    ''' but leaves a connection that was already open still open.
    ''' </summary>
    Friend WithEvents sdaHottdeskServiceAvailability As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlInsertCommand178 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand178 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand178 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand199 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand200 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Parameters belong to each command instance, so values set on one command are not seen by
    ''' another even when their SQL text matches.
    ''' </summary>
    Friend WithEvents SqlSelectCommand45 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand37 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand37 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand37 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand56 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand48 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand48 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand48 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Update sends changed rows one at a time, and a failing row stops it with an exception unless
    ''' ContinueUpdateOnError is set on the adapter; rows written before the failure keep their
    ''' changes in the database.
    ''' </summary>
    Friend WithEvents SqlInsertCommand181 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand181 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand181 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Disposing a command or adapter does not set its field to Nothing, so the disposed object
    ''' stays reachable through that field.
    ''' </summary>
    Friend WithEvents SqlSelectCommand205 As System.Data.SqlClient.SqlCommand
End Class
