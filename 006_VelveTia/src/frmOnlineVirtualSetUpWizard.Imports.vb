Option Strict Off
Option Explicit On

Imports System.Resources

Imports System.Math

Imports OTIISSystemLib.Rules
Imports OTIISSystemLib.Common

Imports OTIISSystemLib.DealMaker.Components.Selector
Imports OTIISSystemLib.DealMaker.Components

Imports OTIISSystemLib.DealMaker

Imports ValbeRel.CalendarLib
Imports ValbeRel.CustomControl
Imports ValbeRel.CustomControl.DataGridFormat
Imports ValbeRel.DBImageManipulation
Imports ValbeRel.ImageManipulation
Imports ValbeRel.Global
Imports ValbeRel.Obretro

Imports SASPExceptionLib.ExceptionManager

Imports ElmeZo.OTIISException
Imports ElmeZo.OTIISException.ExceptionMessage

Partial Public Class frmOnlineVirtualSetUpWizard
#Region "Variables declaration"
    Inherits System.Windows.Forms.Form

#End Region

End Class
