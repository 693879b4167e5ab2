Option Strict Off
Option Explicit On

Partial Public Class OTIISDB
	Inherits System.ComponentModel.Component
#Region "Component Designer generated code "
	Friend WithEvents SqlDeleteCommand50 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlSelectCommand60 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlInsertCommand52 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlUpdateCommand52 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlDeleteCommand52 As System.Data.SqlClient.SqlCommand
	Friend WithEvents sdaCBSTeamAllocation As System.Data.SqlClient.SqlDataAdapter
	Friend WithEvents sdaCBSTeamMaster As System.Data.SqlClient.SqlDataAdapter
	Friend WithEvents sdaComments As System.Data.SqlClient.SqlDataAdapter
	Friend WithEvents sdaCommentsVariation As System.Data.SqlClient.SqlDataAdapter
	Friend WithEvents sdaCBSClient As System.Data.SqlClient.SqlDataAdapter
	Friend WithEvents SqlSelectCommand117 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlInsertCommand104 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlUpdateCommand104 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlDeleteCommand104 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlSelectCommand118 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlInsertCommand105 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlUpdateCommand105 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlDeleteCommand105 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlSelectCommand116 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlInsertCommand103 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlUpdateCommand103 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlDeleteCommand103 As System.Data.SqlClient.SqlCommand
	Friend WithEvents sdaCBSBillCode As System.Data.SqlClient.SqlDataAdapter
	Friend WithEvents SqlSelectCommand121 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlInsertCommand108 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlUpdateCommand108 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlDeleteCommand108 As System.Data.SqlClient.SqlCommand
	Friend WithEvents sdaCBSVariationData As System.Data.SqlClient.SqlDataAdapter
	Friend WithEvents SqlSelectCommand122 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlInsertCommand109 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlUpdateCommand109 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlDeleteCommand109 As System.Data.SqlClient.SqlCommand
	Friend WithEvents sdaReportCollection As System.Data.SqlClient.SqlDataAdapter
	Friend WithEvents SqlSelectCommand124 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlInsertCommand111 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlUpdateCommand111 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlDeleteCommand111 As System.Data.SqlClient.SqlCommand
	Friend WithEvents sdaReportSecurityMatrix As System.Data.SqlClient.SqlDataAdapter
	Friend WithEvents SqlSelectCommand125 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlInsertCommand112 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlUpdateCommand112 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlDeleteCommand112 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlSelectCommand86 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlInsertCommand76 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlUpdateCommand76 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlDeleteCommand76 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlSelectCommand94 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlInsertCommand84 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlUpdateCommand84 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlDeleteCommand84 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlSelectCommand49 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlInsertCommand41 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlUpdateCommand41 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlDeleteCommand41 As System.Data.SqlClient.SqlCommand
	Friend WithEvents sdaClosedDepositJournal As System.Data.SqlClient.SqlDataAdapter
	Friend WithEvents SqlSelectCommand123 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlInsertCommand110 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlUpdateCommand110 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlDeleteCommand110 As System.Data.SqlClient.SqlCommand
	Friend WithEvents sdaDepositJournal As System.Data.SqlClient.SqlDataAdapter
	Friend WithEvents SqlSelectCommand126 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlInsertCommand113 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlUpdateCommand113 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlDeleteCommand113 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlSelectCommand35 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlInsertCommand29 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlUpdateCommand29 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlDeleteCommand29 As System.Data.SqlClient.SqlCommand
#End Region
End Class
