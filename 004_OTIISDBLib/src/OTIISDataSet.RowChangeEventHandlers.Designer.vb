Option Strict Off
Option Explicit On

Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblUserRowChangeEventHandler(ByVal sender As Object, ByVal e As tblUserRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblUserOnSiteRowChangeEventHandler(ByVal sender As Object, ByVal e As tblUserOnSiteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVCLSContactRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVCLSContactRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVLANAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVLANAllocationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVLANAllocation_DeletedRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVLANAllocation_DeletedRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVLANRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVLANRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVirtualOfficeAllocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVirtualOfficeAllocationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVirtualOfficeAllocation_DeletedRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVirtualOfficeAllocation_DeletedRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVirtualOfficeClientCreationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVirtualOfficeClientCreationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVirtualOfficePackageRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVirtualOfficePackageRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVirtualOfficePackagedItemRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVirtualOfficePackagedItemRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVirtualOfficeProductRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVirtualOfficeProductRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVirtualOfficePromotionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVirtualOfficePromotionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVirtualPackageCountFactorRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVirtualPackageCountFactorRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVirtualPackageCountRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVirtualPackageCountRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVirtualPrimarySiteRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVirtualPrimarySiteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVirtualSalesActiveRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVirtualSalesActiveRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVirtualSalesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVirtualSalesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVirtualTerminationCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVirtualTerminationCodeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblWallPortRowChangeEventHandler(ByVal sender As Object, ByVal e As tblWallPortRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblWirelessUserRowChangeEventHandler(ByVal sender As Object, ByVal e As tblWirelessUserRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblWithHoldingTaxRowChangeEventHandler(ByVal sender As Object, ByVal e As tblWithHoldingTaxRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblWithHoldingTaxRateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblWithHoldingTaxRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub view_HottdeskV2UserRowChangeEventHandler(ByVal sender As Object, ByVal e As view_HottdeskV2UserRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub view_SecurityDepositRowChangeEventHandler(ByVal sender As Object, ByVal e As view_SecurityDepositRowChangeEvent)
    
End Class
