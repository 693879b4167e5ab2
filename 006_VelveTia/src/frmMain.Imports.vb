#Region "Imports"
Imports Microsoft.Win32
Imports System.Threading
Imports System.ComponentModel
Imports System.Web
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Web.UI.Page
Imports System.Xml.Serialization
Imports OTIISSystemLib
Imports ElmeZo
Imports OTIISDBLib
Imports DocGenLib
Imports DocGenDBLib
Imports SASPExceptionLib
Imports System.Security.Cryptography
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Windows.Forms
Imports MindFusion.Scheduling.Windows.Forms
Imports MindFusion.Scheduling
#Enable Warning
#End Region

'*******************************************************************************
' frmMain Class
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
'*******************************************************************************
