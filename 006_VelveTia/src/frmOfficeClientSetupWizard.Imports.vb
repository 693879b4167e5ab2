Imports System.io
Imports System.Drawing
Imports System.Windows.Forms
Imports VelveTia.Enumerations
Imports OTIISSystemLib
Imports OTIISSystemLib.Entities
Imports OTIISSystemLib.Enumerations
Imports OTIISSystemLib.Provider.Enterprise.Member
Imports OTIISDBLib
Imports VelveTia.GlobalConfiguration
Imports VelveTia.Helper
Imports ObretroBusinessRegistration
Imports OTIISSystemLib.Service
Imports ElmeZo
Imports OTIISSystemLib.BusinessCenter
Imports OTIISSystemLib.Helper
Imports DocGenLib.Helper

Partial Public Class frmOfficeClientSetupWizard
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

#End Region


End Class
