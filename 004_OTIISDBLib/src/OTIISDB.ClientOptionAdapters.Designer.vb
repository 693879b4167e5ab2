Imports System
Imports System.Data.SqlClient

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    Friend WithEvents SqlUpdateCommand160 As SqlCommand
    Friend WithEvents SqlDeleteCommand160 As SqlCommand
    Friend WithEvents sdaClientTaxNumber As SqlDataAdapter
    Friend WithEvents SqlSelectCommand179 As SqlCommand
    Friend WithEvents SqlInsertCommand161 As SqlCommand
    Friend WithEvents SqlUpdateCommand161 As SqlCommand
    Friend WithEvents SqlDeleteCommand161 As SqlCommand
    Friend WithEvents sdaSmartOfficeCount As SqlDataAdapter
    Friend WithEvents SqlSelectCommand180 As SqlCommand
    Friend WithEvents SqlInsertCommand162 As SqlCommand
    Friend WithEvents SqlUpdateCommand162 As SqlCommand
    Friend WithEvents SqlDeleteCommand162 As SqlCommand
    Friend WithEvents SqlSelectCommand152 As SqlCommand
    Friend WithEvents SqlInsertCommand139 As SqlCommand
    Friend WithEvents SqlUpdateCommand139 As SqlCommand
    Friend WithEvents SqlDeleteCommand139 As SqlCommand
    Friend WithEvents SqlSelectCommand16 As SqlCommand
    Friend WithEvents SqlInsertCommand16 As SqlCommand
    Friend WithEvents SqlUpdateCommand16 As SqlCommand
    Friend WithEvents SqlDeleteCommand16 As SqlCommand
    Friend WithEvents sdaView_HottdeskUser As SqlDataAdapter
    Friend WithEvents SqlSelectCommand181 As SqlCommand
    Friend WithEvents sdaView_PINCode As SqlDataAdapter
    Friend WithEvents SqlSelectCommand182 As SqlCommand
    Friend WithEvents sdaClientInvoiceInfo As SqlDataAdapter
    Friend WithEvents SqlSelectCommand183 As SqlCommand
    Friend WithEvents SqlInsertCommand163 As SqlCommand
    Friend WithEvents SqlUpdateCommand163 As SqlCommand
    Friend WithEvents SqlDeleteCommand163 As SqlCommand
    Friend WithEvents sdaCommentsOutstandingSnr As SqlDataAdapter
    Friend WithEvents SqlSelectCommand5 As SqlCommand
    Friend WithEvents SqlInsertCommand5 As SqlCommand
    Friend WithEvents SqlUpdateCommand5 As SqlCommand
    Friend WithEvents SqlDeleteCommand5 As SqlCommand
    Friend WithEvents SqlSelectCommand167 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand150 As SqlCommand
    Friend WithEvents SqlUpdateCommand150 As SqlCommand
    Friend WithEvents SqlDeleteCommand150 As SqlCommand
    Friend WithEvents sdaClientPaymentOption As SqlDataAdapter
    Friend WithEvents sdaClientDepartment As SqlDataAdapter
    Friend WithEvents SqlSelectCommand186 As SqlCommand
    Friend WithEvents SqlInsertCommand166 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand166 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand166 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaBookingAfterHourRule As SqlDataAdapter
    Friend WithEvents SqlSelectCommand187 As SqlCommand
    Friend WithEvents SqlInsertCommand167 As SqlCommand
    Friend WithEvents SqlUpdateCommand167 As SqlCommand
    Friend WithEvents SqlDeleteCommand167 As SqlCommand
    Friend WithEvents SqlSelectCommand131 As SqlCommand
    Friend WithEvents SqlInsertCommand118 As SqlCommand
    Friend WithEvents SqlUpdateCommand118 As SqlCommand
    Friend WithEvents SqlDeleteCommand118 As SqlCommand
    Friend WithEvents SqlSelectCommand144 As SqlCommand
    Friend WithEvents SqlInsertCommand132 As SqlCommand
    Friend WithEvents SqlUpdateCommand132 As SqlCommand
    Friend WithEvents SqlDeleteCommand132 As SqlCommand
    Friend WithEvents sdaVirtualOfficePackage As SqlDataAdapter
    Friend WithEvents SqlSelectCommand189 As SqlCommand
    Friend WithEvents SqlInsertCommand169 As SqlCommand
    Friend WithEvents SqlUpdateCommand169 As SqlCommand
    Friend WithEvents SqlDeleteCommand169 As SqlCommand
    Friend WithEvents sdaVirtualOfficePackagedItem As SqlDataAdapter
    Friend WithEvents SqlSelectCommand190 As SqlCommand
    Friend WithEvents SqlInsertCommand170 As SqlCommand
    Friend WithEvents SqlUpdateCommand170 As SqlCommand
    Friend WithEvents SqlDeleteCommand170 As SqlCommand
    Friend WithEvents sdaVirtualOfficePromotion As SqlDataAdapter
#End Region

End Class
