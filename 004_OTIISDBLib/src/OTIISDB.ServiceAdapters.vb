' Declares, as part of the OTIISDB component, SQL Server data adapters and commands named for
' location IBS settings, hot-desk client services, service tax and tax rates, team messages and
' virtual office products. Every field is Friend WithEvents and has no initializer, so each holds
' Nothing until some code assigns it. The commands come in sets of select, insert, update and
' delete, the four command roles a SqlDataAdapter exposes, but nothing here binds a set to an
' adapter. Option Strict Off permits late binding and implicit narrowing conversions throughout
' this class.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports Obretro.Framework.References
Imports Obretro.Framework.Errors
Imports ElmeZo

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Friend scope makes this adapter and every command below reachable from any code in the same
    ''' assembly, not only from this class.
    ''' </summary>
    Friend WithEvents sdaLocationIBSSetting As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand192 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand172 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand172 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand172 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Numeric suffixes within a set differ, here 184 for the select and 164 for the other three,
    ''' so a command's number does not show which adapter or set it belongs to.
    ''' </summary>
    Friend WithEvents SqlSelectCommand184 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand164 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand164 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand164 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand158 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand143 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand143 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand143 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand135 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand122 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand122 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand122 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' The hot-desk client service adapter is declared between command sets, and its position in
    ''' the list does not tie it to the set that follows.
    ''' </summary>
    Friend WithEvents sdaHottdeskClientService As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand160 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand145 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand145 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand145 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' This set follows an adapter declaration but, like the sets at 23 and 54, is not joined to
    ''' any adapter by these declarations.
    ''' </summary>
    Friend WithEvents SqlSelectCommand27 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand25 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand25 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand25 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaServiceTax As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand194 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand174 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand174 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand174 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Service tax rates get their own adapter, separate from the service tax adapter declared just
    ''' above.
    ''' </summary>
    Friend WithEvents sdaServiceTaxRate As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand195 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand175 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand175 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand175 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand8 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand8 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand8 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand8 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand10 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand10 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand10 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand10 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Suffixes diverge further in this set, with select 63, insert 55 and update and delete 100,
    ''' so pairing commands by number would join the wrong ones.
    ''' </summary>
    Friend WithEvents SqlSelectCommand63 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand55 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand100 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand100 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand193 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand173 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand173 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand173 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Reassigning a WithEvents field such as this detaches any Handles-clause handlers from the
    ''' old adapter and attaches them to the new one, so swapping adapters at run time keeps that
    ''' event wiring.
    ''' </summary>
    Friend WithEvents sdaHottdeskClientServiceActive As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand196 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand176 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand176 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand176 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Unlike its neighbours, this view adapter is declared with no command set beside it.
    ''' </summary>
    Friend WithEvents sdaHottdeskServiceView As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaObretroTeamMessage As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand198 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand177 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand177 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand177 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Renaming or removing any field in this region breaks compilation of any Handles clause or
    ''' assignment that refers to it by name.
    ''' </summary>
    Friend WithEvents sdaVirtualOfficeProduct As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand188 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand168 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand168 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand168 As System.Data.SqlClient.SqlCommand

#End Region

End Class
