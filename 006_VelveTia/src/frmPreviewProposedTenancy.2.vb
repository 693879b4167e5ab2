Partial Public Class frmPreviewProposedTenancy
    Inherits System.Windows.Forms.Form

#Region " FORM CONTROLS "

#End Region

End Class
