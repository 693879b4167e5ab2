#Region "Imports Statements"

Option Strict On

Imports System.Math
Imports System.Data.SqlClient
Imports WebServices = VelveTia.com.PrilaZo.WebServices

Imports VelveTia.AppUtils
#End Region

Partial Public Class frmClient
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


#End Region

End Class
