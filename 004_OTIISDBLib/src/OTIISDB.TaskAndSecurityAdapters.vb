' Declares, within the partial OTIISDB component, assembly-visible SQL Server data adapter and
' command fields under names such as task records, payment methods, menu lists, security matrices,
' standard codes, images and extensions. Only declarations appear here, and they merge with the
' other parts of OTIISDB into one class. Option Strict Off lets this file use late binding and
' implicit narrowing conversions, while Option Explicit On still requires every variable to be
' declared.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient


Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Because each field is declared WithEvents, any part of the partial class can attach handlers
    ''' to its events with Handles clauses. Assigning a new object to a field moves those handlers
    ''' from the old object to the new one.
    ''' </summary>
    Friend WithEvents SqlUpdateCommand56 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand56 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Like every field here, an adapter field is Nothing until something assigns it. Calling Fill
    ''' or Update through a field that is still Nothing throws a NullReferenceException, so
    ''' assignment has to happen before any data access.
    ''' </summary>
    Friend WithEvents sdaTaskTimerOffset As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaTaskRecord As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaPaymentMethod As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' The numbers in these command names do not line up across kinds. SqlSelectCommand67 is
    ''' declared beside the insert, update and delete commands numbered 59, so a number alone does
    ''' not pair a select with the others.
    ''' </summary>
    Friend WithEvents SqlSelectCommand67 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand59 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand59 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand59 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' The three menu list adapters and the three security matrix adapters below are separate
    ''' fields, and each one is assigned and used on its own. Changing one does not affect the
    ''' others.
    ''' </summary>
    Friend WithEvents sdaMenuList1 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaMenuList2 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaMenuList3 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaSecurityMatrix1 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaSecurityMatrix2 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaSecurityMatrix3 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand72 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand61 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand61 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand61 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand70 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand71 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand74 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand63 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand63 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand63 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand73 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand62 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand62 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand62 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand69 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand64 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand64 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand64 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaStandardCode As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand75 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand65 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand65 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand65 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaStandardDescription As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaClosedTaskRecord As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaActiveExtension As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaClosedExtensionAllocation As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaExtensionDivert As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Declaration order has no effect at run time, so these lower-numbered commands behave no
    ''' differently for appearing after higher-numbered ones.
    ''' </summary>
    Friend WithEvents SqlSelectCommand34 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand28 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand28 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand28 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand80 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand70 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand70 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand70 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand66 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand58 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand58 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand58 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Friend access exposes these fields to any code in the same assembly, not just to OTIISDB, so
    ''' changing a field's type or name can affect callers elsewhere in the library.
    ''' </summary>
    Friend WithEvents sdaImage As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand82 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand72 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand72 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand72 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaEnquiryImage As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand83 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand73 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand73 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand73 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand84 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand74 As System.Data.SqlClient.SqlCommand

End Class
