Partial Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents ToolBarbtnRefresh As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarbtnEnquiry As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarbtnClient As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarbtnTransactio As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarbtnReceipt As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarbtnTimer As System.Windows.Forms.ToolBarButton
    Friend WithEvents mnuRequestReport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGenerateBackUp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLoadBackUp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRunTaskTimer As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRequestEnqDoc As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSecurity As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddGroup As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem37 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem35 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewStandardDescription As System.Windows.Forms.MenuItem
    Friend WithEvents mnuStandardCode As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSelectTaskRecord As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem44 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewAllocation As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarbtnPhone As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuItem42 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInterestRate As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTerminate As System.Windows.Forms.MenuItem
    Friend WithEvents mnuActiveExtension As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem45 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddCourier As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditCourier As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem48 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuZone As System.Windows.Forms.MenuItem
    Friend WithEvents mnuWeight As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem49 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCourierTransaction As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem51 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuActiveSuite As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem52 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarbtnRequest As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuItem53 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuActiveVLAN As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem54 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVLANAllocation As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarImageList As System.Windows.Forms.ImageList
    Friend WithEvents mnuVLAN As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVLANUpdate As System.Windows.Forms.MenuItem
    Friend WithEvents OTIISMainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents mnuTravellingClient As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem55 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem56 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTravelTransaction As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBarbtnTravel As System.Windows.Forms.ToolBarButton
    Friend WithEvents OTIISToolBar As System.Windows.Forms.ToolBar
    Friend WithEvents MenuItem57 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExchangeRate As System.Windows.Forms.MenuItem

#End Region

End Class
