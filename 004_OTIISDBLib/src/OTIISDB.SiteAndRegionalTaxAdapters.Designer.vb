Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    Friend WithEvents SqlCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand7 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand8 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaVirtualPrimarySite As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand9 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand10 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand11 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand12 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaSiteView As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectSiteView As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaVOProductPrice As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectVOProductPrice As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaview_CallerID As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand13 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand14 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaExtensionFreeTrialActive As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand15 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaLoyaltyCreditTransaction As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand17 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand18 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand19 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand20 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaSiteSetUpFee As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand16 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand21 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand22 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand23 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaSecondarySite As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand24 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand25 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand26 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand27 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaOfficePreApproval As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand28 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand29 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand30 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand31 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaSiteContent As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand32 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand33 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand34 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand35 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaProposedTenancyDefaultItem As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand36 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand37 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand38 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand39 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaTaxAdjustment As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand44 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand45 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand46 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand47 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaTaxRegion As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand40 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand41 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand42 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand43 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaRegionalTaxRate As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand52 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand53 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand54 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand55 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaRegionalItemTax As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand56 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand57 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand58 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand59 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaRegionalTax As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand60 As System.Data.SqlClient.SqlCommand
#End Region


End Class
