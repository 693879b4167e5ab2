Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.ComponentModel

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

    Friend WithEvents sdaOfficePortal As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand157 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaCommentsOutstanding As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand24 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand22 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand22 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand22 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaVirtualPackageCount As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand159 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand144 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand144 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand144 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand38 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand31 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand31 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand31 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand145 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand133 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand133 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand133 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand77 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand67 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand67 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand67 As System.Data.SqlClient.SqlCommand

    Friend WithEvents sdaClientOnTravel As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand154 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand141 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand141 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand141 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaClientCreditCard As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaClientBankAccount As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand155 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand142 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand142 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand142 As System.Data.SqlClient.SqlCommand

    Friend WithEvents sdaClientGuarantor As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand161 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand146 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand146 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand146 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaClientPrimaryContact As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand162 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand147 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand147 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand147 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaOfficeMarket As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand146 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand134 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand134 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand134 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaDTManualItem As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaDTManualItemMaster As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand163 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaWirelessUser As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand164 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand148 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand148 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand148 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaHottdeskUserView As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand147 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand135 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand135 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand135 As System.Data.SqlClient.SqlCommand

    Friend WithEvents sdaWallPort As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand166 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand149 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand149 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand149 As System.Data.SqlClient.SqlCommand
End Class
