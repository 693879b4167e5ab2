Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Windows.Forms.Messagebox
Imports System.Resources
Imports System.ComponentModel

Imports System.Drawing
Imports Xceed.Grid
Imports Xceed.Editors

Imports OTIISSystemLib
Imports Xceed.Validation
Imports System.Data.SqlClient

Partial Public Class frmClient
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
