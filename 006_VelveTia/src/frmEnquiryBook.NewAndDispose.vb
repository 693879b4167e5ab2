Imports SASPExceptionLib.HandleException

Partial Public Class frmEnquiryBook
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Builds the enquiry booking form. The designer creates the controls first, then the tab pages
    ''' are rebuilt in a fixed order below.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        TabControl1.TabPages.Clear()
        ' Pages show left to right in the order they are added here. Clearing first drops whatever
        ' order the designer set, so this list alone decides the tab order. Each page must be
        ' added exactly once, and a page left out of this list never appears.
        TabControl1.Controls.Add(tbpEnquiry)
        TabControl1.Controls.Add(tbpAddress)
        TabControl1.Controls.Add(tbpSuite)
        TabControl1.Controls.Add(tbpDeal)
        TabControl1.Controls.Add(tbpServicePack)
        TabControl1.Controls.Add(tbpGuarantor)
        TabControl1.Controls.Add(tbpImage)
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are only released on an explicit Dispose. A finalizer call passes
        ' False and must not touch other managed objects.
        If disposing Then
            ' The container stays Nothing when the designer created no components that need one.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form must always run its cleanup, whether or not disposing is True, so this
        ' call stays outside the If.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

#End Region
End Class
