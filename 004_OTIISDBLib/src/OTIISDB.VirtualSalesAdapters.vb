' Declares the SqlClient data adapters and SQL commands that the OTIISDB component holds as Friend
' WithEvents fields, visible across the assembly. No object is created or configured here, so each
' field starts as Nothing and throws NullReferenceException if used before it is assigned. Because
' the fields are WithEvents, handlers declared with Handles clauses stay attached when a new
' instance is assigned to a field. The Imports brings SqlClient into scope, although every
' declaration still spells out the full namespace.
Imports System.Data.SqlClient

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " ClientPackageActive Dataset "

    ''' <summary>
    ''' Commands come in runs of one select followed by an insert, update and delete that share a
    ''' number, and the select's number differs from theirs. Select 139 sits with 127, and the 140
    ''' to 143 runs keep the same offset of twelve.
    ''' </summary>
    Friend WithEvents SqlSelectCommand139 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand127 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand127 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand127 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' A SqlDataAdapter fills a DataTable through its SelectCommand. Its Update method sends Added,
    ''' Modified and Deleted rows through the InsertCommand, UpdateCommand and DeleteCommand
    ''' properties respectively.
    ''' </summary>
    Friend WithEvents sdaEnquiryBook_SuiteSelection As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand141 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand129 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand129 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand129 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaEnquiryBook_ValueAdd As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' sdaEnquiryBook_SuiteDeal follows sdaEnquiryBook_ValueAdd with no commands between them, so
    ''' declaration order alone does not show which command run belongs to which adapter.
    ''' </summary>
    Friend WithEvents sdaEnquiryBook_SuiteDeal As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand142 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand130 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand130 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand130 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand140 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand128 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand128 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand128 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' sdaVirtualSalesActive and sdaVirtualSales are two separate adapter fields, each of which
    ''' needs its own assigned commands.
    ''' </summary>
    Friend WithEvents sdaVirtualSalesActive As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaVirtualSales As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand143 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand131 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand131 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand131 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' This run (select 32 with 21) breaks the ascending numbering, so a command's number says
    ''' nothing about its position or order of use.
    ''' </summary>
    Friend WithEvents SqlSelectCommand32 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand21 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand21 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand21 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Three adapters are declared here in a row with only one lone select command after them.
    ''' </summary>
    Friend WithEvents sdaBookingSummary As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaBookingItemSummary As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaVirtualTerminationCode As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' SqlSelectCommand148 and SqlSelectCommand156 are the only selects with no insert, update or
    ''' delete next to them. An adapter given just a select can fill a table, but Update throws
    ''' InvalidOperationException when a changed row needs a command it lacks.
    ''' </summary>
    Friend WithEvents SqlSelectCommand148 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Here select 68 pairs with 60, a gap of eight rather than twelve.
    ''' </summary>
    Friend WithEvents SqlSelectCommand68 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand60 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand60 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand60 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand133 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand120 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand120 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand120 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaCommentsSnr As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaCommentsVariationSnr As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand119 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand106 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand106 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand106 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand120 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand107 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand107 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand107 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand150 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand137 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand137 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand137 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand149 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand136 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand136 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand136 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' sdaExchangeRateHistory sits between two four-command runs.
    ''' </summary>
    Friend WithEvents sdaExchangeRateHistory As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand153 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand140 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand140 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand140 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' sdaHottdeskClientPackageActive, sdaHottdeskClientPackage and sdaHottdeskPackageView are
    ''' declared together, and only one select command follows them before the region closes.
    ''' </summary>
    Friend WithEvents sdaHottdeskClientPackageActive As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaHottdeskClientPackage As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaHottdeskPackageView As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand156 As System.Data.SqlClient.SqlCommand

#End Region  'ClientPackageActive Dataset

#Region " GEOZONE dataset "
#Region " ContactStat dataset "

#End Region
#End Region  'GEOZONE dataset

End Class
