''' <summary>
''' The call-billing tables under the name OTIISCBSDB's callers use: the schema of CBSDataSet,
''' credit notes and their allocations included.
''' </summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OTIISCBSDataSet
    Inherits CBSDataSet
End Class
