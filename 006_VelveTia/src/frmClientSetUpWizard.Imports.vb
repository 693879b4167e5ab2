Option Strict Off
Option Explicit On

Imports ElmeZo.clsOTIISException
Imports OTIISSystemLib.LeaseDetails
Imports OTIISSystemLib.ServiceSetup
Imports OTIISSystemLib.SMS
Imports OTIISSystemLib.Client
Imports OTIISSystemLib.OTIISLib
Imports OTIISSystemLib.Deal
Imports OTIISSystemLib.WithholdingTax
Imports OTIISSystemLib.HotDesk
Imports OTIISSystemLib.Discount

Partial Public Class frmClientSetUpWizard
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region
End Class
