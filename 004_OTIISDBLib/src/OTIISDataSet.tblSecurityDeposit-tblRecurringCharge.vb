Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports ElmeZo

Partial Class OTIISDataSet
#Region "Members"
#End Region

#Region "Interface"

    '************************************************************************************************************
    Partial Class tblSecurityDepositDataTable
#Region "Members"
#End Region
#Region "Interface"
#End Region
#Region "Methods"
#End Region
    End Class
    '************************************************************************************************************
    Partial Class tblRecurringChargeDataTable
#Region "Members"
#End Region
#Region "Interface"
#End Region
#Region "Methods"

#End Region
    End Class
#End Region

#Region "Methods"
#End Region

End Class
