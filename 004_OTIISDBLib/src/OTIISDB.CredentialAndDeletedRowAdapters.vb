Option Strict Off
Option Explicit On

Imports System
Imports System.EventArgs
Imports System.Data.SqlClient
Imports System.Exception
Imports ElmeZo.NoRecordAffectedException
Imports ElmeZo.OTIISException
Imports ElmeZo.MinimumPasswordLengthException
Imports ElmeZo.PasswordExistsException
Imports ElmeZo.UsernameNotFoundException
Imports ElmeZo.FileCreationException
Imports ElmeZo.AuxServicePeriodException
Imports ElmeZo.CNOfficesException
Imports ElmeZo.CNOfficeException
Imports ElmeZo.CNOfficeAllocationException
Imports ElmeZo.DatasetNotInSynchException
Imports ElmeZo.DuplicateValueException
Imports ElmeZo.BugException
Imports ElmeZo.ADOException
Imports ElmeZo.InvalidParameterException
Imports ElmeZo.PhotoCreationException
Imports ElmeZo.PhotoAlreadyExistsException
Imports ElmeZo.ParameterValueExceedLimitException
Imports ElmeZo.ImageWriteException
Imports ElmeZo.DateException
Imports ElmeZo.UnsubmittedOrderException
Imports System.Configuration.ConfigurationSettings
Imports ElmeZo.InvalidArgumentException
Imports ElmeZo.ChargeableItemNotInCatalogueException
Imports ElmeZo.CreditCardExistenceException
Imports ValbeRel.CreditCard

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' These fields are Friend, so any code in this assembly can read them or assign new
    ''' objects to them.
    ''' </summary>
    Friend WithEvents SqlSelectCommand165 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' The class is Partial, so these names share one member space with its other parts;
    ''' declaring the same name in another part stops the build.
    ''' </summary>
    Friend WithEvents SqlSelectCommand31 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand27 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand27 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand27 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Because these are WithEvents fields, assigning a new object detaches Handles-bound
    ''' procedures from the old object and attaches them to the new one. Setting a field to
    ''' Nothing drops those handlers.
    ''' </summary>
    Friend WithEvents sdaPersonalCredential As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaClientCredential As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' The digits in these names do not line up across command kinds: SqlSelectCommand168 sits
    ''' next to SqlInsertCommand151. A shared number is no guide to which commands belong
    ''' together.
    ''' </summary>
    Friend WithEvents SqlSelectCommand168 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' If a write command reports zero rows affected, Update throws DBConcurrencyException for that
    ''' row. When ContinueUpdateOnError is set, the error goes into the row's RowError instead and
    ''' the remaining rows are still sent.
    ''' </summary>
    Friend WithEvents SqlInsertCommand151 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand151 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand151 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' A WithEvents field holds Nothing until something assigns it. Calling Fill or Update through
    ''' this field before then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents sdaObretroCredential As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand169 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand152 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand152 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand152 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' SqlDataAdapter.Update chooses a command for each row by its RowState. Added rows go through
    ''' the InsertCommand, Modified rows through the UpdateCommand and Deleted rows through the
    ''' DeleteCommand, so each command kind serves one row state.
    ''' </summary>
    Friend WithEvents SqlSelectCommand136 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand123 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand123 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand123 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Fill opens the SelectCommand's connection if it is closed and closes it again afterwards. If
    ''' the connection was already open, Fill leaves it open.
    ''' </summary>
    Friend WithEvents sdaView_BookingSummary As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand170 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Through WithEvents, a Handles clause can bind to this adapter's RowUpdating and RowUpdated
    ''' events, which fire around each row's write during Update. A RowUpdating handler can skip a
    ''' row by setting Status.
    ''' </summary>
    Friend WithEvents sdaServiceItemSplitRate As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand171 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand153 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand153 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand153 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand151 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand138 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand138 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand138 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' After a row's write succeeds, Update calls AcceptChanges on it by default. Added and
    ''' Modified rows become Unchanged and Deleted rows leave the table, so a second Update sends
    ''' nothing for them.
    ''' </summary>
    Friend WithEvents sdaObretroTeamPhoto As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand172 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand154 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand154 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand154 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Each SqlCommand keeps its own Parameters collection. For a write, each parameter takes its
    ''' value from the row column named in SourceColumn, using the current or original value as
    ''' SourceVersion says.
    ''' </summary>
    Friend WithEvents SqlSelectCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand12 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand12 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand12 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Fill appends rows to the target DataTable. Without a primary key, filling twice adds the
    ''' same rows again; with a key, rows whose key matches are refreshed in place.
    ''' </summary>
    Friend WithEvents sdaLease_Deleted As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand173 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand155 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand155 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand155 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Running a SqlCommand whose Connection is Nothing throws InvalidOperationException, so each
    ''' command needs a connection before an adapter executes it.
    ''' </summary>
    Friend WithEvents sdaVirtualOfficeAllocation_Deleted As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand174 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand156 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand156 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand156 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaRecurringAllocation_Deleted As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand175 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand157 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand157 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand157 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' SqlCommand raises StatementCompleted after each statement, carrying the affected record
    ''' count. A Handles-bound procedure can read that count without changing the adapter's flow.
    ''' </summary>
    Friend WithEvents sdaExtensionAllocation_Deleted As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand176 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand158 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand158 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand158 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaVLANAllocation_Deleted As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand177 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand159 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand159 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand159 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Each adapter's Update writes only the table it is given. Where tables reference each other,
    ''' the order in which the adapters are called decides whether parent rows exist before child
    ''' rows are inserted.
    ''' </summary>
    Friend WithEvents sdaHottdeskAllocation_Deleted As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand178 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' UpdatedRowSource on an insert command decides whether values the statement returns, such as
    ''' output parameters or a trailing SELECT, are copied back into the row after the write. Its
    ''' default is Both.
    ''' </summary>
    Friend WithEvents SqlInsertCommand160 As System.Data.SqlClient.SqlCommand
End Class
